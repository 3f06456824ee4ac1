' Runs one roleplay session window: on load it enables the trainee check boxes, points the shared
' status and call logs at their list controls, registers a SIP user agent through the
' VaxSIPUserAgentOCX control, and numbers the session from shared counters. The tick timer is
' started only inside LoginToSIP, after a proxy registration request succeeds, and each tick then
' runs TimerTickTick. The dial and hang-up buttons walk the sixteen user check boxes, mapping box
' k to line index k-1 and, when dialing, to extension 100+k. Most handlers catch every exception
' and write a formatted report through LoggerTech rather than letting it reach the caller.
#Region "Imports"

Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Net.Sockets
Imports System.Threading
Imports vaxsipuseragentocxlib
Imports System.Windows.Forms
Imports System.Runtime.InteropServices.Marshal


#End Region

Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so that Handles clauses anywhere in the partial class can attach to
    ''' these controls' events.
    ''' </summary>
    Public WithEvents grp1 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile As System.Windows.Forms.Button
    Public WithEvents Label17 As System.Windows.Forms.Label
    Public WithEvents btnRecord As System.Windows.Forms.Button
    Public WithEvents btnComments As System.Windows.Forms.Button

    ''' <summary>
    ''' The order matters: lines and logs are prepared before the SIP login so that status messages
    ''' from LoginToSIP have a list to go to, and the counters are read and advanced only after
    ''' login.
    ''' </summary>
    Private Sub frmRoleplaySetup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles MyBase.Load
        Try
            ' EnableLines has no Try of its own, so an exception there lands in the Catch below
            ' and skips the login and the session numbering.
            Call EnableLines()
            Call initLogs()

            'login to SIP Proxy
            LoggedOnToSIP = LoginToSIP()
            ' Only the audio setup form's border style is changed here. That happens only when the
            ' login succeeded and no audio device has been chosen yet.
            If LoggedOnToSIP And Not AudioDeviceSelected Then

                'Display Audio Setup Current UI
                If Not AudioDeviceSelected Then
                    AudioDeviceSetup.FormBorderStyle = FormBorderStyle.None

                End If

            End If

            ' The count is read before it is incremented. With getRoleplayCount at 3, the title
            ' becomes "Roleplay Session 3", SessionNo is 3, and the next session form will see 4.
            Me.Text = "Roleplay Session " & getRoleplayCount.ToString
            SessionNo = getRoleplayCount
            AdminLineNo = TotalLines
            ' LoginToSIP has already used the current SIPNo. Raising it afterwards means the next
            ' session registers under the next number: with SIPNo at 5, this form logs in as 5 and
            ' leaves 6 behind.
            SIPNo += 1
            getRoleplayCount += 1

        Catch objException As System.Exception
            ' The report joins the full exception text, the innermost exception, its message, the
            ' method that threw and the source assembly.
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)
        End Try

    End Sub

    ''' <summary>
    ''' Enables one box fewer than TotalLines. With TotalLines at 5, chkUser1 to chkUser4 are
    ''' enabled. If TotalLines is 1 or less, the loop does not run, and indices above 16 match no
    ''' case and are ignored.
    ''' </summary>
    Private Sub EnableLines()
        For index As Integer = 1 To TotalLines - 1
            Select Case index
                Case 1
                    chkUser1.Enabled = True
                Case 2
                    chkUser2.Enabled = True
                Case 3
                    chkUser3.Enabled = True
                Case 4
                    chkUser4.Enabled = True
                Case 5
                    chkUser5.Enabled = True
                Case 6
                    chkUser6.Enabled = True
                Case 7
                    chkUser7.Enabled = True
                Case 8
                    chkUser8.Enabled = True
                Case 9
                    chkUser9.Enabled = True
                Case 10
                    chkUser10.Enabled = True
                Case 11
                    chkUser11.Enabled = True
                Case 12
                    chkUser12.Enabled = True
                Case 13
                    chkUser13.Enabled = True
                Case 14
                    chkUser14.Enabled = True
                Case 15
                    chkUser15.Enabled = True
                Case 16
                    chkUser16.Enabled = True
            End Select
        Next

    End Sub


    ''' <summary>
    ''' Setup Command, Info, Call and SIP Provider Logs
    ''' </summary>
    Private Sub initLogs()
        Try
            ' Ticks the lines menu item on the MDI parent and then hands the list controls of the
            ' StatusLog and CallLog forms to the shared references used by the logging helpers.
            VoiceTalkMDI.LinesTBMenu.Checked = True
            Common.ListStatusLog = StatusLog.ListStatusLog
            ListViewLineStatus = CallLog.ListViewLineStatus1
            ' The columns are added only while the shared call log list has none.
            If ListViewLineStatus.Columns.Count = 0 Then
                ' The four columns are the line number, line status, outbound party and inbound
                ' party, at fixed pixel widths of 25, 55, 70 and 65.
                ListViewLineStatus.Columns.Add("#", 25)
                ListViewLineStatus.Columns.Add("Status", 55)
                ListViewLineStatus.Columns.Add("Outbound", 70)
                ListViewLineStatus.Columns.Add("Inbound", 65)
            End If
        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Runs the user agent start-up as a chain: licence, local identity, object initialisation,
    ''' line opening and proxy registration. A False from any step ends the chain.
    ''' </summary>
    Private Function LoginToSIP() As Boolean
        Dim strUrlUser As String
        Dim MyIPAddress As String
        Dim result As Boolean
        Try

            VaxSIPUserAgentOCX.SetLicenceKey(lineSDKKey.Trim)
            ' With SIPNo at 7, the display URI becomes "7 <sip:7@localhost>", and the same number
            ' is passed as the login name with the trimmed SIPPW as password.
            strUrlUser = SIPNo.ToString + " <sip:" + SIPNo.ToString + "@localhost>"
            MyIPAddress = VaxSIPUserAgentOCX.GetMyIP
            result = InitVaxVoIPObject(MyIPAddress, strUrlUser, "", "localhost", SIPNo.ToString, SIPPW.Trim, True)
            ' Exit Function bypasses Return result and returns the function's own never-assigned
            ' value, which is False. That matches result at each of these exits.
            If Not result Then Exit Function
            ' Opens TotalLines lines on the local address, so line indices 0 to TotalLines-1 exist
            ' for the Dial and HangUp calls made by the buttons.
            result = OpenLines(MyIPAddress, Int(TotalLines))
            If Not result Then Exit Function
            result = VaxSIPUserAgentOCX.RegisterToProxy(3600)
            If Not result Then
                Call ErrorMessages()
                Exit Function
            Else
                ' The log wording reflects that only the registration request has been sent at
                ' this point, not a confirmed registration.
                Call AddToStatusLog("Registering to SIP Proxy.", ListStatusLog)
            End If

            'activate keepalive polling at distance of 10 seconds each
            VaxSIPUserAgentOCX.EnableKeepAlive(10)
            ' Reached only after registration was accepted, so TimerTickTick never runs for a
            ' session whose login chain stopped early.
            TimerTick.Enabled = True
            TimerTick.Start()
        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)
        End Try
        ' If an exception is caught, result keeps the value of the last step that finished, so a
        ' failure after a successful RegisterToProxy still returns True.
        Return result
    End Function


    Private Sub BtnClearLog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearLog.Click
        ' Text, Name and Parent are read from sender through late binding, so this log line works
        ' for any control that has those members. It sits outside the Try, so errors here are not
        ' caught by it.
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
       "Button Face Text  : " & sender.Text.ToString & vbNewLine & "Button Name       : " & sender.Name.ToString & vbNewLine & _
       "Parent Face Text  :" & sender.Parent.Text & vbNewLine & "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)
        Try
            ListStatusLog.Items.Clear()

        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)
        End Try
    End Sub


    Private Sub btnDialCall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnDialCall.Click
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
          "Button Face Text  : " & sender.Text.ToString & vbNewLine & "Button Name       : " & sender.Name.ToString & vbNewLine & _
          "Parent Face Text  :" & sender.Parent.Text & vbNewLine & "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)
        Try
            If chkUser1.Checked = True Then
                ' Setting Checked to the value it already has raises no CheckedChanged event, so
                ' this step leaves the box as it is.
                chkUser1.Checked = True
                Call Dial(0, "101", ListStatusLog)

            End If

            If chkUser2.Checked = True Then
                chkUser2.Checked = True
                Call Dial(1, "102", ListStatusLog)

            End If

            If chkUser3.Checked = True Then
                chkUser3.Checked = True
                Call Dial(2, "103", ListStatusLog)

            End If

            If chkUser4.Checked = True Then
                chkUser4.Checked = True
                Call Dial(3, "104", ListStatusLog)

            End If

            If chkUser5.Checked = True Then
                chkUser5.Checked = True
                Call Dial(4, "105", ListStatusLog)

            End If

            If chkUser6.Checked = True Then
                chkUser6.Checked = True
                Call Dial(5, "106", ListStatusLog)

            End If

            If chkUser7.Checked = True Then
                chkUser7.Checked = True
                Call Dial(6, "107", ListStatusLog)

            End If

            If chkUser8.Checked = True Then
                chkUser8.Checked = True
                Call Dial(7, "108", ListStatusLog)

            End If

            If chkUser9.Checked = True Then
                chkUser9.Checked = True
                Call Dial(8, "109", ListStatusLog)

            End If

            If chkUser10.Checked = True Then
                chkUser10.Checked = True
                Call Dial(9, "110", ListStatusLog)

            End If

            If chkUser11.Checked = True Then
                chkUser11.Checked = True
                Call Dial(10, "111", ListStatusLog)

            End If

            If chkUser12.Checked = True Then
                chkUser12.Checked = True
                Call Dial(11, "112", ListStatusLog)

            End If

            If chkUser13.Checked = True Then
                chkUser13.Checked = True
                Call Dial(12, "113", ListStatusLog)

            End If

            If chkUser14.Checked = True Then
                chkUser14.Checked = True
                Call Dial(13, "114", ListStatusLog)

            End If

            If chkUser15.Checked = True Then
                chkUser15.Checked = True
                Call Dial(14, "115", ListStatusLog)

            End If

            If chkUser16.Checked = True Then
                chkUser16.Checked = True
                Call Dial(15, "116", ListStatusLog)

            End If

        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)
        End Try
    End Sub

    Private Sub btnHangUpCall_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnHangUpCall.Click
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
       "Button Face Text  : " & sender.Text.ToString & vbNewLine & "Button Name       : " & sender.Name.ToString & vbNewLine & _
       "Parent Face Text  :" & sender.Parent.Text & vbNewLine & "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)
        Call HangupAll()
    End Sub

    ''' <summary>
    ''' Stops the progress timer first, then visits the boxes in order. Boxes left unticked are
    ''' skipped, so HangUp runs only for lines whose box was ticked.
    ''' </summary>
    Public Function HangupAll()
        Try
            ProgressTimer.Stop()

            If chkUser1.Checked = True Then
                ' The box is unticked before its line is hung up, so any CheckedChanged handler on
                ' it runs first. If HangUp throws, the later boxes stay ticked and their lines
                ' stay up.
                chkUser1.Checked = False
                Call HangUp(0)
            End If
            If chkUser2.Checked = True Then
                chkUser2.Checked = False
                Call HangUp(1)
            End If

            If chkUser3.Checked = True Then
                chkUser3.Checked = False
                Call HangUp(2)
            End If
            If chkUser4.Checked = True Then
                chkUser4.Checked = False
                Call HangUp(3)
            End If

            If chkUser5.Checked = True Then
                chkUser5.Checked = False
                Call HangUp(4)
            End If
            If chkUser6.Checked = True Then
                chkUser6.Checked = False
                Call HangUp(5)
            End If

            If chkUser7.Checked = True Then
                chkUser7.Checked = False
                Call HangUp(6)
            End If
            If chkUser8.Checked = True Then
                chkUser8.Checked = False
                Call HangUp(7)
            End If

            If chkUser9.Checked = True Then
                chkUser9.Checked = False
                Call HangUp(8)
            End If
            If chkUser10.Checked = True Then
                chkUser10.Checked = False
                Call HangUp(9)
            End If

            If chkUser11.Checked = True Then
                chkUser11.Checked = False
                Call HangUp(10)
            End If
            If chkUser12.Checked = True Then
                chkUser12.Checked = False
                Call HangUp(11)
            End If

            If chkUser13.Checked = True Then
                chkUser13.Checked = False
                Call HangUp(12)
            End If
            If chkUser14.Checked = True Then
                chkUser14.Checked = False
                Call HangUp(13)
            End If

            If chkUser15.Checked = True Then
                chkUser15.Checked = False
                Call HangUp(14)
            End If
            If chkUser16.Checked = True Then
                chkUser16.Checked = False
                Call HangUp(15)
            End If
            ' The instructor's box ends the instructor's call when it is unticked.
            If chkInstructor.Checked = True Then
                ' No HangUp call is made for the instructor here. Only the box state is changed.
                chkInstructor.Checked = False
            End If

        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)

        End Try
    End Function

    ''' <summary>
    ''' The Catch keeps an exception from TimerTickTick from escaping the timer event, so the timer
    ''' keeps firing on later ticks.
    ''' </summary>
    Private Sub TimerTick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerTick.Tick
        Try
            Call TimerTickTick()
        Catch objException As System.Exception
            LoggerTech( _
             "Internal Error" & vbNewLine & vbNewLine & _
             "Error Message : " & objException.ToString() & vbNewLine & vbNewLine & _
             "Base Exception: " & objException.GetBaseException.ToString() & vbNewLine & vbNewLine & _
             "Description   : " & objException.Message & vbNewLine & vbNewLine & _
             "Target Method : " & objException.TargetSite.Name & vbNewLine & vbNewLine & _
             "Source Project: " & objException.Source & vbNewLine)

        End Try
    End Sub

End Class
