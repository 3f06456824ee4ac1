Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The SIP helper that drives this form's own control; it is made on first use, after
    ''' InitializeComponent has created the control.
    ''' </summary>
    Private objSIP As clsSIP
    ''' <summary>
    ''' Every member that goes through SIP uses this one cached helper, and nothing in this file
    ''' replaces it once it is set. As a result, the status log and the device lists are all reached
    ''' through the same helper bound to this form's control.
    ''' </summary>
    Private ReadOnly Property SIP() As clsSIP
        Get
            If objSIP Is Nothing Then
                objSIP = New clsSIP()
                objSIP.VaxSIPUserAgentOCX = VaxSIPUserAgentOCX
            End If
            Return objSIP
        End Get
    End Property

#Region "Engine members called by the other forms"

    ''' <summary>
    ''' This passes the line count from TotalLines as text, while the Online button passes the text
    ''' of the total-lines box. The helper's success flag is returned unchanged.
    ''' </summary>
    Public Function InitVaxVoIPObject(ByVal MyIP As String, ByVal FromURI As String, ByVal EditOutBoundProxy As String, ByVal EditSIPProxy As String, ByVal EditLoginId As String, ByVal EditLoginPwd As String, ByVal CheckEnableSoundDevice As Boolean) As Boolean
        Return SIP.InitVaxVoIPObject(MyIP, FromURI, EditOutBoundProxy, EditSIPProxy, EditLoginId, EditLoginPwd, CheckEnableSoundDevice, TotalLines.ToString())
    End Function

    ''' <summary>
    ''' The Online button calls the helper's OpenLines only after its InitVaxVoIPObject has
    ''' succeeded, and with the same IP.
    ''' </summary>
    Public Function OpenLines(ByVal MyIP As String, ByVal TotalNoOfLine As Short) As Boolean
        Return SIP.OpenLines(MyIP, TotalNoOfLine)
    End Function

    Public Sub ErrorMessages()
        SIP.ErrorMessages()
    End Sub

    ''' <summary>
    ''' The ListStatusLog argument is not used here. The entry always goes to Common.ListStatusLog,
    ''' which after MainForm_Load is this form's own log.
    ''' </summary>
    Public Sub AddToStatusLog(ByVal StatusLog As String, ByRef ListStatusLog As ListBox)
        SIP.AddToStatusLog(StatusLog, Common.ListStatusLog)
    End Sub

    Public Sub UpdateAudioIn(ByRef ListAudioIn As ListBox)
        SIP.UpdateAudioIn(ListAudioIn)
    End Sub

    Public Sub UpdateAudioOut(ByRef ListAudioOut As ListBox)
        SIP.UpdateAudioOut(ListAudioOut)
    End Sub

    ''' <summary>
    ''' Dials PhoneNo on the zero-based line; the outcome is written to the status log the user
    ''' sees (Common.ListStatusLog), as a roleplay's Dial does.
    ''' </summary>
    Public Function Dial(ByVal slineNo As Integer, ByVal PhoneNo As String, ByRef ListStatusLog As ListBox) As Boolean
        ' If Connect throws, OK is never assigned and the caller gets False. If the log call
        ' throws after a successful Connect, True is still returned.
        Dim OK As Boolean
        Try
            ' The number becomes a SIP URI on localhost; for example, PhoneNo 200 gives
            ' sip:200@localhost. The call uses the devices held in AudioInDevice and
            ' AudioOutDevice.
            OK = VaxSIPUserAgentOCX.Connect(slineNo, "sip:" + PhoneNo + "@localhost", AudioInDevice, AudioOutDevice)
            If OK = False Then
                ' Str puts a leading space before a non-negative number, so line index 0 with
                ' number 200 logs as "Line- 1: Error! Cannot Call 200."
                SIP.AddToStatusLog("Line-" & Str(slineNo + 1) & ": Error! Cannot Call " & PhoneNo & ".", Common.ListStatusLog)
            Else
                SIP.AddToStatusLog("Line-" & Str(slineNo + 1) & ": Dialing " & PhoneNo & ".", Common.ListStatusLog)
            End If
        Catch ex As Exception
            ' Exceptions go only to the technical log, so the user's status log shows nothing for
            ' them and the method returns whatever OK holds.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
        Return OK
    End Function

    Public Function HangUp(ByVal lineNo As Integer) As Boolean
        Dim ret As Boolean
        Try
            ' Disconnect takes the same zero-based index that Dial used, which is ComboDial's
            ' selected index when called from the buttons.
            ret = VaxSIPUserAgentOCX.Disconnect(lineNo)
            If ret = False Then
                ' Unlike Dial, a failed hang-up also calls ErrorMessages before writing its
                ' line-specific message.
                ErrorMessages()
                SIP.AddToStatusLog("Line-" & Str(lineNo + 1) & ": Error! Cannot Hang Up.", Common.ListStatusLog)
            Else
                SIP.AddToStatusLog("Line-" & Str(lineNo + 1) & ": Call Ended.", Common.ListStatusLog)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Starts (True) or stops (False) recording the line's audio into its buffer.
    ''' </summary>
    Public Function StartRecord(ByVal lineNo As Integer, ByVal start As Boolean) As Boolean
        Dim ret As Boolean
        ' Either way, a False result from the control is reported through ErrorMessages and then
        ' passed back to the caller.
        If start Then
            ret = VaxSIPUserAgentOCX.StartRecording(lineNo)
        Else
            ret = VaxSIPUserAgentOCX.StopRecording(lineNo)
        End If
        If ret = False Then ErrorMessages()
        Return ret
    End Function

    Public Function Reset(ByVal lineNo As Integer) As Boolean
        ' This returns the control's result, and a False result is also reported through
        ' ErrorMessages.
        Dim ret As Boolean = VaxSIPUserAgentOCX.ResetRecording(lineNo)
        If ret = False Then ErrorMessages()
        Return ret
    End Function

    ''' <summary>
    ''' Saves the line's recording as ProjectFolder\name.wav, where the playback window looks for
    ''' it. An empty name saves nothing and returns False.
    ''' </summary>
    Public Function SaveRecording(ByVal lineNo As Integer, ByVal FileName As String) As Boolean
        ' Whitespace-only names count as empty, so a name of two spaces returns False without
        ' touching the control or ErrorMessages.
        If FileName Is Nothing OrElse FileName.Trim() = "" Then Return False
        ' For FileName " rec1 " the path is ProjectFolder\rec1.wav. The name is trimmed but
        ' otherwise used as given, so any extension the caller includes stays in front of .wav.
        Dim ret As Boolean = VaxSIPUserAgentOCX.SaveRecordingToWaveFile(lineNo, ProjectFolder & "\" & FileName.Trim() & ".wav")
        If ret = False Then ErrorMessages()
        Return ret
    End Function

    Public Function SetFileForLine(ByVal lineNo As Integer, ByVal FileName As String) As Boolean
        ' FileName goes to the control exactly as given, with no folder or extension added, unlike
        ' the path built by SaveRecording.
        Dim ret As Boolean = VaxSIPUserAgentOCX.PlayWaveOpen(lineNo, FileName)
        If ret = False Then ErrorMessages()
        Return ret
    End Function

    Public Function PlayWave(ByVal lineNo As Integer, ByVal Listen As Boolean) As Boolean
        ' The play buttons call SetFileForLine and this method separately, each on the line chosen
        ' in ComboPlayWave. Listen comes from CheckPlayListen.
        Dim ret As Boolean = VaxSIPUserAgentOCX.PlayWaveStart(lineNo, Listen)
        If ret = False Then ErrorMessages()
        Return ret
    End Function

    ''' <summary>
    ''' Moves a line's playing file to the position (in milliseconds) it was paused at.
    ''' </summary>
    Public Function PlayfromPause(ByVal lineNo As Integer, ByVal Position As Integer) As Boolean
        ' Neither this method nor StopPlayFileForLine calls ErrorMessages; a False result is only
        ' returned.
        Return VaxSIPUserAgentOCX.PlayWaveSkipTo(lineNo, Position)
    End Function

    Public Function StopPlayFileForLine(ByVal lineNo As Integer) As Boolean
        Return VaxSIPUserAgentOCX.PlayWaveStop(lineNo)
    End Function

    ''' <summary>
    ''' Rewind and forward move the play position five seconds, stopping at the ends of the file.
    ''' </summary>
    Public Function PlayRewind(ByVal lineNo As Integer) As Boolean
        ' The skip target is the position minus 5000, clamped at 0. At position 3000 the skip goes
        ' to 0, and at 12000 it goes to 7000.
        Return VaxSIPUserAgentOCX.PlayWaveSkipTo(lineNo, Math.Max(0, VaxSIPUserAgentOCX.PlayWavePosition(lineNo) - 5000))
    End Function

    Public Function PlayForward(ByVal lineNo As Integer) As Boolean
        ' The skip target is clamped to PlayWaveLength. With length 60000 and position 58000, the
        ' skip goes to 60000, not 63000.
        Return VaxSIPUserAgentOCX.PlayWaveSkipTo(lineNo, Math.Min(VaxSIPUserAgentOCX.PlayWaveLength(lineNo), VaxSIPUserAgentOCX.PlayWavePosition(lineNo) + 5000))
    End Function

    Public Function GetSpkProgress() As Integer
        ' ProgressTimer_Tick assigns this level, and the microphone level below, straight to a
        ' ProgressBar. The level must fall within that bar's Minimum to Maximum, or the assignment
        ' throws.
        Return VaxSIPUserAgentOCX.GetSpkSoundLevel()
    End Function

    Public Function GetMicProgress() As Integer
        Return VaxSIPUserAgentOCX.GetMicSoundLevel()
    End Function

    ''' <summary>
    ''' The sliders the user sees are Common's; their range is scaled to the control's 0 to 255.
    ''' </summary>
    Public Sub SetSpkVolume()
        ' The slider value is scaled, then divided with integer division. Value 50 with Maximum
        ' 100 gives 12750 \ 100 = 127. Math.Max(1, ...) stops a Maximum of 0 from dividing by
        ' zero.
        VaxSIPUserAgentOCX.SetSpkVolume(Common.SliderSpkVol.Value * 255 \ Math.Max(1, Common.SliderSpkVol.Maximum))
    End Sub

    Public Sub SetMicVolume()
        ' This uses the same scaling as the speaker, applied to Common's microphone slider.
        VaxSIPUserAgentOCX.SetMicVolume(Common.SliderMicVol.Value * 255 \ Math.Max(1, Common.SliderMicVol.Maximum))
    End Sub

    Public Sub MuteSPK(ByVal Mute As Boolean)
        VaxSIPUserAgentOCX.MuteSpk(Mute)
    End Sub

    Public Sub MuteMic(ByVal Mute As Boolean)
        VaxSIPUserAgentOCX.MuteMic(Mute)
    End Sub

    Public Sub SetCheckEchoCancel()
        ' This setter and the three below each push the current value of one flag
        ' (SetEchoNoiseCancellation, SetAGC, SetMicBoost, SetDoNotDisturb) to the control. The
        ' flag must already hold the wanted value before the call.
        VaxSIPUserAgentOCX.SetEchoNoiseCancellation(SetEchoNoiseCancellation)
    End Sub

    Public Sub setCheckAGC()
        VaxSIPUserAgentOCX.SetAGC(SetAGC)
    End Sub

    Public Sub setCheckMicBoost()
        VaxSIPUserAgentOCX.SetMicBoost(SetMicBoost)
    End Sub

    Public Sub setCheckDisturb()
        VaxSIPUserAgentOCX.SetDonotDisturb(SetDoNotDisturb)
    End Sub

    ''' <summary>
    ''' Codec numbers are those GetCodecName shows: 0 GSM 6.10, 1 iLBC, 2 G711 A-law, 3 G711 U-law.
    ''' </summary>
    Public Sub setCheckGSM610()
        ' This passes codec number 0 with the SetGSM610 flag. The next three setters differ only
        ' in the number and the flag they pass.
        VaxSIPUserAgentOCX.SelectVoiceCodec(0, SetGSM610)
    End Sub

    Public Sub setCheckiLBC()
        VaxSIPUserAgentOCX.SelectVoiceCodec(1, SetiLBC)
    End Sub

    Public Sub setCheckG711A()
        VaxSIPUserAgentOCX.SelectVoiceCodec(2, SetG711ALaw)
    End Sub

    Public Sub setCheckG711U()
        VaxSIPUserAgentOCX.SelectVoiceCodec(3, SetG711ULaw)
    End Sub

    ''' <summary>
    ''' Brings the call log the user sees (Common.ListViewLineStatus) up to date: one row a line with
    ''' its state and codecs.
    ''' </summary>
    Public Sub TimerTickTick()
        ' The array is indexed by codec number, so its order must match the numbers 0 to 3 used by
        ' the setCheck codec methods.
        Dim CodecNames() As String = {"gsm6.10", "iLBC", "gsm711a", "gsm711u"}
        Dim LineStatus As String
        Try
            ' Rows are created only when the list is empty, one for each line up to TotalLines.
            ' Str numbers them, so the first cell reads " 1" with a leading space.
            If Common.ListViewLineStatus.Items.Count = 0 Then
                For LineNo As Integer = 0 To TotalLines - 1
                    Common.ListViewLineStatus.Items.Add(New ListViewItem(New String() {Str(LineNo + 1), "free", "", ""}))
                Next
            End If
            ' The loop is bounded by both counts, so it never indexes past either TotalLines or
            ' the rows present, whichever is smaller.
            For LineNo As Integer = 0 To Math.Min(TotalLines, Common.ListViewLineStatus.Items.Count) - 1
                ' The checks run in priority order. A closed line shows "close" and an open idle
                ' line shows "free". Only a busy line is split further, and one that is playing a
                ' file shows "playing" even if it is also on hold.
                If Not VaxSIPUserAgentOCX.IsLineOpen(LineNo) Then
                    LineStatus = "close"
                ElseIf Not VaxSIPUserAgentOCX.IsLineBusy(LineNo) Then
                    LineStatus = "free"
                ElseIf VaxSIPUserAgentOCX.IsWaveFilePlaying(LineNo) Then
                    LineStatus = "playing"
                ElseIf VaxSIPUserAgentOCX.IsLineHold(LineNo) Then
                    LineStatus = "hold"
                Else
                    LineStatus = "busy"
                End If
                With Common.ListViewLineStatus.Items(LineNo)
                    ' The status cell is written only when its text changes. Both codec cells are
                    ' rewritten on every tick.
                    If .SubItems(1).Text <> LineStatus Then .SubItems(1).Text = LineStatus
                    Dim Codec As Integer = VaxSIPUserAgentOCX.GetOutboundCodec(LineNo)
                    ' A codec outside 0 to 3, such as -1, leaves the cell empty; codec 2 shows
                    ' gsm711a.
                    .SubItems(2).Text = If(Codec >= 0 And Codec <= 3, CodecNames(Math.Max(0, Codec)), "")
                    Codec = VaxSIPUserAgentOCX.GetInboundCodec(LineNo)
                    .SubItems(3).Text = If(Codec >= 0 And Codec <= 3, CodecNames(Math.Max(0, Codec)), "")
                End With
            Next
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

#End Region

#Region "The form's own controls"

    ''' <summary>
    ''' Shown on its own, this form's logs and sliders are the ones the user sees, as a session
    ''' window's are when it loads.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' This points Common's shared controls at this form's own controls. Every engine method
        ' that writes to Common.ListStatusLog, ListViewLineStatus or the sliders then writes to
        ' this form.
        Common.ListStatusLog = ListStatusLog
        Common.ListViewLineStatus = ListViewLineStatus
        Common.SliderSpkVol = SliderSpkVol
        Common.SliderMicVol = SliderMicVol
        ' The columns are added only when none exist, so loading again does not duplicate them.
        ' The four columns match the four cells that TimerTickTick fills for each row.
        If ListViewLineStatus.Columns.Count = 0 Then
            ListViewLineStatus.Columns.Add("#", 25)
            ListViewLineStatus.Columns.Add("Status", 55)
            ListViewLineStatus.Columns.Add("Outbound", 70)
            ListViewLineStatus.Columns.Add("Inbound", 65)
        End If
        EditTotalLines.Text = TotalLines.ToString()
        Frame1.Visible = True
        ' The device lists are filled from the helper at load time, before the user goes online.
        UpdateAudioIn(ListAudioIn)
        UpdateAudioOut(ListAudioOut)
    End Sub

    Private Sub BtnOnline_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnOnline.Click
        Try
            ' The button toggles. When going offline, both timers stop before UnInitialize so no
            ' tick queries the control after shutdown. The rows are also cleared, so TimerTickTick
            ' rebuilds them the next time the user goes online.
            If bitLoggedIn Then
                TimerTick.Stop()
                ProgressTimer.Stop()
                VaxSIPUserAgentOCX.UnInitialize()
                bitLoggedIn = False
                LoggedOnToSIP = False
                BtnOnline.Text = "Online"
                EditTotalLines.Enabled = True
                Frame2.Visible = False
                ListViewLineStatus.Items.Clear()
                Exit Sub
            End If
            Dim MyIP As String = VaxSIPUserAgentOCX.GetMyIP
            ' With an empty display name and login id 100, the text is 100 <sip:100@X>, where X is
            ' the SIP proxy box's text. A display name replaces only the part before the angle
            ' bracket.
            Dim FromURI As String = If(EditDisplayName.Text = "", EditLoginId.Text, EditDisplayName.Text) + " <sip:" + EditLoginId.Text + "@" + EditSIPProxy.Text + ">"
            VaxSIPUserAgentOCX.SetLicenceKey(lineSDKKey)
            ' Each failing step exits with bitLoggedIn still False. The button then still reads
            ' Online, the timers stay stopped and the later steps do not run.
            If Not SIP.InitVaxVoIPObject(MyIP, FromURI, EditOutBoundProxy.Text, EditSIPProxy.Text, EditLoginId.Text, EditLoginPwd.Text, CheckEnableSoundDevice.Checked, EditTotalLines.Text) Then Exit Sub
            ' Int throws on non-numeric text in the total-lines box, and the Catch below logs it.
            If Not SIP.OpenLines(MyIP, Int(EditTotalLines.Text)) Then Exit Sub
            If CheckRegisterToProxy.Checked Then
                If Not VaxSIPUserAgentOCX.RegisterToProxy(3600) Then
                    ErrorMessages()
                    Exit Sub
                End If
                AddToStatusLog("Registering to SIP Proxy.", Common.ListStatusLog)
            End If
            VaxSIPUserAgentOCX.EnableKeepAlive(10)
            For Each Combo As ComboBox In New ComboBox() {ComboDial, ComboPlayWave, ComboRecord, ComboIncomingCall}
                Combo.Items.Clear()
                For LineNo As Integer = 1 To Int(EditTotalLines.Text)
                    Combo.Items.Add("Line " & LineNo.ToString())
                Next
                Combo.SelectedIndex = 0
            Next
            ' Both flags are set only after every step above has succeeded.
            bitLoggedIn = True
            LoggedOnToSIP = True
            BtnOnline.Text = "Offline"
            EditTotalLines.Enabled = False
            Frame2.Visible = True
            TimerTick.Start()
            ProgressTimer.Start()
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub TimerTick_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerTick.Tick
        TimerTickTick()
    End Sub

    Private Sub ProgressTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressTimer.Tick
        SpkProgBar.Value = GetSpkProgress()
        MicProgBar.Value = GetMicProgress()
    End Sub

    Private Sub BtnDial_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDial.Click
        ' ComboDial's selected index is used as the line both for dialing here and for hanging up
        ' below.
        Dial(ComboDial.SelectedIndex, EditPhoneNo.Text, Common.ListStatusLog)
    End Sub

    Private Sub BtnHangUp_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnHangUp.Click
        HangUp(ComboDial.SelectedIndex)
    End Sub

    ''' <summary>
    ''' The dial pad keys type their digit, * or # into the number to dial.
    ''' </summary>
    Private Sub BtnDialPad_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDialPad0.Click, BtnDialPad1.Click, BtnDialPad2.Click, _
            BtnDialPad3.Click, BtnDialPad4.Click, BtnDialPad5.Click, BtnDialPad6.Click, BtnDialPad7.Click, BtnDialPad8.Click, BtnDialPad9.Click, _
            BtnDialPadStar.Click, BtnDialPadNo.Click
        ' sender is read late-bound, and the clicked key's Text is appended to the number. The key
        ' captions are therefore exactly what gets dialed.
        EditPhoneNo.Text &= sender.Text
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnIncomingCall(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent) Handles VaxSIPUserAgentOCX.OnIncomingCall
        ' ListIncomingCallIds and ListIncomingCall are kept parallel, with a call id and its
        ' caller text at the same index. FindString matches the start of an item and ignores case,
        ' so an id that begins an id already listed counts as present and is not added.
        If ListIncomingCallIds.FindString(e.callId) = -1 Then
            ListIncomingCallIds.Items.Add(e.callId)
            ' The caller text shows the display name, or the user name when the display name is
            ' empty.
            ListIncomingCall.Items.Add("CLI: " & If(e.displayName = "", e.userName, e.displayName))
        End If
        ' The first waiting call is selected automatically, so Accept and Reject have a target
        ' without a click.
        If ListIncomingCall.SelectedIndex = -1 And ListIncomingCall.Items.Count > 0 Then
            ListIncomingCall.SelectedIndex = 0
        End If
    End Sub

    Private Sub BtnAccept_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAccept.Click
        Dim index As Integer = ListIncomingCall.SelectedIndex
        If index = -1 Then Exit Sub
        ' The call is answered on the line chosen in ComboIncomingCall, using the id at the same
        ' index as the selected caller text.
        If VaxSIPUserAgentOCX.AcceptCall(ComboIncomingCall.SelectedIndex, ListIncomingCallIds.Items(index), AudioInDevice, AudioOutDevice) Then
            AddToStatusLog("Line-" & Str(ComboIncomingCall.SelectedIndex + 1) & ": Call accepted.", Common.ListStatusLog)
            ' Both lists lose the same index, which keeps them aligned. On failure both entries
            ' stay.
            ListIncomingCallIds.Items.RemoveAt(index)
            ListIncomingCall.Items.RemoveAt(index)
        Else
            ErrorMessages()
        End If
    End Sub

    Private Sub BtnReject_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnReject.Click
        Dim index As Integer = ListIncomingCall.SelectedIndex
        If index = -1 Then Exit Sub
        If VaxSIPUserAgentOCX.RejectCall(ListIncomingCallIds.Items(index)) Then
            ' The log line reuses the caller text; for example, "CLI: 100" logs as "CLI: 100: Call
            ' rejected."
            AddToStatusLog(ListIncomingCall.Items(index) & ": Call rejected.", Common.ListStatusLog)
            ListIncomingCallIds.Items.RemoveAt(index)
            ListIncomingCall.Items.RemoveAt(index)
        Else
            ErrorMessages()
        End If
    End Sub

    Private Sub BtnClearLog_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnClearLog.Click
        Common.ListStatusLog.Items.Clear()
    End Sub

    Private Sub BtnSetPlayFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSetPlayFile.Click
        SetFileForLine(ComboPlayWave.SelectedIndex, EditPlayFileName.Text)
    End Sub

    Private Sub BtnStartPlay_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStartPlay.Click
        PlayWave(ComboPlayWave.SelectedIndex, CheckPlayListen.Checked)
    End Sub

    Private Sub BtnPlayPause_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayPause.Click
        ' Pause has no engine wrapper, so its False result is reported here through ErrorMessages.
        ' Stop, rewind and forward report nothing.
        If Not VaxSIPUserAgentOCX.PlayWavePause(ComboPlayWave.SelectedIndex) Then ErrorMessages()
    End Sub

    Private Sub BtnPlayStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayStop.Click
        StopPlayFileForLine(ComboPlayWave.SelectedIndex)
    End Sub

    Private Sub BtnPlayRewind_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayRewind.Click
        PlayRewind(ComboPlayWave.SelectedIndex)
    End Sub

    Private Sub BtnPlayForward_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayForward.Click
        PlayForward(ComboPlayWave.SelectedIndex)
    End Sub

    Private Sub CheckkStartRecording_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckkStartRecording.CheckedChanged
        ' This fires on every change of Checked, including changes made in code, and passes the
        ' new state straight to StartRecord.
        StartRecord(ComboRecord.SelectedIndex, CheckkStartRecording.Checked)
    End Sub

    Private Sub BtnResetRecordingBuffer_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnResetRecordingBuffer.Click
        Reset(ComboRecord.SelectedIndex)
    End Sub

    Private Sub BtnSaveToWaveFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSaveToWaveFile.Click
        ' Only a successful save is logged, and the log uses the untrimmed text from the box. Text
        ' "  rec1" logs as "  rec1.wav", while the file written is rec1.wav.
        If SaveRecording(ComboRecord.SelectedIndex, EditSaveFileName.Text) Then
            AddToStatusLog("Line-" & Str(ComboRecord.SelectedIndex + 1) & ": Saved " & EditSaveFileName.Text & ".wav", Common.ListStatusLog)
        End If
    End Sub

    Private Sub CheckMuteMic_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckMuteMic.CheckedChanged
        MuteMic(CheckMuteMic.Checked)
    End Sub

    Private Sub CheckSpkMute_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckSpkMute.CheckedChanged
        MuteSPK(CheckSpkMute.Checked)
    End Sub

#End Region

End Class
