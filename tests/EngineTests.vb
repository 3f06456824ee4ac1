''' <summary>
''' Exercises the engine form's SIP line handling through its user-agent control: dialling and
''' hanging up, recording what a line plays, seeking within a playing wave, and taking or refusing
''' incoming calls. xUnit builds a new instance for each test, so each test loads the settings,
''' places fresh status log and line-status controls in the shared Common fields, and signs the
''' engine in; Dispose signs it out. Tests call Engine.TimerTickTick before reading the log or the
''' line list, and the assertions rely on that tick to see the new state.
''' </summary>
<Collection("Windows")>
Public Class EngineTests
    Implements IDisposable

    Public Sub New()
        LoadSettings()
        ' New controls for each test keep log entries and line rows from earlier tests out of the
        ' Items lookups below.
        Common.ListStatusLog = New ListBox()
        Common.ListViewLineStatus = New ListView()
        SignInEngine()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SignOutEngine()
    End Sub

    <Fact>
    Public Sub DialAndHangUpALine()
        Assert.True(Engine.Dial(0, "101", Common.ListStatusLog))
        Engine.TimerTickTick()
        Assert.Contains("Dialing 101", Common.ListStatusLog.Items(Common.ListStatusLog.Items.Count - 1).ToString())
        Assert.Equal("busy", Common.ListViewLineStatus.Items(0).SubItems(1).Text)
        Assert.True(Engine.HangUp(0))
        Engine.TimerTickTick()
        Assert.Equal("free", Common.ListViewLineStatus.Items(0).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub DiallingALineThatIsNotOpenFailsWithItsError()
        ' Lines run from 0 to TotalLines - 1, so TotalLines names a line that was never opened.
        Assert.False(Engine.Dial(TotalLines, "118", Common.ListStatusLog))
        Assert.Equal(29, Engine.VaxSIPUserAgentOCX.GetVaxObjectError())
        Assert.Contains("Cannot Call", Common.ListStatusLog.Items(Common.ListStatusLog.Items.Count - 1).ToString())
        SignOutEngine()
        Assert.False(Engine.Dial(0, "101", Common.ListStatusLog))
        Assert.Equal(10, Engine.VaxSIPUserAgentOCX.GetVaxObjectError())
    End Sub

    <Fact>
    Public Sub ARecordingOfALineHoldsWhatWasPlayedIntoIt()
        ' Writes half a second of a 440 Hz tone; the returned samples are what the recording must
        ' contain.
        Dim tone() As Short = WriteToneWave(Path.Combine(ProjectFolder, "words.wav"), 440, 0.5)
        Engine.Dial(1, "102", Common.ListStatusLog)
        Assert.True(Engine.StartRecord(1, True))
        Assert.True(Engine.SetFileForLine(1, Path.Combine(ProjectFolder, "words.wav")))
        Assert.True(Engine.PlayWave(1, False))
        ' Waiting 800 ms outlasts the 0.5 s tone, so the whole tone plays while recording is on.
        Pump(800)
        Assert.True(Engine.StartRecord(1, False))
        ' Saving under "line2" yields line2.wav in ProjectFolder, which is read back next.
        Assert.True(Engine.SaveRecording(1, "line2"))
        Dim recording() As Short = ReadWaveSamples(Path.Combine(ProjectFolder, "line2.wav"))
        Assert.True(FindTone(recording, tone, tone.Length) >= 0)
        ' An empty recording name is refused.
        Assert.False(Engine.SaveRecording(1, ""))
    End Sub

    <Fact>
    Public Sub PlayPauseAndSkipAWaveOnALine()
        WriteToneWave(Path.Combine(ProjectFolder, "long.wav"), 300, 12)
        Engine.Dial(2, "103", Common.ListStatusLog)
        Engine.SetFileForLine(2, Path.Combine(ProjectFolder, "long.wav"))
        Engine.PlayWave(2, True)
        Pump(300)
        Assert.True(Engine.VaxSIPUserAgentOCX.IsWaveFilePlaying(2))
        Assert.True(Engine.GetSpkProgress() > 0)
        Engine.VaxSIPUserAgentOCX.PlayWavePause(2)
        Dim paused As Integer = Engine.VaxSIPUserAgentOCX.PlayWavePosition(2)
        ' Positions are in milliseconds: the 12 s file ends at 12000, and about 300 ms of play
        ' leaves the pause between 200 and 1000.
        Assert.InRange(paused, 200, 1000)
        Pump(200)
        ' A paused wave does not advance while messages are pumped.
        Assert.Equal(paused, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
        Engine.PlayForward(2)
        ' Each forward adds 5000. The next two would pass the end (for example 300 + 15000), so
        ' the position stops at 12000.
        Assert.Equal(paused + 5000, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
        Engine.PlayForward(2)
        Engine.PlayForward(2)
        Assert.Equal(12000, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
        Engine.PlayRewind(2)
        ' Rewind subtracts 5000 from the end: 12000 - 5000 = 7000.
        Assert.Equal(7000, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
        Engine.StopPlayFileForLine(2)
        Assert.Equal(0, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
    End Sub

    <Fact>
    Public Sub AnIncomingCallIsListedAcceptedOrRejected()
        ' Signs out so the Online button brings the engine online here. Finally clicks the button
        ' again before closing the form.
        SignOutEngine()
        Engine.Show()
        Try
            Engine.BtnOnline.PerformClick()
            Assert.True(Engine.VaxSIPUserAgentOCX.DeliverIncomingCall("call-1", "Caller One", "201"))
            Assert.True(Engine.VaxSIPUserAgentOCX.DeliverIncomingCall("call-2", "", "202"))
            ' With an empty caller name, the list text shows the number instead.
            Assert.Equal({"CLI: Caller One", "CLI: 202"}, Engine.ListIncomingCall.Items.Cast(Of String)().ToArray())
            Engine.ComboIncomingCall.SelectedIndex = 3
            Engine.ListIncomingCall.SelectedIndex = 0
            Engine.BtnAccept.PerformClick()
            Assert.True(Engine.VaxSIPUserAgentOCX.IsLineBusy(3))
            Engine.ListIncomingCall.SelectedIndex = 0
            Engine.BtnReject.PerformClick()
            ' Accepting removed call-1, so call-2 sat at index 0, and rejecting it empties the
            ' list.
            Assert.Empty(Engine.ListIncomingCall.Items)
            ' A rejected call can no longer be accepted on another line.
            Assert.False(Engine.VaxSIPUserAgentOCX.AcceptCall(4, "call-2", 0, 0))
        Finally
            Engine.BtnOnline.PerformClick()
            Engine.Close()
        End Try
    End Sub

End Class
