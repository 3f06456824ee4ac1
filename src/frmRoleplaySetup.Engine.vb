' Drives the form's VaxSIP user-agent control for roleplay calls. It sets the agent up through a
' lazily created SIP helper, dials, accepts and hangs up numbered lines, and fills the
' audio-device pickers. Direct calls and control events alike report through AddToStatusLog, which
' appends a "Line- n: ..." message to a list box and also writes it to LoggerTech. Incoming calls
' fill two list boxes in step, one of call ids and one of caller labels, and Acceptcalls reads the
' id at the label list's selected index. TimerTickTick polls the control for each of TotalLines
' lines to refresh a status grid. Most methods catch and log their own exceptions rather than
' rethrowing them.
Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each roleplay signs in its own control as its own user; the SIP helper drives that control.
    ''' </summary>
    Private objSIP As clsSIP
    ''' <summary>
    ''' Creates the helper on first use and hands it this form's control, so calls made through SIP
    ''' reach the same control whose events the handlers below receive.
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

    Private Function InitVaxVoIPObject(ByVal MyIP As String, ByVal FromURI As String, ByVal EditOutBoundProxy As String, ByVal EditSIPProxy As String, ByVal EditLoginId As String, ByVal EditLoginPwd As String, ByVal CheckEnableSoundDevice As Boolean) As Boolean
        ' Forwards every setting to the helper, adding the form's TotalLines as text for the final
        ' argument, and returns whatever Boolean the helper reports.
        Return SIP.InitVaxVoIPObject(MyIP, FromURI, EditOutBoundProxy, EditSIPProxy, EditLoginId, EditLoginPwd, CheckEnableSoundDevice, TotalLines.ToString())
    End Function

    Private Function OpenLines(ByVal MyIP As String, ByVal TotalNoOfLine As Short) As Boolean
        ' Plain pass-through to the helper's OpenLines with the same address and line count.
        Return SIP.OpenLines(MyIP, TotalNoOfLine)
    End Function

    ''' <summary>
    ''' Rebuilds the list so that index 0 is always "Default Device" and the control's input device
    ''' i sits at index i+1. For example, two devices give three entries. With no devices the loop
    ''' body never runs, and only the default entry remains. Any failure is logged and not rethrown,
    ''' so the list may be left partly filled.
    ''' </summary>
    Public Sub UpdateAudioIn(ByRef ListAudioIn As System.Windows.Forms.ListBox)
        Try
            Dim iCount As Integer

            'Clear the list before populating
            ListAudioIn.Items.Clear()

            'Add a default device to the drop-down list control
            ListAudioIn.Items.Add("Default Device")

            'Get the total audio in device
            For iCount = 0 To (VaxSIPUserAgentOCX.GetAudioInDevTotal() - 1)
                ListAudioIn.Items.Add((VaxSIPUserAgentOCX.GetAudioInDevName(iCount)))
            Next

            'Set it to default device
            ListAudioIn.SelectedIndex = 0
        Catch ex As Exception
            ' The logged text joins the full exception, its innermost cause, the message, the
            ' failing method's name and the source. The same block repeats in each handler of this
            ' class.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Same layout as UpdateAudioIn but for output devices: entry 0 is the default, and output
    ''' device i is at index i+1.
    ''' </summary>
    Public Sub UpdateAudioOut(ByRef ListAudioOut As System.Windows.Forms.ListBox)
        Try
            Dim iCount As Integer

            'Clear the list before populating
            ListAudioOut.Items.Clear()

            'Add a default device to the drop-down list control
            ListAudioOut.Items.Add("Default Device")

            'Get the total audio out device
            For iCount = 0 To (VaxSIPUserAgentOCX.GetAudioOutDevTotal() - 1)
                ListAudioOut.Items.Add((VaxSIPUserAgentOCX.GetAudioOutDevName(iCount)))
            Next

            'Set it to default device
            ListAudioOut.SelectedIndex = 0
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Appends the message, then sets TopIndex to the last item so the newest line scrolls into
    ''' view. For example, after a fifth entry TopIndex becomes 4. The same text also goes to
    ''' LoggerTech, tagged with this form's Name.
    ''' </summary>
    Public Sub AddToStatusLog(ByVal StatusLog As String, ByRef ListStatusLog As ListBox)
        Try
            ListStatusLog.Items.Add(StatusLog)
            ListStatusLog.TopIndex = ListStatusLog.Items.Count - 1
            LoggerTech("Sequence Status : <" & StatusLog & ">" & vbCrLf & "Class ID      : " & Me.Name & vbCrLf & "Method ID     : AddToStatusLog")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Same as the overload above, but always writes to Common.ListStatusLog. The call and event
    ''' methods in this class use this overload, so their messages land there even when they were
    ''' handed another list box.
    ''' </summary>
    Public Sub AddToStatusLog(ByVal StatusLog As String)
        Try
            Common.ListStatusLog.Items.Add(StatusLog)
            Common.ListStatusLog.TopIndex = Common.ListStatusLog.Items.Count - 1
            LoggerTech("Sequence Status : <" & StatusLog & ">" & vbCrLf & "Class ID      : " & Me.Name & vbCrLf & "Method ID     : AddToStatusLog")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Builds a SIP address on localhost from the number, so "1001" becomes "sip:1001@localhost".
    ''' It then asks the control to connect that address on the given zero-based line with the
    ''' selected audio devices. It returns the connect flag, which stays False if an exception is
    ''' thrown.
    ''' </summary>
    Public Function Dial(ByVal slineNo As Integer, ByVal PhoneNo As String, ByRef ListStatusLog As ListBox)
        Dim OK As Boolean

        Try
            Dim strAddress As String

            strAddress = "sip:" + PhoneNo + "@localhost"

            OK = VaxSIPUserAgentOCX.Connect(slineNo, strAddress, AudioInDevice, AudioOutDevice)

            If OK = False Then
                AddToStatusLog("Line-" & Str(slineNo + 1) & ": Error! Cannot Call.")
            Else
                AddToStatusLog("Line-" & Str(slineNo + 1) & ": Dialing.")
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
        Return OK
    End Function

    ''' <summary>
    ''' Disconnects the zero-based line and calls ErrorMessages if the control refuses. It logs
    ''' either outcome to the status list and returns the control's flag, which is False if an
    ''' exception occurred.
    ''' </summary>
    Public Function HangUp(ByVal lineNo As Integer)
        Dim ret As Boolean

        Try
            ret = VaxSIPUserAgentOCX.Disconnect(lineNo)

            'Fail to disconnect
            If ret = False Then
                ErrorMessages()
            End If

            'Double Check Our Setup
            If ret = False Then
                AddToStatusLog("Line-" & Str(lineNo + 1) & ": Error! Cannot Hang Up.")
            Else
                AddToStatusLog("Line-" & Str(lineNo + 1) & ": Call Ended.")
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
        Return ret
    End Function

    ''' <summary>
    ''' Disconnect-only variant: it writes no status message and makes no ErrorMessages call. It
    ''' returns the control's result and only logs exceptions.
    ''' </summary>
    Public Function HangUp(ByVal lineNo As Integer, ByVal HangupAllOnDispose As Boolean)
        Dim bret As Boolean
        Try
            bret = VaxSIPUserAgentOCX.Disconnect(lineNo)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
        Return bret
    End Function

    ''' <summary>
    ''' Maps the control's codec numbers 0 to 3 to display names; any other number leaves the shown
    ''' text blank.
    ''' </summary>
    Private Function GetCodecName(ByVal CodecNo As Integer) As String
        Dim CodecName = ""

        If CodecNo = 0 Then
            CodecName = "gsm6.10"
        ElseIf CodecNo = 1 Then
            CodecName = "iLBC"
        ElseIf CodecNo = 2 Then
            CodecName = "gsm711a"
        ElseIf CodecNo = 3 Then
            CodecName = "gsm711u"
        End If

        Return CodecName
    End Function

    ''' <summary>
    ''' Polls every line and refreshes the status grid. On the first run, when the grid is empty, it
    ''' builds one row per line labelled from Str(LineNo + 1). Each row gets three extra cells
    ''' preset to "free", so cells 1 to 3 exist: cell 1 holds the state, cell 2 the outbound codec
    ''' and cell 3 the inbound codec.
    ''' </summary>
    Public Sub TimerTickTick()
        Dim LineNo As Integer, LineStatus As String, i As Integer
        Dim lvsi As ListViewItem.ListViewSubItem

        Try
            If ListViewLineStatus.Items.Count = 0 Then
                For LineNo = 0 To TotalLines - 1
                    ListViewLineStatus.Items.Add(Str(LineNo + 1))
                    For i = 0 To 2
                        lvsi = New ListViewItem.ListViewSubItem
                        lvsi.Text = "free"
                        ListViewLineStatus.Items(LineNo).SubItems.Add(lvsi)
                    Next
                Next
            End If

            ' Rows are built only while the grid is empty, so the row count must match TotalLines.
            ' An index past the last row throws, and the exception is logged.
            For LineNo = 0 To TotalLines - 1
                ' Both codec cells are rewritten on every tick, whatever the line's state.
                ListViewLineStatus.Items(LineNo).SubItems(2).Text = GetCodecName(VaxSIPUserAgentOCX.GetOutboundCodec(LineNo))
                ListViewLineStatus.Items(LineNo).SubItems(3).Text = GetCodecName(VaxSIPUserAgentOCX.GetInboundCodec(LineNo))

                LineStatus = ListViewLineStatus.Items(LineNo).SubItems(1).Text
                ' The checks run in priority order: a closed line wins, then a playing wave file,
                ' then hold, then plain busy, and an open idle line shows "free". Each state word
                ' is written only when the cell doesn't already contain it, so an unchanged state
                ' leaves the cell untouched.
                If Not VaxSIPUserAgentOCX.IsLineOpen(LineNo) Then
                    If LineStatus.IndexOf("close") = -1 Then
                        ListViewLineStatus.Items(LineNo).SubItems(1).Text = "close"
                    End If
                ElseIf VaxSIPUserAgentOCX.IsLineBusy(LineNo) Then
                    If VaxSIPUserAgentOCX.IsWaveFilePlaying(LineNo) Then
                        If LineStatus.IndexOf("playing") = -1 Then
                            ListViewLineStatus.Items(LineNo).SubItems(1).Text = "playing"
                        End If
                    ElseIf VaxSIPUserAgentOCX.IsLineHold(LineNo) Then
                        If LineStatus.IndexOf("hold") = -1 Then
                            ListViewLineStatus.Items(LineNo).SubItems(1).Text = "hold"
                        End If
                    Else
                        If LineStatus.IndexOf("busy") = -1 Then
                            ListViewLineStatus.Items(LineNo).SubItems(1).Text = "busy"
                        End If
                    End If
                Else
                    If LineStatus.IndexOf("free") = -1 Then
                        ListViewLineStatus.Items(LineNo).SubItems(1).Text = "free"
                    End If
                End If
            Next
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnCallTransferAccepted(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnCallTransferAcceptedEvent) Handles VaxSIPUserAgentOCX.OnCallTransferAccepted
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Transfer accepted.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnConnecting(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnConnectingEvent) Handles VaxSIPUserAgentOCX.OnConnecting
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Connecting.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnDisconnectCall(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent) Handles VaxSIPUserAgentOCX.OnDisconnectCall
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Hung up.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnFailToConnect(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent) Handles VaxSIPUserAgentOCX.OnFailToConnect
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Fail to connect.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Registration events carry no line number, so these messages have no line prefix.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnFailToRegister(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaxSIPUserAgentOCX.OnFailToRegister
        Try
            AddToStatusLog("Fail to register.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnFailToUnRegister(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VaxSIPUserAgentOCX.OnFailToUnRegister
        Try
            AddToStatusLog("Fail to unregister.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' The failure, provisional and redirection handlers all log the reason phrase carried by the
    ''' event after the line label.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnGeneralFailureResponse(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnGeneralFailureResponseEvent) Handles VaxSIPUserAgentOCX.OnGeneralFailureResponse
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & " Response: " & e.reasonPhrase)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Records each new call id once. FindString returns the first item that begins with the given
    ''' text, ignoring case, and -1 means none does. A caller label is then added at the same
    ''' position in ListIncomingCall, so the two lists stay index-aligned.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnIncomingCall(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent) Handles VaxSIPUserAgentOCX.OnIncomingCall
        Try
            If ListIncomingCallIds.FindString(e.callId) = -1 Then
                ListIncomingCallIds.Items.Add(e.callId)
                ' Comparing Length with Nothing compares it with 0. A non-empty display name is
                ' therefore used, and the user name otherwise; for example, a display name "Desk"
                ' gives "CLI: Desk".
                If Not e.displayName.Length = Nothing Then
                    ListIncomingCall.Items.Add("CLI: " & e.displayName)
                Else
                    ListIncomingCall.Items.Add("CLI: " & e.userName)
                End If
            End If

            ' Selects the first caller label when none is selected, so that Acceptcalls has an
            ' index to read.
            If (ListIncomingCall.SelectedIndex = -1 And ListIncomingCall.Items.Count > 0) Then
                ListIncomingCall.SelectedIndex = 0
            End If

            ' Accepts on the fixed line index 19, which is logged as "Line- 20". It accepts
            ' whichever call is selected; if nothing was selected before, that is the first listed
            ' call and not necessarily the one that just arrived.
            Acceptcalls(19, e.userName, StatusLog.ListStatusLog)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Takes the call id from ListIncomingCallIds at the label list's selected index, relying on
    ''' the two lists being aligned. It then accepts that call on slineNo with the selected audio
    ''' devices, and it returns at once when no label is selected. It has no Try block, so
    ''' exceptions reach the caller; OnIncomingCall catches and logs them.
    ''' </summary>
    Public Function Acceptcalls(ByVal slineNo As Integer, ByVal PhoneNo As String, ByRef ListStatusLog As ListBox)
        Dim index As Integer, oOK As Boolean

        index = ListIncomingCall.SelectedIndex

        If index = -1 Then
            Exit Function
        End If

        Dim strAddress As String

        strAddress = ListIncomingCallIds.Items(index)
        oOK = VaxSIPUserAgentOCX.AcceptCall(slineNo, strAddress, AudioInDevice, AudioOutDevice)

        If Not oOK Then
            ' When the accept is refused, ErrorMessages is called and the entry stays in both
            ' lists.
            ErrorMessages()
        End If

        If (ListIncomingCall.SelectedIndex = -1 And ListIncomingCall.Items.Count > 0) Then
            ListIncomingCall.SelectedIndex = 0
        End If
    End Function

    ''' <summary>
    ''' Runs only when the ring-tone option is ticked, and plays ring.wav as a file. SND_ASYNC makes
    ''' the call return at once, SND_LOOP repeats the sound until another PlaySound call stops it,
    ''' and SND_NODEFAULT plays nothing if the file can't be found.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnIncomingCallRingingStart(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnIncomingCallRingingStartEvent) Handles VaxSIPUserAgentOCX.OnIncomingCallRingingStart
        Try
            If CheckPlayRingTone.Checked = True Then
                PlaySound("ring.wav", 0, SND_FILENAME Or SND_ASYNC Or SND_NODEFAULT Or SND_LOOP)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Reports the end of a wave file on the line, with the line number made one-based.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnPlayWaveDone(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnPlayWaveDoneEvent) Handles VaxSIPUserAgentOCX.OnPlayWaveDone
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Play wave done.")
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Provisional responses are logged with their reason phrase, using the same "Line- n:
    ''' Response:" form as redirection and request-failure responses.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnProvisionalResponse(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnProvisionalResponseEvent) Handles VaxSIPUserAgentOCX.OnProvisionalResponse
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Response: " & e.reasonPhrase)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub VaxSIPUserAgentOCX_OnRedirectionResponse(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnRedirectionResponseEvent) Handles VaxSIPUserAgentOCX.OnRedirectionResponse
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Response: " & e.reasonPhrase)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub


    ''' <summary>
    ''' Request failures only add a status line; no hang-up or error dialog follows here.
    ''' </summary>
    Private Sub VaxSIPUserAgentOCX_OnRequestFailureResponse(ByVal sender As Object, ByVal e As AxVAXSIPUSERAGENTOCXLib._DVaxSIPUserAgentOCXEvents_OnRequestFailureResponseEvent) Handles VaxSIPUserAgentOCX.OnRequestFailureResponse
        Try
            AddToStatusLog("Line-" & Str(e.lineNo + 1) & ": Response: " & e.reasonPhrase)
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub


End Class
