' Runs the session setup form, which signs the shared SIP user agent in or out and prepares the
' line controls and the log views. On load, the form enables one row of controls per line and
' points the shared list references at the status and call log forms. It then signs in unless the
' shared LoggedOnToSIP flag is already set, and opens the audio, status and call log child windows
' only after a successful sign-in. Errors in each step are written through LoggerTech and are not
' passed on, so the form still opens.
Imports System.ComponentModel

Partial Public Class frmSessionSetup
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Both meters are reset to zero when the session is taken offline in LoginToSIP.
    ''' </summary>
    Private WithEvents MicProgBar As System.Windows.Forms.ProgressBar
    Private WithEvents SpkProgBar As System.Windows.Forms.ProgressBar

#End Region

#Region " Form Event Handlers "

    ''' <summary>
    ''' Order matters here: the log lists are wired before sign-in, so status messages written
    ''' during registration reach the status log.
    ''' </summary>
    Private Sub frmSessionSetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            EnableLines()

            initLogs()

            ' Sign-in is attempted only once per session, and its result is stored in the shared
            ' flag that the later checks read.
            If (LoggedOnToSIP = False) Then
                LoggedOnToSIP = LoginToSIP()
            End If

            If LoggedOnToSIP = True And AudioDeviceSelected = False Then
                If (AudioDeviceSelected = False) Then
                    ' The audio device window loses its border only while no device has been
                    ' chosen yet.
                    AudioDeviceSetup.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                End If
                LaunchMDIChild(AudioDeviceSetup, VoiceTalkMDI, True)

            End If
            ' The status and call log windows open only after a successful sign-in, so a failed
            ' login leaves just this form in the MDI parent.
            If LoggedOnToSIP = True Then
                LaunchMDIChild(StatusLog, VoiceTalkMDI, False)
                LaunchMDIChild(CallLog, VoiceTalkMDI, False)
            End If
        Catch ex As Exception
            ' Any exception is logged with its full text, base exception, message, target method
            ' and source, and then swallowed, so loading carries on without the later steps.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
             "Error Message : " & ex.ToString() & vbCrLf & vbCrLf & _
             "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & _
             "Description   : " & ex.Message & vbCrLf & vbCrLf & _
             "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
             "Source Project: " & ex.Source & vbCrLf)

        End Try
    End Sub

    ''' <summary>
    ''' Enables the checkbox, call button and HP button for line numbers 1 through TotalLines - 1;
    ''' for example, TotalLines = 5 enables rows 1 to 4. Numbers without a Case, such as 0 or above
    ''' 16, change nothing.
    ''' </summary>
    Private Sub EnableLines()

        For nCount As Integer = 1 To TotalLines - 1
            Select Case nCount
                Case 1
                    Me.chkUser1.Enabled = True
                    Me.btnCall1.Enabled = True
                    Me.btnHP1.Enabled = True
                Case 2
                    Me.chkUser2.Enabled = True
                    Me.btnCall2.Enabled = True
                    Me.btnHP2.Enabled = True
                Case 3
                    Me.chkUser3.Enabled = True
                    Me.btnCall3.Enabled = True
                    Me.btnHP3.Enabled = True
                Case 4
                    Me.chkUser4.Enabled = True
                    Me.btnCall4.Enabled = True
                    Me.btnHP4.Enabled = True
                Case 5
                    Me.chkUser5.Enabled = True
                    Me.btnCall5.Enabled = True
                    Me.btnHP5.Enabled = True
                Case 6
                    Me.chkUser6.Enabled = True
                    Me.btnCall6.Enabled = True
                    Me.btnHP6.Enabled = True
                Case 7
                    Me.chkUser7.Enabled = True
                    Me.btnCall7.Enabled = True
                    Me.btnHP7.Enabled = True
                Case 8
                    Me.chkUser8.Enabled = True
                    Me.btnCall8.Enabled = True
                    Me.btnHP8.Enabled = True
                Case 9
                    Me.chkUser9.Enabled = True
                    Me.btnCall9.Enabled = True
                    Me.btnHP9.Enabled = True
                Case 10
                    Me.chkUser10.Enabled = True
                    Me.btnCall10.Enabled = True
                    Me.btnHP10.Enabled = True
                Case 11
                    Me.chkUser11.Enabled = True
                    Me.btnCall11.Enabled = True
                    Me.btnHP11.Enabled = True
                Case 12
                    Me.chkUser12.Enabled = True
                    Me.btnCall12.Enabled = True
                    Me.btnHP12.Enabled = True
                Case 13
                    Me.chkUser13.Enabled = True
                    Me.btnCall13.Enabled = True
                    Me.btnHP13.Enabled = True
                Case 14
                    Me.chkUser14.Enabled = True
                    Me.btnCall14.Enabled = True
                    Me.btnHP14.Enabled = True
                Case 15
                    Me.chkUser15.Enabled = True
                    Me.btnCall15.Enabled = True
                    Me.btnHP15.Enabled = True
                Case 16
                    Me.chkUser16.Enabled = True
                    Me.btnCall16.Enabled = True
                    Me.btnHP16.Enabled = True
            End Select
        Next
    End Sub

    ''' <summary>
    ''' Points the shared list references at the controls on the status and call log forms. The
    ''' columns are added only while the shared call log has none. The widths add up to 215 pixels.
    ''' </summary>
    Private Sub initLogs()
        Try
            VoiceTalkMDI.chkLines.Checked = True
            Common.ListStatusLog = StatusLog.ListStatusLog
            ListViewLineStatus = CallLog.ListViewLineStatus1
            pbCalling = pbCalling1
            If ListViewLineStatus.Columns.Count = 0 Then
                'Specify the first column header in the ListView Dialog by name "#"
                ListViewLineStatus.Columns.Add("#", 25)
                'Specify the second column header in the ListView Dialog by name "Status"
                ListViewLineStatus.Columns.Add("Status", 55)
                'Specify the third column header in the ListView Dialog by name "Outbound"
                ListViewLineStatus.Columns.Add("Outbound", 70)
                'Specify the fourth column header in the ListView Dialog by name "Inbound"
                ListViewLineStatus.Columns.Add("Inbound", 65)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString() & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)

        End Try

    End Sub

    ''' <summary>
    ''' Returns True only when the user agent initialised, the lines opened and, if asked for, proxy
    ''' registration succeeded. Every early Exit Function returns False, because the function value
    ''' is set only on the last line.
    ''' </summary>
    Private Function LoginToSIP() As Boolean
        Dim strLoginName As String
        Dim strLocalIP As String
        Dim bRet As Boolean

        Try
            ' The button caption doubles as the session state: it reads "Offline" while signed in,
            ' so pressing it then signs out and returns False.
            If (Me.BtnOnline.Text = "Offline") Then
                TimerTick.Enabled = False
                ProgressTimer.Enabled = False
                Me.SpkProgBar.Value = 0
                Me.MicProgBar.Value = 0
                MainForm.VaxSIPUserAgentOCX.UnInitialize()
                Me.BtnOnline.Text = "Online"
                Me.EditTotalLines.Enabled = True
                ' Unlocking the line count lets the user change TotalLines before the next
                ' sign-in, and clearing the list removes the old line rows.
                Me.ListViewLineStatus1.Items.Clear()
                Exit Function
            End If
            ' Both fields are checked before anything is initialised, so a missing value leaves
            ' the user agent untouched.
            If Me.EditLoginId.Text = "" Then
                MsgBox("Please enter the SIP proxy Login Id.")
                Exit Function
            End If
            If Me.EditSIPProxy.Text = "" Then
                MsgBox("Please enter the SIP proxy address or URI.")
                Exit Function
            End If
            MainForm.VaxSIPUserAgentOCX.SetLicenceKey(lineSDKKey.Trim())
            ' Builds the SIP identity, falling back to the login id as the display part. With
            ' login id 100 and no display name, this gives "100 <sip:100@localhost>".
            If Me.EditDisplayName.Text = "" Then
                strLoginName = EditLoginId.Text _
                + " <sip:" + EditLoginId.Text + "@localhost>"
            Else
                strLoginName = EditDisplayName.Text _
                + " <sip:" + EditLoginId.Text + "@localhost>"
            End If
            ' The same local IP is passed to both InitVaxVoIPObject and OpenLines.
            strLocalIP = MainForm.VaxSIPUserAgentOCX.GetMyIP
            bRet = MainForm.InitVaxVoIPObject(strLocalIP, _
                            strLoginName, _
                            EditOutBoundProxy.Text, _
                            EditSIPProxy.Text, _
                            EditLoginId.Text, _
                            EditLoginPwd.Text, _
                            True)
            If bRet = False Then
                Exit Function
            End If

            ' A failed open or registration uninitialises the user agent again, so the next sign-in
            ' starts afresh.
            bRet = MainForm.OpenLines(strLocalIP, Int(TotalLines))
            If bRet = False Then
                MainForm.VaxSIPUserAgentOCX.UnInitialize()
                Exit Function
            End If

            If CheckRegisterToProxy.Checked = True Then
                ' Registration runs only when the checkbox is ticked; otherwise the session goes
                ' online without registering.
                bRet = MainForm.VaxSIPUserAgentOCX.RegisterToProxy(3600)
                If bRet = False Then
                    MainForm.ErrorMessages()
                    MainForm.VaxSIPUserAgentOCX.UnInitialize()
                    Exit Function
                Else
                    MainForm.AddToStatusLog("Registering to SIP Proxy.", ListStatusLog)
                End If
            End If

            MainForm.VaxSIPUserAgentOCX.EnableKeepAlive(10)          'Check every 10 sec. if SIP proxy offline

            ' Locking the line count while online keeps TotalLines in step with the number of
            ' lines already opened.
            BtnOnline.Text = "Offline"
            EditTotalLines.Enabled = False

            ' Both timers are enabled and started only after a successful sign-in; signing out
            ' stops them again.
            TimerTick.Enabled = True
            TimerTick.Start()
            ProgressTimer.Enabled = True
            ProgressTimer.Start()
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString() & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)

        End Try
        ' If an exception was caught, the function returns whatever bRet held at that point.
        LoginToSIP = bRet
    End Function

    Private Sub BtnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearLog.Click

        ' sender is typed Object, so Text, Name and Parent are resolved at run time. This logging
        ' runs outside the Try, so an error here is not caught by this handler.
        LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                   "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                   "Button Name       : " & sender.Name.ToString() & vbCrLf & _
                   "Parent Face Text  :" & sender.Parent.Text & vbCrLf & "Parent Name       : " & sender.Parent.Name.ToString() & vbCrLf)

        Try
            ' Only the status log is cleared; the line status rows in the call log stay.
            ListStatusLog.Items.Clear()
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                    "Error Message : " & ex.ToString() & vbCrLf & vbCrLf & _
                    "Base Exception: " & ex.GetBaseException.ToString & vbCrLf & vbCrLf & _
                    "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                    "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                    "Source Project: " & ex.Source & vbCrLf)

        End Try
    End Sub

#End Region

End Class
