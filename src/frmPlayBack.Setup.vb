' Partial form class for a playback screen, split over files. On load it enables the line check
' boxes and logs on to SIP through the user agent control held by MainForm. It then opens the
' audio setup, status log and call log forms as MDI children. Last, it works out the waveform
' drawing geometry from the panel sizes, clears the sample lists and starts the timers. Choosing a
' line in cmbLine refills cmbRecordingsList from RecordingsListForPlayback, and the start button
' logs the click and calls SetPlayLines.
Imports VAXSIPUSERAGENTOCXLib
Imports System.Runtime.InteropServices
Imports ColorProgressBar
Imports ColorProgressBar.ColorProgressBar
Imports ColorProgressBar.ColorProgressBar.ProgressBarColor

Partial Public Class frmPlayBack
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can attach to them; at load, hsbTimeScroll's Value is
    ''' the starting miOffset.
    ''' </summary>
    Private WithEvents hsbTimeScroll As System.Windows.Forms.HScrollBar
    Public WithEvents lVoiceMode As System.Windows.Forms.Label
    Private WithEvents btnViewSpectrum As System.Windows.Forms.Button

    Private Sub frmPlayBack_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            cmbLine.SelectedIndex = 0

            EnableLines()

            ' The Boolean result is ignored; the steps below go by the LoggedOnToSIP flag instead.
            LoginToSIP()

            ' The audio device setup form is opened, borderless, only when logged on and no device
            ' has been chosen yet.
            If LoggedOnToSIP And AudioDeviceSelected = False Then
                If AudioDeviceSelected = False Then
                    AudioDeviceSetup.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                End If
                LaunchMDIChild(AudioDeviceSetup, VoiceTalkMDI, False)
            End If

            If LoggedOnToSIP Then
                ' The two log forms are created as MDI children and then hidden right away, so
                ' they exist for later use without being shown.
                LaunchMDIChild(StatusLog, VoiceTalkMDI, False)
                LaunchMDIChild(CallLog, VoiceTalkMDI, False)

                StatusLog.Visible = False
                CallLog.Visible = False
            End If

        Catch ex As Exception
            ' Only errors from the logon block land here; the drawing setup after End Try still
            ' runs even if logon fails.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException().ToString() & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)
        End Try

        g = Me.CreateGraphics ' this is the overall form graphics.
        sfdWav.InitialDirectory = ProjectFolder

        mstrSessionVoiceFileName = ""
        miXStep = 1
        miHMargin = 20
        miVMargin = 20
        miSampleScale = 1 'start in the 1 to 1 zoom setting. a postive scale (ie 2 or 3, etc) magnifies on the time, a negative scale (ie -2 or -3, etc) magnifies on the amplitude.
        miOffset = hsbTimeScroll.Value
        ' Drawing width is the panel width less both margins, so a Panel3 600 wide gives a miXMax
        ' of 560.
        miXMax = Panel3.Width - (miHMargin * 2)
        ' Height is the gap between Panel1's bottom and Panel3's top, less two margins. For
        ' example, Panel3.Top 300, Panel1.Top 0 and Panel1.Height 60 give 300-0-60-40 = 200.
        miYMax = Panel3.Top - Panel1.Top - Panel1.Height - (miVMargin * 2)
        miXOrigin = miHMargin
        ' The zero line is centred in the drawing band. With the numbers above it sits at
        ' 300-100-20 = 180.
        miYOrigin = (Panel3.Top - (miYMax / 2) - miVMargin)
        miMinSampleValue = 0 'ignore negative values for now
        ' Only the upper half of the band is used for amplitude, so miYMax 200 allows sample
        ' values up to 100.
        miMaxSampleValue = miYMax / 2
        miOneThirdSampleValue = (miMaxSampleValue - miMinSampleValue) / 3
        miTwoThirdSampleValue = ((miMaxSampleValue - miMinSampleValue) * 2) / 3
        miHighAmplitudeVoicePercentage = 90
        ' The high level is the given percent of the range, so a range of 100 at 90 percent gives
        ' 90.
        miHighAmplitudeVoiceLevel = (miHighAmplitudeVoicePercentage * (miMaxSampleValue - miMinSampleValue)) / 100
        mbDisplayEnvelope = True
        mbDrawInput = False ' set flag to indicate not to draw in the envelope when the audio level high bar value changes ...
        miFileBytePointer = 0
        'dimension the array lists:
        maSamples.Clear()
        ' All sample, label and timestamp lists are emptied so no data from an earlier session is
        ' drawn.
        maAllSamples.Clear()
        maLabels.Clear()
        maTimeStamps.Clear()

        ' The status and play-scroll timers start only after the drawing values are set.
        tStatusNotification.Enabled = True
        tPlayScroll.Enabled = True

        dBytesAveraged = 100 ' some arbitrary value to set the scroll bar at 1/100th of the average percentage value
        iLargeScrollDivisions = 50

    End Sub
    ''' <summary>
    ''' Returns False on every early exit, on the log-off path and after an exception, because a
    ''' Boolean function result starts as False.
    ''' </summary>
    Private Function LoginToSIP() As Boolean

        Dim SIPAddress As String
        Dim LocalIPAddress As String
        Try

            ' The button caption stands in for connection state: "Offline" means lines are open
            ' now, so a click logs off instead.
            If BtnOnline.Text = "Offline" Then
                'do we need to log off 
                MainForm.VaxSIPUserAgentOCX.UnInitialize()
                BtnOnline.Text = "Online"
                EditTotalLines.Enabled = True

                ListViewLineStatus1.Items.Clear()
                Exit Function
            End If

            If EditLoginId.Text = "" Then
                MsgBox("Please enter the SIP proxy Login Id.")
                Exit Function
            End If

            If EditSIPProxy.Text = "" Then
                MsgBox("Please enter the SIP proxy address or URI.")
                Exit Function
            End If

            ' The licence key is set before the control is initialised.
            MainForm.VaxSIPUserAgentOCX.SetLicenceKey(lineSDKKey.Trim)

            If EditDisplayName.Text = "" Then
                ' With login 1001 and no display name, this gives "1001 <sip:1001@localhost>".
                SIPAddress = EditLoginId.Text & " <sip:" & EditLoginId.Text & "@localhost>"
            Else
                SIPAddress = EditDisplayName.Text & " <sip:" & EditLoginId.Text & "@localhost>"
            End If

            'Get MY PUBLIC I.P ADDRESS
            LocalIPAddress = MainForm.VaxSIPUserAgentOCX.GetMyIP

            'Initliaze user agent control
            LoginToSIP = MainForm.InitVaxVoIPObject(LocalIPAddress, SIPAddress, EditOutBoundProxy.Text, _
                        EditSIPProxy.Text, _
                        EditLoginId.Text, EditLoginPwd.Text, _
                        True)
            ' Each step stores its result in the return value and stops at the first failure,
            ' leaving the button at "Online".
            If LoginToSIP = False Then Exit Function

            ' Int truncates TotalLines, so a fractional count opens the whole number of lines
            ' below it.
            LoginToSIP = MainForm.OpenLines(LocalIPAddress, Int(TotalLines))
            If LoginToSIP = False Then Exit Function

            If CheckRegisterToProxy.Checked = True Then
                LoginToSIP = MainForm.VaxSIPUserAgentOCX.RegisterToProxy(3600)
                ' A failed registration calls MainForm.ErrorMessages and ends logon before
                ' keep-alive is enabled.
                If LoginToSIP = False Then
                    MainForm.ErrorMessages()
                    Exit Function
                Else
                    MainForm.AddToStatusLog("Registering to SIP Proxy.", ListStatusLog)
                End If
            End If

            MainForm.VaxSIPUserAgentOCX.EnableKeepAlive(10) 'send keep alive every 10 seconds

            ' Reached only when every step succeeded. The line count is locked while lines are
            ' open.
            BtnOnline.Text = "Offline"
            EditTotalLines.Enabled = False
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException().ToString() & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Function
    ''' <summary>
    ''' Enables chkL1 through chkL(TotalLines-1); for example, TotalLines 4 enables chkL1 to chkL3.
    ''' Counts above 17 stop at chkL16, and a count of 1 or less enables none. No box is disabled
    ''' here, so boxes enabled earlier stay on.
    ''' </summary>
    Private Sub EnableLines()

        Dim iLineCounter As Integer

        For iLineCounter = 1 To (TotalLines - 1)
            Select Case iLineCounter
                Case 1
                    chkL1.Enabled = True
                Case 2
                    chkL2.Enabled = True
                Case 3
                    chkL3.Enabled = True
                Case 4
                    chkL4.Enabled = True
                Case 5
                    chkL5.Enabled = True
                Case 6
                    chkL6.Enabled = True
                Case 7
                    chkL7.Enabled = True
                Case 8
                    chkL8.Enabled = True
                Case 9
                    chkL9.Enabled = True
                Case 10
                    chkL10.Enabled = True
                Case 11
                    chkL11.Enabled = True
                Case 12
                    chkL12.Enabled = True
                Case 13
                    chkL13.Enabled = True
                Case 14
                    chkL14.Enabled = True
                Case 15
                    chkL15.Enabled = True
                Case 16
                    chkL16.Enabled = True
            End Select
        Next

    End Sub
    ''' <summary>
    ''' Copies the RecordingIndex and RecordingFileName of each row matching LineNo into a new
    ''' table, then binds it to the combo. The file name is shown and the index is the value.
    ''' </summary>
    Private Sub LoadRecordingsList(ByVal LineNo As Integer)

        Dim dRow As DataRow
        Dim dTable As DataTable
        Dim CurRow As DataRow

        Try

            dTable = New DataTable
            dTable.Columns.Add("RecordingIndex", GetType(System.Int32))
            dTable.Columns.Add("RecordingFileName", GetType(System.String))

            For Each CurRow In RecordingsListForPlayback.Rows
                If CurRow("LineNo") = LineNo Then
                    dRow = dTable.NewRow
                    dRow("RecordingIndex") = CurRow("RecordingIndex")
                    dRow("RecordingFileName") = CurRow("RecordingFileName")
                    dTable.Rows.Add(dRow)
                End If
            Next

            ' With no match the data source is cleared, leaving the combo empty rather than
            ' showing the previous line's recordings.
            If dTable.Rows.Count > 0 Then
                cmbRecordingsList.DataSource = dTable
                cmbRecordingsList.DisplayMember = "RecordingFileName"
                cmbRecordingsList.ValueMember = "RecordingIndex"
                ' Selecting the first entry raises cmbRecordingsList_SelectedIndexChanged.
                cmbRecordingsList.SelectedIndex = 0
            Else
                cmbRecordingsList.DataSource = Nothing
            End If

        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException().ToString() & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub
    Private Sub cmbLine_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbLine.SelectedIndexChanged
        Try
            ' The combo position is used as the line number, so the first entry filters on LineNo
            ' 0.
            LoadRecordingsList(cmbLine.SelectedIndex)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException().ToString() & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub cmbRecordingsList_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbRecordingsList.SelectedIndexChanged

        Try
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                "Base Exception: " & ex.GetBaseException().ToString() & vbCrLf & vbCrLf & _
                "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub
    ''' <summary>
    ''' sender is typed Object, so Text, Name and the parent's members are resolved late, at run
    ''' time.
    ''' </summary>
    Private Sub BtnStartPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStartPlay.Click
        LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                   "Button Face Text  : " & sender.Text.ToString() & vbCrLf & _
                   "Button Name       : " & sender.Name.ToString() & vbCrLf & _
                   "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                   "Parent Name       : " & sender.Parent.Name.ToString() & vbCrLf)

        SetPlayLines()
    End Sub
End Class
