''' <summary>
''' Exercises the record-voice form, whose numbered controls each serve one line, against the
''' signed-in engine. The constructor writes a short tone file, marks the user as signed in with an
''' audio device, launches a session and opens the recorder from the main menu. Tests play that tone
''' into a called line, record and save it, then search the saved samples for the tone and check the
''' row added to the shared recordings table. Dispose closes the recorder before signing out.
''' </summary>
<Collection("Windows")>
Public Class RecordingTests
    Implements IDisposable

    Private ReadOnly window As VoiceTalkMDI
    Private ReadOnly recorder As RecordVoice
    Private ReadOnly tone() As Short

    Public Sub New()
        window = OpenMainWindow()
        Common.ListStatusLog = New ListBox()
        SignInEngine()
        RecordingsListForPlayback.Rows.Clear()
        tone = WriteToneWave(Path.Combine(ProjectFolder, "words.wav"), 500, 0.4)
        LoggedOn = True
        AudioDeviceSelected = True
        window.LaunchSession(Nothing, True)
        window.RecordLineMenu.PerformClick()
        recorder = VoiceTalk.My.MyProject.Forms.RecordVoice
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        recorder.Close()
        SignOutEngine()
        CloseDefaultForms()
        window.Close()
    End Sub

    Private Sub PlayWordsInto(ByVal lineNo As Integer)
        Engine.Dial(lineNo, (101 + lineNo).ToString(), Common.ListStatusLog)
        Engine.SetFileForLine(lineNo, Path.Combine(ProjectFolder, "words.wav"))
        Engine.PlayWave(lineNo, False)
    End Sub

    <Fact>
    Public Sub ARecordedLineIsSavedAndListedForPlayback()
        Engine.Dial(1, "102", Common.ListStatusLog)
        ' Box 2 records line index 1, the line dialled above.
        recorder.CheckkStartRecording2.Checked = True
        Engine.SetFileForLine(1, Path.Combine(ProjectFolder, "words.wav"))
        Engine.PlayWave(1, False)
        Pump(600)
        recorder.CheckkStartRecording2.Checked = False
        recorder.EditSaveFileName2.Text = "line2words"
        recorder.BtnSaveToWaveFile2.PerformClick()
        ' The group box turns green on a successful save and red on a refused one.
        Assert.Equal(Drawing.Color.Green, recorder.grp2.BackColor)
        Dim recording() As Short = ReadWaveSamples(Path.Combine(ProjectFolder, "line2words.wav"))
        Assert.True(FindTone(recording, tone, tone.Length) >= 0)
        Dim row As DataRow = RecordingsListForPlayback.Rows(0)
        ' The new row stores the zero-based line, 1, and the file name without the .wav extension.
        Assert.Equal(1, CInt(row("LineNo")))
        Assert.Equal("line2words", CStr(row("RecordingFileName")))
    End Sub

    <Fact>
    Public Sub SavingWithNoNameOrRecordingAFreeLineFails()
        recorder.EditSaveFileName3.Text = ""
        recorder.BtnSaveToWaveFile3.PerformClick()
        ' An empty name is refused and adds no row to the recordings table.
        Assert.Equal(Drawing.Color.Red, recorder.grp3.BackColor)
        Assert.Equal(0, RecordingsListForPlayback.Rows.Count)
        ' Box 4 serves line index 3, which was never dialled, so ticking it must raise a message
        ' instead of recording.
        Dim seen As List(Of String) = AnswerDialogs(Sub() recorder.CheckkStartRecording4.Checked = True)
        Assert.Contains(seen, Function(text) text.Contains("not in voice session"))
    End Sub

    <Fact>
    Public Sub ResetEmptiesTheLinesBuffer()
        PlayWordsInto(4)
        recorder.CheckkStartRecording5.Checked = True
        Pump(300)
        recorder.CheckkStartRecording5.Checked = False
        ' Reset is pressed after recording stops, and the save that follows must write a file with
        ' no samples.
        recorder.BtnResetRecordingBuffer5.PerformClick()
        recorder.EditSaveFileName5.Text = "afterreset"
        recorder.BtnSaveToWaveFile5.PerformClick()
        Assert.Empty(ReadWaveSamples(Path.Combine(ProjectFolder, "afterreset.wav")))
    End Sub

    <Fact>
    Public Sub MasterRecordRecordsEveryBusyLine()
        PlayWordsInto(0)
        PlayWordsInto(2)
        window.MasterRecordMenu.PerformClick()
        ' The shared isRecording flag is true only between the master record and stop commands.
        Assert.True(isRecording)
        Pump(600)
        window.StopMenu.PerformClick()
        Assert.False(isRecording)
        ' Only the two dialled lines get rows, in line order 0 then 2.
        Assert.Equal({0, 2}, RecordingsListForPlayback.Rows.Cast(Of DataRow)().Select(Function(row) CInt(row("LineNo"))).ToArray())
        For Each row As DataRow In RecordingsListForPlayback.Rows
            Dim recording() As Short = ReadWaveSamples(Path.Combine(ProjectFolder, CStr(row("RecordingFileName")) & ".wav"))
            Assert.True(FindTone(recording, tone, 800) >= 0)
        Next
    End Sub

End Class
