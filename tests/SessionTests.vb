''' <summary>
''' Covers signing in, launching a SIP session, and the session, audio, volume, password and log
''' windows reached from the main window, with each test starting signed off and with no audio
''' device chosen. Sign-in runs through the new-session command, and a helper fills any dialog that
''' has user and password boxes. Tests that launch a session answer the audio device dialog by
''' saving it. On the session form, ticked line boxes dial 100 plus the box number, and the engine
''' timer must tick before the call log shows line states. Dispose signs the engine out and closes
''' the default forms before the main window.
''' </summary>
<Collection("Windows")>
Public Class SessionTests
    Implements IDisposable

    Private ReadOnly window As VoiceTalkMDI

    Public Sub New()
        window = OpenMainWindow()
        ' Both shared flags are cleared, so no test inherits a sign-in or an audio device choice
        ' from an earlier one.
        LoggedOn = False
        AudioDeviceSelected = False
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SignOutEngine()
        CloseDefaultForms()
        window.Close()
    End Sub

    ''' <summary>
    ''' Only the dialog that holds a txtUser box is filled and accepted through its AcceptButton;
    ''' every dialog's text is appended to seen, so callers can check messages such as a failed
    ''' login.
    ''' </summary>
    Private Shared Sub SignIn(ByVal user As String, ByVal password As String, ByVal seen As List(Of String))
        seen.AddRange(AnswerDialogs(Sub() MainWindow.NewSession(Nothing, True),
                                    Sub(dialog, text)
                                        If dialog.Controls.ContainsKey("txtUser") Then
                                            dialog.Controls("txtUser").Text = user
                                            dialog.Controls("txtPassword").Text = password
                                            dialog.AcceptButton.PerformClick()
                                        End If
                                    End Sub))
    End Sub

    <Fact>
    Public Sub ASignedInSessionDialsAndEndsTheTickedLines()
        Dim seen As New List(Of String)
        SignIn("trainer", "trainer", seen)
        Assert.True(LoggedOn)
        Assert.Contains("trainer", window.LoggedInInfo.Text)
        AnswerDialogs(Sub() window.LaunchSession(Nothing, True),
                      Sub(dialog, text) If TypeOf dialog Is AudioDeviceSetup Then CType(dialog, AudioDeviceSetup).btnSaveAudio.PerformClick())
        Dim session As frmSessionSetup = VoiceTalk.My.MyProject.Forms.frmSessionSetup
        Assert.True(LoggedOnToSIP)
        Assert.True(session.Visible)
        Assert.True(window.chkLines.Checked)
        ' Launching registers with the proxy, and the status log records this.
        Assert.Contains("Registering to SIP Proxy.", StatusLog().ListStatusLog.Items.Cast(Of Object)().Select(Function(item) item.ToString()))
        session.chkUser1.Checked = True
        ' Boxes 1 and 9 dial 101 and 109 on line indexes 0 and 8.
        session.chkUser9.Checked = True
        session.btnDialCall.PerformClick()
        Dim log As String = String.Join("|", StatusLog().ListStatusLog.Items.Cast(Of Object)().Select(Function(item) item.ToString()))
        Assert.Contains("Dialing 101", log)
        Assert.Contains("Dialing 109", log)
        ' Call log rows change only on a timer tick, so the timer is ticked before rows 0 and 8
        ' are read.
        Engine.TimerTickTick()
        Assert.Equal("busy", CallLog().ListViewLineStatus1.Items(0).SubItems(1).Text)
        Assert.Equal("busy", CallLog().ListViewLineStatus1.Items(8).SubItems(1).Text)

        ' The per-line call button ticks its own box and dials at once, so "Dialing 110" is the
        ' newest log entry.
        session.btnCall10.PerformClick()
        Assert.True(session.chkUser10.Checked)
        Assert.Contains("Dialing 110", StatusLog().ListStatusLog.Items(StatusLog().ListStatusLog.Items.Count - 1).ToString())
        ' The per-line hang-up clears only box 10, and box 1 stays ticked.
        session.btnHP10.PerformClick()
        Assert.False(session.chkUser10.Checked)
        Assert.True(session.chkUser1.Checked)

        ' The general hang-up ends every ticked line, frees rows 0 and 8 on the next tick and
        ' clears their boxes.
        session.btnHangUpCall.PerformClick()
        Engine.TimerTickTick()
        Assert.Equal("free", CallLog().ListViewLineStatus1.Items(0).SubItems(1).Text)
        Assert.Equal("free", CallLog().ListViewLineStatus1.Items(8).SubItems(1).Text)
        Assert.False(session.chkUser9.Checked)
    End Sub

    <Fact>
    Public Sub OptionsChangesThePasswordThatTheNextSignInTakes()
        SignIn("trainer", "trainer", New List(Of String))
        Assert.True(window.OptionsMenu.Enabled)
        AnswerDialogs(Sub() window.ChangePasswordMenu.PerformClick(),
                      Sub(dialog, text)
                          ' The change-password dialog holds exactly one text box, which takes the
                          ' new password.
                          dialog.Controls.OfType(Of TextBox)().Single().Text = "renewed"
                          Press(dialog, "OK")
                      End Sub)
        window.SignOutMenu.PerformClick()
        ' Parameters are loaded again before the second sign-in, so the test passes only if the
        ' changed password survives that reload.
        LoadIniParams()
        SignIn("trainer", "renewed", New List(Of String))
        Assert.True(LoggedOn)
    End Sub

    <Fact>
    Public Sub AWrongPasswordStartsNothing()
        Dim seen As New List(Of String)
        SignIn("trainer", "wrong", seen)
        Assert.False(LoggedOn)
        ' A wrong password shows a "Login Failed" message and leaves the user signed off.
        Assert.Contains(seen, Function(text) text.Contains("Login Failed"))
        ' Launching a session while signed off asks the user to log in and never reaches SIP.
        seen = AnswerDialogs(Sub() window.LaunchSession(Nothing, True))
        Assert.Contains(seen, Function(text) text.Contains("log in"))
        Assert.False(LoggedOnToSIP)
    End Sub

    <Fact>
    Public Sub ASessionWhoseLinesCannotOpenLeavesTheEngineSignedOff()
        SignIn("trainer", "trainer", New List(Of String))
        ' Another softphone holds the RTP ports above the first one.
        Using other As New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX()
            Assert.True(other.Initialize(False, "127.0.0.1", 5999, "other <sip:other@localhost>", "", "localhost", "other", "", True, 1100))
            For LineNo As Integer = 0 To 1099
                other.OpenLine(LineNo, False, "127.0.0.1", 7002 + 2 * LineNo)
            Next
            ' The launch is tried while the other agent still holds the ports, and the Using block
            ' releases them before the final checks.
            Dim seen As List(Of String) = AnswerDialogs(Sub() window.LaunchSession(Nothing, True))
            Assert.Contains("Unable to open RTP communication port.", seen)
        End Using
        Assert.False(LoggedOnToSIP)
        ' The user agent was uninitialised again: it neither keeps a line open nor registers.
        Assert.False(Engine.VaxSIPUserAgentOCX.IsLineOpen(0))
        Assert.False(Engine.VaxSIPUserAgentOCX.RegisterToProxy(3600))
    End Sub

    <Fact>
    Public Sub DiallingWhileSignedOffFails()
        ' A fresh list box makes the refusal message the entry at index 0.
        Common.ListStatusLog = New ListBox()
        ' While the engine is signed out, Dial returns False and logs a "Cannot Call" message.
        Assert.False(Engine.Dial(0, "101", Common.ListStatusLog))
        Assert.Contains("Cannot Call", Common.ListStatusLog.Items(0).ToString())
    End Sub

    <Fact>
    Public Sub AudioSetupAndVolumeReachTheSipControl()
        SignInEngine()
        AnswerDialogs(Sub() window.AudioSetup(Nothing, True),
                      Sub(dialog, text)
                          Dim setup As AudioDeviceSetup = CType(dialog, AudioDeviceSetup)
                          ' The setup dialog lists two audio inputs; once only the CheckG711A box
                          ' is left ticked, the call dialled next reports outbound codec 2.
                          Assert.Equal(2, setup.ListAudioIn.Items.Count)
                          setup.CheckGSM610.Checked = False
                          setup.CheckiLBC.Checked = False
                          setup.CheckG711A.Checked = True
                          setup.btnSaveAudio.PerformClick()
                      End Sub)
        Assert.True(AudioDeviceSelected)
        Engine.Dial(0, "101", Common.ListStatusLog)
        Assert.Equal(2, Engine.VaxSIPUserAgentOCX.GetOutboundCodec(0))

        window.VolumeControlMenu.PerformClick()
        Dim volume As frmVolume = VoiceTalk.My.MyProject.Forms.frmVolume
        ' Integer division halves the maximum and rounds down.
        volume.SliderSpkVol.Value = volume.SliderSpkVol.Maximum \ 2
        ' Setting Value does not raise TrackBar.Scroll, so the protected OnScroll is invoked to
        ' run the volume handler, which must pass 127 to the control.
        GetType(TrackBar).GetMethod("OnScroll", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(volume.SliderSpkVol, {EventArgs.Empty})
        Assert.Equal(127, Engine.VaxSIPUserAgentOCX.GetSpkVolume())
        volume.Close()
    End Sub

    <Fact>
    Public Sub TheSetupWizardWalksItsEightStepsToFinish()
        window.SessionSetupWizardToolStripMenuItem.PerformClick()
        Dim wizard As Tutorial1 = window.MdiChildren.OfType(Of Tutorial1)().Single()
        Dim seen As List(Of String) = AnswerDialogs(Sub()
                                                        ' Eight Next clicks walk the wizard, and the login
                                                        ' and audio dialogs are answered whenever they
                                                        ' appear.
                                                        For StepNo As Integer = 1 To 8
                                                            wizard.btnNext.PerformClick()
                                                        Next
                                                    End Sub,
                                                    Sub(dialog, text)
                                                        If dialog.Controls.ContainsKey("txtUser") Then
                                                            dialog.Controls("txtUser").Text = "trainer"
                                                            dialog.Controls("txtPassword").Text = "trainer"
                                                            dialog.AcceptButton.PerformClick()
                                                        ElseIf TypeOf dialog Is AudioDeviceSetup Then
                                                            CType(dialog, AudioDeviceSetup).btnSaveAudio.PerformClick()
                                                        End If
                                                    End Sub)
        Assert.True(LoggedOn)
        ' Signing in through the wizard makes the actions and session menus available and enables
        ' the file and options menus.
        Assert.True(window.ActionsMenu.Available AndAlso window.SessionSetupMenu.Available AndAlso window.btnSessionSetup.Visible)
        Assert.True(window.OpenMenu.Enabled AndAlso window.SaveMenu.Enabled AndAlso window.SaveAsMenu.Enabled)
        Assert.True(window.OptionsMenu.Enabled)
        window.SignOutMenu.PerformClick()
        ' Signing out disables Options again but keeps the audio device choice.
        Assert.False(window.OptionsMenu.Enabled)
        Assert.True(AudioDeviceSelected)
        ' The last step swaps Next for Finish and leaves the session form open.
        Assert.True(wizard.btnFinish.Visible)
        Assert.False(wizard.btnNext.Visible)
        Assert.True(VoiceTalk.My.MyProject.Forms.frmSessionSetup.Visible)
    End Sub

    <Fact>
    Public Sub ALogClosedWithItsCloseBoxComesBackWhenItsBoxIsTicked()
        window.chkSessionStatus.Checked = True
        StatusLog().Close()
        ' Closing the log by its close box must untick its box on the main window.
        Assert.False(window.chkSessionStatus.Checked)
        window.chkSessionStatus.Checked = True
        ' Ticking the box again shows a log form parented to the main window, reached through the
        ' default instance.
        Assert.True(StatusLog().Visible)
        Assert.Same(window, StatusLog().MdiParent)
        ' The close and reopen must not write an error log file.
        Assert.False(File.Exists(Path.Combine(ProjectFolder, ProjectName & "ErrorLog.vtelog")))
    End Sub

    ''' <summary>
    ''' Both helpers read the default form instances, so each call returns whichever instance is
    ''' current after earlier closes.
    ''' </summary>
    Private Shared Function StatusLog() As StatusLog
        Return VoiceTalk.My.MyProject.Forms.StatusLog
    End Function

    Private Shared Function CallLog() As CallLog
        Return VoiceTalk.My.MyProject.Forms.CallLog
    End Function

End Class
