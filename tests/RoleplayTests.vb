''' <summary>
''' Drives roleplay windows, each an MDI child with its own SIP user agent control, opened from the
''' main window's roleplay menu through a count dialog. The constructor resets the shared roleplay
''' counters and sets the SIP number to 200, which starting two roleplays raises to 202. Tests tick
''' trainee and instructor boxes on one roleplay and check that only that roleplay's control has
''' busy lines. They then hang up, record, keep comments or close it. Dispose closes the roleplays
''' in reverse title order, then the default forms and the main window.
''' </summary>
<Collection("Windows")>
Public Class RoleplayTests
    Implements IDisposable

    Private ReadOnly window As VoiceTalkMDI

    Public Sub New()
        window = OpenMainWindow()
        getRoleplayCount = 0
        NoRoleplay = 0
        SIPNo = 200
        RecordingsListForPlayback.Rows.Clear()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each roleplay As frmRoleplaySetup In Roleplays().OrderByDescending(Function(form) form.Text)
            roleplay.Close()
        Next
        CloseDefaultForms()
        window.Close()
    End Sub

    Private Function Roleplays() As List(Of frmRoleplaySetup)
        ' Sorting by title keeps indexes 0 and 1 stable across calls; the first test shows the
        ' lower title sits higher on screen.
        Return window.MdiChildren.OfType(Of frmRoleplaySetup)().OrderBy(Function(form) form.Text).ToList()
    End Function

    ''' <summary>
    ''' Answers only the count dialog, typing the count as text and pressing Start, and returns the
    ''' texts of every dialog shown so that refusals can be checked.
    ''' </summary>
    Private Function StartRoleplays(ByVal count As String) As List(Of String)
        Return AnswerDialogs(Sub() window.RoleplayToolStripMenuItem.PerformClick(),
                             Sub(dialog, text)
                                 Dim chooser As RoleplayNo = TryCast(dialog, RoleplayNo)
                                 If chooser Is Nothing Then Exit Sub
                                 chooser.cmbCount.Text = count
                                 chooser.btnStart.PerformClick()
                             End Sub)
    End Function

    <Fact>
    Public Sub ARoleplayRingsItsTraineesAndInstructorOnItsOwnControl()
        StartRoleplays("2")
        Assert.Equal(2, Roleplays().Count)
        ' Starting two roleplays moves the SIP number counter from 200 to 202.
        Assert.Equal(202, SIPNo)
        Dim first As frmRoleplaySetup = Roleplays()(0)
        Dim second As frmRoleplaySetup = Roleplays()(1)
        Assert.True(first.Top < second.Top)
        ' Before any box is ticked, each roleplay's own control already holds the last line index
        ' open.
        Assert.True(first.VaxSIPUserAgentOCX.IsLineOpen(TotalLines - 1))
        Assert.True(second.VaxSIPUserAgentOCX.IsLineOpen(TotalLines - 1))

        first.chkUser1.Checked = True
        first.chkUser2.Checked = True
        first.chkInstructor.Checked = True
        Assert.True(first.VaxSIPUserAgentOCX.IsLineBusy(0) AndAlso first.VaxSIPUserAgentOCX.IsLineBusy(1))
        Assert.True(first.VaxSIPUserAgentOCX.IsLineBusy(TotalLines - 1))
        ' Calls go through the first roleplay's own control; the main engine and the second
        ' roleplay stay idle.
        Assert.False(Engine.VaxSIPUserAgentOCX.IsLineBusy(0))
        Assert.False(second.VaxSIPUserAgentOCX.IsLineBusy(0) OrElse second.VaxSIPUserAgentOCX.IsLineBusy(1))
        Dim log As String = String.Join("|", Common.ListStatusLog.Items.Cast(Of Object)())
        ' The log numbers lines from one, so line index 1 appears as "Line- 2" and the last line
        ' as the value of TotalLines.
        Assert.Contains("Line- 2: Dialing.", log)
        Assert.Contains("Line- " & TotalLines & ": Dialing.", log)
        first.TimerTickTick()
        ' The roleplay's timer writes into the shared line status list, so row 1 shows its busy
        ' trainee line.
        Assert.Equal("busy", Common.ListViewLineStatus.Items(1).SubItems(1).Text)

        Dim seen As List(Of String) = AnswerDialogs(Sub() first.btnHangUpCall.PerformClick())
        ' Hanging up raises no dialog, frees all three lines and clears the boxes.
        Assert.Empty(seen)
        Assert.False(first.VaxSIPUserAgentOCX.IsLineBusy(0) OrElse first.VaxSIPUserAgentOCX.IsLineBusy(1))
        Assert.False(first.VaxSIPUserAgentOCX.IsLineBusy(TotalLines - 1))
        Assert.False(first.chkUser1.Checked OrElse first.chkUser2.Checked OrElse first.chkInstructor.Checked)

        ' The first roleplay is not the last opened: it still ends its calls and closes.
        Dim firstControl As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX = first.VaxSIPUserAgentOCX
        ' A call is placed again, so the close below must end it on the control kept aside.
        first.chkUser1.Checked = True
        first.Close()
        Assert.True(first.IsDisposed)
        Assert.False(firstControl.IsLineBusy(0))
        ' Each close lowers the open roleplay count by one, giving 2 after the first close and 1
        ' after the second.
        Assert.Equal(2, NoRoleplay)

        second.chkUser2.Checked = True
        Dim secondControl As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX = second.VaxSIPUserAgentOCX
        second.Close()
        Assert.False(secondControl.IsLineBusy(1))
        Assert.Equal(1, NoRoleplay)
    End Sub

    <Fact>
    Public Sub ARecordedRoleplayIsSavedAsAWave()
        StartRoleplays("1")
        Dim roleplay As frmRoleplaySetup = Roleplays()(0)
        Dim tone() As Short = WriteToneWave(Path.Combine(ProjectFolder, "voice.wav"), 350, 0.3)
        roleplay.chkUser3.Checked = True
        roleplay.VaxSIPUserAgentOCX.PlayWaveOpen(2, Path.Combine(ProjectFolder, "voice.wav"))
        ' The first click starts recording without any prompt, and the second click after 1.2 s
        ' stops it.
        Assert.Empty(AnswerDialogs(Sub() roleplay.btnRecord.PerformClick()))
        roleplay.VaxSIPUserAgentOCX.PlayWaveStart(2, False)
        Pump(1200)
        roleplay.btnRecord.PerformClick()
        ' The time label must have moved off "0" during recording.
        Assert.NotEqual("0", roleplay.lblTim.Text)
        roleplay.EditSaveFileName.Text = "roleplay-phone3"
        roleplay.BtnSaveToWaveFile.PerformClick()
        Dim recording() As Short = ReadWaveSamples(Path.Combine(ProjectFolder, "roleplay-phone3.wav"))
        Assert.True(FindTone(recording, tone, tone.Length) >= 0)
        Assert.Equal(2, CInt(RecordingsListForPlayback.Rows(0)("LineNo")))
    End Sub

    <Fact>
    Public Sub TheWizardShowsTheLogsAndStartsEveryRoleplayRecordingAtStepSix()
        window.RoleplaySetupWizardToolStripMenuItem.PerformClick()
        Dim wizard As TutorialRoleplay = window.MdiChildren.OfType(Of TutorialRoleplay)().Single()
        ' Five Next clicks walk the wizard; the count dialog gets 2 and every other dialog is
        ' answered Yes.
        AnswerDialogs(Sub()
                          For StepNo As Integer = 1 To 5
                              wizard.btnNext.PerformClick()
                          Next
                      End Sub,
                      Sub(dialog, text)
                          Dim chooser As RoleplayNo = TryCast(dialog, RoleplayNo)
                          If chooser Is Nothing Then
                              Press(dialog, "Yes")
                          Else
                              chooser.cmbCount.Text = "2"
                              chooser.btnStart.PerformClick()
                          End If
                      End Sub)
        ' After step five, both the status log and the call log are shown and their boxes on the
        ' main window are ticked.
        Assert.True(window.chkSessionStatus.Checked AndAlso VoiceTalk.My.MyProject.Forms.StatusLog.Visible)
        Assert.True(window.chkLineStatus.Checked AndAlso VoiceTalk.My.MyProject.Forms.CallLog.Visible)
        For Each roleplay As frmRoleplaySetup In Roleplays()
            roleplay.chkUser1.Checked = True
        Next
        ' With a call up on each roleplay, step six raises no message and turns both record
        ' buttons to Stop, so recording has started on every roleplay.
        Assert.Empty(AnswerDialogs(Sub() wizard.btnNext.PerformClick()))
        Assert.Equal({"Stop", "Stop"}, Roleplays().Select(Function(roleplay) roleplay.btnRecord.Text).ToArray())
        wizard.Close()
    End Sub

    <Fact>
    Public Sub CommentsAreKeptPerRoleplay()
        StartRoleplays("1")
        Roleplays()(0).btnComments.PerformClick()
        Dim comments As frmCommentsBox = window.MdiChildren.OfType(Of frmCommentsBox)().Single()
        comments.txtComments.Text = "Good greeting, slow close."
        comments.btnClose.PerformClick()
        ' Pumping lets the closed comments window finish closing before the button opens it again,
        ' so Single finds only one window.
        Pump(50)
        Roleplays()(0).btnComments.PerformClick()
        comments = window.MdiChildren.OfType(Of frmCommentsBox)().Single()
        ' Reopening for the same roleplay brings back the text typed before.
        Assert.Equal("Good greeting, slow close.", comments.txtComments.Text)
        comments.Close()
    End Sub

    <Fact>
    Public Sub TheCountDialogRefusesMoreThanTheMaximum()
        ' One more than MaxRoleplays must be refused with a message naming the allowed range, and
        ' no roleplay may start.
        Dim seen As List(Of String) = StartRoleplays((MaxRoleplays + 1).ToString())
        Assert.Contains(seen, Function(text) text.Contains("between 1 and " & MaxRoleplays))
        Assert.False(isRoleplay)
        Assert.Empty(Roleplays())
    End Sub

End Class
