#!/usr/bin/env bash
# Builds the program, its stubs and its tests, then runs the tests under Mono in a virtual display.
set -eo pipefail
cd "$(dirname "$0")/.."
dotnet build VoiceTalk.slnx -nologo -v q
out=tests/bin/Debug/net48
cp -n ~/.nuget/packages/xunit.runner.console/2.9.3/tools/net48/* "$out"/
cd "$out"
MONO_IOMAP=all xvfb-run -a mono xunit.console.exe VoiceTalk.Tests.dll -noshadow "$@"
