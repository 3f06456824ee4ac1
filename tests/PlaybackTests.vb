''' <summary>
''' Drives the playback form against the signed-in engine, using two generated tone files, a
''' recordings table that names them for lines one and two, and calls on lines one and three. The
''' constructor runs before each test (xUnit builds a new instance per test) and leaves the playback
''' form open with boxes L1 and L3 ticked. Tests press the form's buttons and then read the engine's
''' wave position and playing state, or tick the engine timer so the shared line status list
''' refreshes. The "Windows" collection keeps this class from running in parallel with the other
''' classes that share the same global state. Dispose signs out and closes the default forms before
''' the main window.
''' </summary>
<Collection("Windows")>
Public Class PlaybackTests
    Implements IDisposable

    Private ReadOnly window As VoiceTalkMDI
    Private ReadOnly playback As frmPlayBack

    Public Sub New()
        window = OpenMainWindow()
        ' Fresh log and status controls go into the shared slots, so the status rows read later
        ' come only from this test's engine.
        Common.ListStatusLog = New ListBox()
        Common.ListViewLineStatus = New ListView()
        SignInEngine()
        AudioDeviceSelected = True
        RecordingsListForPlayback.Rows.Clear()
        ' The label reads "00:12.0" for the first file, and saving the second gives 8000 samples,
        ' so the last argument is a length in seconds at 8000 samples a second: 12 s here and 1 s
        ' next.
        WriteToneWave(Path.Combine(ProjectFolder, "first.wav"), 200, 12)
        WriteToneWave(Path.Combine(ProjectFolder, "second.wav"), 300, 1)
        ' The second value is the zero-based line that the line combo selects, as the line-nine
        ' test shows by adding a row with 8 and then selecting index 8.
        RecordingsListForPlayback.Rows.Add(0, 0, "first")
        RecordingsListForPlayback.Rows.Add(1, 1, "second")
        Engine.Dial(0, "101", Common.ListStatusLog)
        Engine.Dial(2, "103", Common.ListStatusLog)
        window.btnPlayBack.PerformClick()
        playback = VoiceTalk.My.MyProject.Forms.frmPlayBack
        playback.chkL1.Checked = True
        playback.chkL3.Checked = True
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SignOutEngine()
        CloseDefaultForms()
        window.Close()
    End Sub

    <Fact>
    Public Sub ARecordingPlaysIntoTheTickedLines()
        Assert.Equal("first", playback.cmbRecordingsList.Text)
        playback.cmbLine.SelectedIndex = 1
        Assert.Equal("second", playback.cmbRecordingsList.Text)
        playback.cmbLine.SelectedIndex = 0
        playback.BtnStartPlay.PerformClick()
        ' Status texts change only when the engine timer ticks, so it is ticked by hand after each
        ' button press.
        Engine.TimerTickTick()
        Assert.Equal("playing", Common.ListViewLineStatus.Items(0).SubItems(1).Text)
        Assert.Equal("free", Common.ListViewLineStatus.Items(1).SubItems(1).Text)
        Assert.Equal("playing", Common.ListViewLineStatus.Items(2).SubItems(1).Text)
        ' Once the file is loaded and 1.2 s of messages are pumped during playback, the scroll
        ' thumb must have moved off zero.
        playback.LoadWavFile(Path.Combine(ProjectFolder, "first.wav"))
        Pump(1200)
        Assert.True(CType(playback.Controls.Find("hsbTimeScroll", True)(0), HScrollBar).Value > 0)
        playback.BtnPlayStop.PerformClick()
        Engine.TimerTickTick()
        ' Stopping playback leaves the calls up, so the lines fall back to busy rather than free.
        Assert.Equal("busy", Common.ListViewLineStatus.Items(0).SubItems(1).Text)
        Assert.Equal("busy", Common.ListViewLineStatus.Items(2).SubItems(1).Text)
    End Sub

    <Fact>
    Public Sub PlayAfterPauseResumesWhereItPaused()
        playback.BtnStartPlay.PerformClick()
        Pump(500)
        playback.BtnPlayPause.PerformClick()
        Dim paused As Integer = Engine.VaxSIPUserAgentOCX.PlayWavePosition(0)
        ' After 500 ms of pumping, the position is expected between 400 and 1500, which allows for
        ' timer lag.
        Assert.InRange(paused, 400, 1500)
        Assert.False(Engine.VaxSIPUserAgentOCX.IsWaveFilePlaying(2))
        Pump(300)
        playback.BtnStartPlay.PerformClick()
        Assert.True(Engine.VaxSIPUserAgentOCX.IsWaveFilePlaying(0))
        Assert.InRange(Engine.VaxSIPUserAgentOCX.PlayWavePosition(2), paused - 50, paused + 200)
    End Sub

    <Fact>
    Public Sub ForwardAndRewindMoveThePositionAndStopAtTheEnds()
        playback.BtnStartPlay.PerformClick()
        playback.BtnPlayPause.PerformClick()
        Dim start As Integer = Engine.VaxSIPUserAgentOCX.PlayWavePosition(0)
        playback.BtnPlayForward.PerformClick()
        ' Each forward click adds 5000 to the position.
        Assert.Equal(start + 5000, Engine.VaxSIPUserAgentOCX.PlayWavePosition(0))
        playback.BtnPlayForward.PerformClick()
        playback.BtnPlayForward.PerformClick()
        Assert.Equal(12000, Engine.VaxSIPUserAgentOCX.PlayWavePosition(2))
        playback.BtnPlayRewind.PerformClick()
        playback.BtnPlayRewind.PerformClick()
        playback.BtnPlayRewind.PerformClick()
        ' Three rewinds take 15000 off 12000, and the position floors at 0 instead of going
        ' negative.
        Assert.Equal(0, Engine.VaxSIPUserAgentOCX.PlayWavePosition(0))
    End Sub

    <Fact>
    Public Sub TheSignalViewShowsTheFilesLengthAndPitch()
        Assert.True(playback.LoadWavFile(Path.Combine(ProjectFolder, "first.wav")))
        Assert.Equal("00:12.0", playback.lblRecordTime.Text)
        Dim scroll As HScrollBar = CType(playback.Controls.Find("hsbTimeScroll", True)(0), HScrollBar)
        ' A maximum near 96000 is 12 s times 8000 samples, so the bar counts samples.
        Assert.InRange(scroll.Maximum, 95900, 96000)
        Assert.Equal("0.00s", playback.Lbl1.Text)
        Assert.Equal(100, playback.cpbLoudnessMedium.Value)
        Assert.Equal(0, playback.cpbLoudnessHigh.Value)
        Assert.Contains("20", playback.lblLoudnessGauge.Text)
        scroll.Value = 48000
        ' Setting Value does not raise Scroll, so the protected OnScroll is called through
        ' reflection to run the form's handler.
        GetType(ScrollBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(scroll, {New ScrollEventArgs(ScrollEventType.ThumbPosition, 48000)})
        ' 48000 samples divided by 8000 a second gives the "6.00s" label.
        Assert.Equal("6.00s", playback.Lbl1.Text)
    End Sub

    <Fact>
    Public Sub TheFarEndIsHeardDrawnByTheAnalyserAndRecorded()
        Dim tone() As Short = WriteToneWave(Path.Combine(ProjectFolder, "far.wav"), 250, 0.3)
        SignOutEngine()
        ' The variable is set only around the sign-in, so the engine must read it then; clearing
        ' it in Finally keeps later sign-ins in this process from using this file.
        Environment.SetEnvironmentVariable("VOICETALK_FAR_WAV", Path.Combine(ProjectFolder, "far.wav"))
        Try
            SignInEngine()
        Finally
            Environment.SetEnvironmentVariable("VOICETALK_FAR_WAV", Nothing)
        End Try
        Engine.Dial(0, "101", Common.ListStatusLog)
        Engine.StartRecord(0, True)
        window.SpeechAnaliserMenu.PerformClick()
        window.ProgressTimer.Start()
        ' The progress timer runs through 800 ms of pumping, so the speaker bar and the analyser
        ' receive far-end levels.
        Pump(800)
        window.ProgressTimer.Stop()
        Assert.True(window.StatSpkProgBar.Value > 0)
        Dim analyser As frmTalkVoiceAnalysisServer = VoiceTalk.My.MyProject.Forms.frmTalkVoiceAnalysisServer
        ' The analyser's sample list is read through reflection, and the same list object is
        ' checked again after the adds below.
        Dim drawn As ArrayList = CType(GetType(frmTalkVoiceAnalysisServer).GetField("maSamples", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(analyser), ArrayList)
        Assert.Contains(drawn.Cast(Of Integer)(), Function(level) level > 0)
        ' Width plus one values are added, yet the list ends with exactly Width entries and its
        ' last entry is the last value added, so only the newest Width are kept.
        For Sample As Integer = 0 To analyser.Width
            analyser.AddToBuffer(Sample)
        Next
        Assert.Equal(analyser.Width, drawn.Count)
        Assert.Equal(analyser.Width, CInt(drawn(drawn.Count - 1)))
        Engine.StartRecord(0, False)
        Engine.SaveRecording(0, "farline1")
        Assert.True(FindTone(ReadWaveSamples(Path.Combine(ProjectFolder, "farline1.wav")), tone, tone.Length) >= 0)

        analyser.Close()
        ' Reopening through the menu after Close must show the analyser again; the default
        ' instance is created anew once the old one is disposed.
        window.SpeechAnaliserMenu.PerformClick()
        Assert.True(VoiceTalk.My.MyProject.Forms.frmTalkVoiceAnalysisServer.Visible)
    End Sub

    <Fact>
    Public Sub ARecordingOfLineNineIsListedUnderLineNine()
        RecordingsListForPlayback.Rows.Add(2, 8, "ninth")
        playback.cmbLine.SelectedIndex = 8
        Assert.Equal("ninth", playback.cmbRecordingsList.Text)
    End Sub

    <Fact>
    Public Sub LoadingAnotherRecordingClearsTheSelection()
        playback.LoadWavFile(Path.Combine(ProjectFolder, "first.wav"))
        ' The protected mouse handlers are invoked through reflection with left-button events at y
        ' 200, dragging from x 100 to x 200 to make a selection.
        Dim mouse = Sub(name As String, x As Integer) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(playback, {New MouseEventArgs(MouseButtons.Left, 1, x, 200, 0)})
        mouse("OnMouseDown", 100)
        mouse("OnMouseUp", 200)
        Assert.True(playback.lAreaSelectionNotification.Visible)
        playback.LoadWavFile(Path.Combine(ProjectFolder, "second.wav"))
        Assert.False(playback.lAreaSelectionNotification.Visible)
    End Sub

    <Fact>
    Public Sub SaveStoresTheSignalAsAWaveFile()
        playback.LoadWavFile(Path.Combine(ProjectFolder, "second.wav"))
        ' Every dialog raised by the save button is answered: any dialog other than "Save As" is
        ' confirmed with OK, and in "Save As" the file-name box is the only combo box with no
        ' items.
        AnswerDialogs(Sub() CType(playback.Controls.Find("bSave", True)(0), Button).PerformClick(),
                      Sub(dialog, text)
                          If text <> "Save As" Then
                              Press(dialog, "OK")
                              Exit Sub
                          End If
                          dialog.Controls.OfType(Of ComboBox)().Single(Function(box) box.Items.Count = 0).Text = "saved"
                          Press(dialog, "Save")
                      End Sub)
        ' Saving the one-second file back gives 8000 samples.
        Assert.Equal(8000, ReadWaveSamples(Path.Combine(ProjectFolder, "saved.wav")).Length)
    End Sub

    <Fact>
    Public Sub AMissingOrShortFileIsRefusedWithAMessage()
        ' New Byte(59) writes 60 zero bytes, which the loader must refuse.
        File.WriteAllBytes(Path.Combine(ProjectFolder, "short.wav"), New Byte(59) {})
        For Each name As String In {"missing.wav", "short.wav"}
            Dim loaded As Boolean = True
            Dim seen As List(Of String) = AnswerDialogs(Sub() loaded = playback.LoadWavFile(Path.Combine(ProjectFolder, name)))
            Assert.False(loaded)
            ' For both the missing and the short file, LoadWavFile returns False and a message
            ' names the file.
            Assert.Contains(seen, Function(text) text.Contains(name))
        Next
        ' The refused file is not held open: it can be written again at once.
        File.WriteAllBytes(Path.Combine(ProjectFolder, "short.wav"), New Byte(59) {})
    End Sub

End Class
