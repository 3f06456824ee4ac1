''' <summary>
''' Wraps a VaxVoIP SIP user-agent ActiveX control that this class creates and holds in a public
''' field. InitVaxVoIPObject initializes the control on the first local SIP port that accepts it.
''' OpenLines opens numbered lines, each on its own RTP port. Both treat error code 11 as a busy
''' port and move on to the next port. Any other error goes to ErrorMessages, which turns the
''' control's last error code into a message box. The remaining methods fill list boxes with the
''' audio devices and append entries to a status list.
''' </summary>
Public Class clsSIP
    ''' <summary>
    ''' Win32 PlaySound from winmm: SND_FILENAME makes lpszName a file path, SND_ASYNC returns at
    ''' once, SND_LOOP repeats the sound and SND_NODEFAULT suppresses the default sound when the
    ''' file can't be found.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Boolean
    Private Const SND_FILENAME As Integer = &H20000
    Private Const SND_LOOP As Short = 8
    Private Const SND_ASYNC As Short = 1
    Private Const SND_NODEFAULT As Short = 2
    Dim bitLoggedIn As Boolean = False
    Public VaxSIPUserAgentOCX As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
    Private timeLine As Integer
    Public Sub New()
        VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX()
    End Sub
    Public Function InitVaxVoIPObject(ByVal MyIP As String, ByVal FromURI As String, ByVal EditOutBoundProxy As String, ByVal EditSIPProxy As String, ByVal EditLoginId As String, ByVal EditLoginPwd As String, ByVal CheckEnableSoundDevice As Boolean, ByVal EditTotalLines As String) As Boolean
        Dim retVal As Boolean = False
        ' The search starts at the standard SIP port 5060 and climbs one port per failed attempt.
        Dim Port As Short = 5060
        While Port < 7000
            retVal = VaxSIPUserAgentOCX.Initialize(False, MyIP, Port, FromURI, EditOutBoundProxy, EditSIPProxy, EditLoginId, EditLoginPwd, CheckEnableSoundDevice, Int(EditTotalLines))
            If retVal = False Then
                ' Error 11 means the port can't be opened, so the loop tries the next one. Any
                ' other error is shown and ends the search with retVal False.
                If 11 <> VaxSIPUserAgentOCX.GetVaxObjectError() Then
                    ErrorMessages()
                    Exit While
                End If
            Else
                Exit While
            End If
            Port += 1

        End While
        ' Reaching 7000 means every port from 5060 to 6999, 1940 ports in all, failed with error
        ' 11.
        If Port >= 7000 Then
            MsgBox("Cann't open SIP communication port.")
            retVal = False
        End If
        Return retVal
    End Function
    Public Function OpenLines(ByVal MyIP As String, ByVal TotalNoOfLine As Short) As Boolean
        Dim retVal As Boolean = False
        ' RTP ports start at 7000, just above the SIP search range. Each attempt advances the port
        ' by 2, so every attempt uses an even port.
        Dim RTPPort As Short = 7000
        Dim CurrentFail As Integer = 0
        Dim counter As Integer
        For counter = 0 To TotalNoOfLine - 1
            retVal = VaxSIPUserAgentOCX.OpenLine(counter, False, MyIP, RTPPort)
            If retVal = False Then
                If 11 <> VaxSIPUserAgentOCX.GetVaxObjectError() Then
                    ErrorMessages()
                    Exit For
                Else
                    CurrentFail += 1
                    counter -= 1
                End If

            End If
            RTPPort += 2
            ' CurrentFail counts only error-11 retries, across all lines. With 4 lines, the search
            ' gives up after 1004 busy ports.
            If CurrentFail >= TotalNoOfLine + 1000 Then
                MsgBox("Unable to open RTP communication port.")
                retVal = False
                Exit For
            End If
        Next
        ' The result is that of the last OpenLine call, so True means the final line opened. With
        ' TotalNoOfLine 0 the loop never runs and the method returns False.
        Return retVal

    End Function
    Public Sub ErrorMessages()
        Dim ErrCode As Object

        ' The last error code is read once. Each value from 10 to 37 has its own message, and any
        ' other code shows nothing.
        ErrCode = VaxSIPUserAgentOCX.GetVaxObjectError()
        If ErrCode = 10 Then
            MsgBox("You are not Online, please click the 'Online' button first.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 11 Then
            MsgBox("Cann't open local communication port. Another softphone (x-Ten, x-lite or skype etc) is already running. Please close it first.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 12 Then
            MsgBox("License Key is not valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 13 Then
            MsgBox("Fail to initialize VaxVoIP task window.", MsgBoxStyle.OkOnly)
        End If

        If ErrCode = 14 Then
            MsgBox("Cann't access Input/Mic device or device is already in use.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 15 Then
            MsgBox("Cann't access Output/Speaker device or device is already in use.", MsgBoxStyle.OkOnly)

        End If
        If ErrCode = 16 Then
            MsgBox("Input/Mic device is not open.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 17 Then
            MsgBox("Output/Speaker device is not open.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 18 Then
            MsgBox("Your sound device does not support mic volume.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 19 Then
            MsgBox("Your sound device does not support speaker volume.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 20 Then
            MsgBox("Recording media initialization fail.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 21 Then
            MsgBox("Cann't open the wave file.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 22 Then
            MsgBox("Provided SIP URI is not valid.", MsgBoxStyle.OkOnly)

        End If
        If ErrCode = 23 Then
            MsgBox("Codec is not supported.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 24 Then
            MsgBox("Error to create SDP (Session Description Protocol) request.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 25 Then
            MsgBox("Error to create CONNECTION request. Please check the provided SIP URI is valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 26 Then
            MsgBox("Error to create REGISTER request. Please check the provided SIP URI is valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 27 Then
            MsgBox("Error to create UN-REGISTER request. Please check the provided SIP URI is valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 28 Then
            MsgBox("Error to create DISCONNECT request.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 29 Then
            MsgBox("Line No is not valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 30 Then
            MsgBox("Line is already busy.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 31 Then
            MsgBox("Line is not open.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 32 Then
            MsgBox("Invalid Call-Id.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 33 Then
            MsgBox("Provided value is not valid.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 34 Then
            MsgBox("Selected line is not in voice session.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 35 Then
            MsgBox("Fail to read wave file.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 36 Then
            MsgBox("Fail to write wave file.", MsgBoxStyle.OkOnly)
        End If
        If ErrCode = 37 Then
            MsgBox("Unsupported wave file format.", MsgBoxStyle.OkOnly)
        End If

    End Sub
    Public Sub FillLineComboBox()

    End Sub
    ''' <summary>
    ''' Index 0 of each list is "Default Device", so a device's index on the control is its list index
    ''' minus one.
    ''' </summary>
    Public Sub UpdateAudioIn(ByRef ListAudioIn As System.Windows.Forms.ListBox)
        ListAudioIn.Items.Clear()
        ListAudioIn.Items.Add("Default Device")
        ' When the control reports no devices, the list holds only Default Device.
        For iCount As Integer = 0 To VaxSIPUserAgentOCX.GetAudioInDevTotal() - 1
            ListAudioIn.Items.Add(VaxSIPUserAgentOCX.GetAudioInDevName(iCount))
        Next
        ListAudioIn.SelectedIndex = 0
    End Sub
    ''' <summary>
    ''' Uses the same layout as UpdateAudioIn, for output devices: Default Device sits at index 0,
    ''' then each device name follows, so a list index minus one gives the control's device index.
    ''' </summary>
    Public Sub UpdateAudioOut(ByRef ListAudioOut As System.Windows.Forms.ListBox)
        ListAudioOut.Items.Clear()
        ListAudioOut.Items.Add("Default Device")
        For iCount As Integer = 0 To VaxSIPUserAgentOCX.GetAudioOutDevTotal() - 1
            ListAudioOut.Items.Add(VaxSIPUserAgentOCX.GetAudioOutDevName(iCount))
        Next
        ListAudioOut.SelectedIndex = 0
    End Sub
    Public Sub AddToStatusLog(ByVal StatusLog As String, ByRef ListStatusLog As System.Windows.Forms.ListBox)
        ListStatusLog.Items.Add(StatusLog)
        ' Setting TopIndex to the last item scrolls the list so the newest entry stays visible.
        ListStatusLog.TopIndex = ListStatusLog.Items.Count - 1
    End Sub

End Class
