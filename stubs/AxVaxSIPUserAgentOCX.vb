' Stand-in for the ActiveX SIP user-agent control AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX and
' the sound devices behind it, which can't be had here. It is no SIP stack: there is no network
' and no server. It keeps the state a user agent keeps (initialised, registered, the lines opened,
' each line free or busy with its remote URI, codecs, volumes, mutes and options) and fails with
' the control's error codes. Sound: one stand-in input device whose samples come from the WAV
' file named by the environment variable VOICETALK_MIC_WAV (silence when unset), and one output
' device. The far end of each connected call says the WAV file named by VOICETALK_FAR_WAV
' (silence when unset), over and over from the moment the call connects: it is heard on the
' speaker and recorded with the line. Everything runs in time at 8000 samples a second, 16-bit mono.
Imports System.ComponentModel
Imports System.IO

Namespace AxVAXSIPUSERAGENTOCXLib

    Public Class AxVaxSIPUserAgentOCX
        Inherits Control
        Implements ISupportInitialize

        Public Const SampleRate As Integer = 8000

        Private Class LineState
            Public IsOpen As Boolean
            Public IsBusy As Boolean
            Public IsHold As Boolean
            Public RtpPort As Integer
            Public RemoteUri As String = ""
            Public PlayData() As Short
            Public PlayPos As Integer
            Public Playing As Boolean
            Public Listen As Boolean
            Public Recording As Boolean
            Public RecordBuffer As New List(Of Short)
            Public Clock As Long
            Public Connected As Long
        End Class

        ' Ports are shared by every control in the process, as a machine's ports are.
        Private Shared ReadOnly UsedPorts As New HashSet(Of Integer)
        Private Shared MicSamples() As Short
        Private FarSamples() As Short = New Short() {}

        Private ReadOnly Watch As Stopwatch = Stopwatch.StartNew()
        Private WithEvents PlayTimer As New Timer With {.Interval = 100}
        Private Lines() As LineState = New LineState() {}
        Private ReadOnly IncomingCalls As New Dictionary(Of String, String)
        Private ReadOnly Codecs As New List(Of Integer)
        Private IsInitialized, IsRegistered, DoNotDisturb, MicBoost, EchoCancel, AGC, SpkMuted, MicMuted As Boolean
        Private SipPort As Integer
        Private LastError As Integer
        Private SpkVolume As Integer = 255
        Private MicVolume As Integer = 255
        Private LicenceKey As String = ""

        Public Event OnCallTransferAccepted(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnCallTransferAcceptedEvent)
        Public Event OnConnecting(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnConnectingEvent)
        Public Event OnDisconnectCall(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent)
        Public Event OnFailToConnect(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent)
        Public Event OnFailToRegister As EventHandler
        Public Event OnFailToUnRegister As EventHandler
        Public Event OnGeneralFailureResponse(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnGeneralFailureResponseEvent)
        Public Event OnIncomingCall(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent)
        Public Event OnIncomingCallRingingStart(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnIncomingCallRingingStartEvent)
        Public Event OnPlayWaveDone(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnPlayWaveDoneEvent)
        Public Event OnProvisionalResponse(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnProvisionalResponseEvent)
        Public Event OnRedirectionResponse(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnRedirectionResponseEvent)
        Public Event OnRequestFailureResponse(ByVal sender As Object, ByVal e As _DVaxSIPUserAgentOCXEvents_OnRequestFailureResponseEvent)

        ''' <summary>The designers hand the ActiveX state in; the stand-in keeps nothing of it.</summary>
        <Browsable(False), DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden)>
        Public Property OcxState As AxHost.State

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
        End Sub

        Private Function Fail(ByVal code As Integer) As Boolean
            LastError = code
            Return False
        End Function

        Public Function GetVaxObjectError() As Integer
            Return LastError
        End Function

        Public Sub SetLicenceKey(ByVal key As String)
            LicenceKey = key
        End Sub

        ''' <summary>This machine's own address: no network is used.</summary>
        Public Function GetMyIP() As String
            Return Net.IPAddress.Loopback.ToString()
        End Function

        ''' <summary>
        ''' Of these arguments only fromURI, listenPort and totalLines are used in this stub; the
        ''' listen address, both proxies, the login and useSoundDevice are ignored, where the
        ''' control's SIP stack binds to that address and sends through those proxies with that
        ''' login.
        ''' </summary>
        Public Function Initialize(ByVal bindToListenIP As Boolean, ByVal listenIP As String, ByVal listenPort As Integer, ByVal fromURI As String,
                                   ByVal outboundProxy As String, ByVal sipProxy As String, ByVal loginId As String, ByVal loginPwd As String,
                                   ByVal useSoundDevice As Boolean, ByVal totalLines As Integer) As Boolean
            ' An agent that already runs is left as it is, with its lines and calls.
            If IsInitialized Then Return True
            If fromURI Is Nothing OrElse fromURI.IndexOf("sip:", StringComparison.OrdinalIgnoreCase) < 0 OrElse fromURI.IndexOf("@"c) < 0 Then Return Fail(22)
            If totalLines < 1 Then Return Fail(33)
            SyncLock UsedPorts
                If UsedPorts.Contains(listenPort) Then Return Fail(11)
                UsedPorts.Add(listenPort)
            End SyncLock
            SipPort = listenPort
            ReDim Lines(totalLines - 1)
            For i As Integer = 0 To totalLines - 1
                Lines(i) = New LineState()
            Next
            If MicSamples Is Nothing Then
                Dim micFile As String = Environment.GetEnvironmentVariable("VOICETALK_MIC_WAV")
                MicSamples = New Short() {}
                If Not String.IsNullOrEmpty(micFile) AndAlso File.Exists(micFile) Then ReadWave(micFile, MicSamples)
            End If
            Dim farFile As String = Environment.GetEnvironmentVariable("VOICETALK_FAR_WAV")
            FarSamples = New Short() {}
            If Not String.IsNullOrEmpty(farFile) AndAlso File.Exists(farFile) Then ReadWave(farFile, FarSamples)
            IsInitialized = True
            PlayTimer.Start()
            Return True
        End Function

        Public Sub UnInitialize()
            If Not IsInitialized Then Return
            For i As Integer = 0 To Lines.Length - 1
                If Lines(i).IsBusy Then Disconnect(i)
                SyncLock UsedPorts
                    If Lines(i).IsOpen Then UsedPorts.Remove(Lines(i).RtpPort)
                End SyncLock
            Next
            SyncLock UsedPorts
                UsedPorts.Remove(SipPort)
            End SyncLock
            Lines = New LineState() {}
            IncomingCalls.Clear()
            IsInitialized = False
            IsRegistered = False
            PlayTimer.Stop()
        End Sub

        Private Function CheckLine(ByVal lineNo As Integer) As Boolean
            If Not IsInitialized Then Return Fail(10)
            If lineNo < 0 OrElse lineNo >= Lines.Length Then Return Fail(29)
            If Not Lines(lineNo).IsOpen Then Return Fail(31)
            Return True
        End Function

        ''' <summary>
        ''' The bind flag and the address are ignored; only the port number is claimed, in the set
        ''' shared across the process rather than on a socket.
        ''' </summary>
        Public Function OpenLine(ByVal lineNo As Integer, ByVal bindToRTPListenIP As Boolean, ByVal rtpListenIP As String, ByVal rtpListenPort As Integer) As Boolean
            If Not IsInitialized Then Return Fail(10)
            If lineNo < 0 OrElse lineNo >= Lines.Length Then Return Fail(29)
            If Lines(lineNo).IsOpen AndAlso Lines(lineNo).RtpPort = rtpListenPort Then Return True
            SyncLock UsedPorts
                If UsedPorts.Contains(rtpListenPort) Then Return Fail(11)
                If Lines(lineNo).IsOpen Then UsedPorts.Remove(Lines(lineNo).RtpPort)
                UsedPorts.Add(rtpListenPort)
            End SyncLock
            Lines(lineNo).IsOpen = True
            Lines(lineNo).RtpPort = rtpListenPort
            Return True
        End Function

        ''' <summary>
        ''' expire is ignored and the agent counts as registered as soon as this returns; the
        ''' control sends a REGISTER to the proxy and reports the outcome through its registration
        ''' events, so OnFailToRegister is never raised by this stub.
        ''' </summary>
        Public Function RegisterToProxy(ByVal expire As Integer) As Boolean
            If Not IsInitialized Then Return Fail(10)
            IsRegistered = True
            Return True
        End Function

        ''' <summary>
        ''' Only checks that the agent is initialised: no keep-alive traffic is sent, whatever
        ''' interval is given.
        ''' </summary>
        Public Function EnableKeepAlive(ByVal seconds As Integer) As Boolean
            If Not IsInitialized Then Return Fail(10)
            Return True
        End Function

        Public Function IsLineOpen(ByVal lineNo As Integer) As Boolean
            Return IsInitialized AndAlso lineNo >= 0 AndAlso lineNo < Lines.Length AndAlso Lines(lineNo).IsOpen
        End Function

        Public Function IsLineBusy(ByVal lineNo As Integer) As Boolean
            Return IsLineOpen(lineNo) AndAlso Lines(lineNo).IsBusy
        End Function

        Public Function IsLineHold(ByVal lineNo As Integer) As Boolean
            Return IsLineBusy(lineNo) AndAlso Lines(lineNo).IsHold
        End Function

        Public Function IsWaveFilePlaying(ByVal lineNo As Integer) As Boolean
            If Not IsLineBusy(lineNo) Then Return False
            Advance(lineNo)
            Return Lines(lineNo).Playing
        End Function

        ''' <summary>
        ''' The device numbers are ignored and the line is in a call as soon as this returns, with
        ''' only OnConnecting raised; no INVITE goes out, so the provisional, redirection, failure
        ''' and fail-to-connect events are never raised by this stub.
        ''' </summary>
        Public Function Connect(ByVal lineNo As Integer, ByVal toURI As String, ByVal inputDevice As Integer, ByVal outputDevice As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            If Lines(lineNo).IsBusy Then Return Fail(30)
            If toURI Is Nothing OrElse Not toURI.StartsWith("sip:", StringComparison.OrdinalIgnoreCase) OrElse toURI.IndexOf("@"c) < 5 Then Return Fail(22)
            StartCall(lineNo, toURI)
            RaiseEvent OnConnecting(Me, New _DVaxSIPUserAgentOCXEvents_OnConnectingEvent With {.lineNo = lineNo})
            Return True
        End Function

        Private Sub StartCall(ByVal lineNo As Integer, ByVal remote As String)
            Lines(lineNo).IsBusy = True
            Lines(lineNo).RemoteUri = remote
            Lines(lineNo).Clock = Now8k()
            Lines(lineNo).Connected = Lines(lineNo).Clock
        End Sub

        Public Function Disconnect(ByVal lineNo As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            If Not Lines(lineNo).IsBusy Then Return Fail(34)
            Advance(lineNo)
            Lines(lineNo).IsBusy = False
            Lines(lineNo).IsHold = False
            Lines(lineNo).Playing = False
            Lines(lineNo).RemoteUri = ""
            RaiseEvent OnDisconnectCall(Me, New _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent With {.lineNo = lineNo})
            Return True
        End Function

        ''' <summary>
        ''' What the network would do when a caller rings this user agent: the call waits to be
        ''' accepted or rejected. A call to an agent that is offline, or set not to be disturbed, is
        ''' refused.
        ''' </summary>
        Public Function DeliverIncomingCall(ByVal callId As String, ByVal displayName As String, ByVal userName As String) As Boolean
            If Not IsInitialized Then Return Fail(10)
            If DoNotDisturb OrElse IncomingCalls.ContainsKey(callId) Then Return Fail(32)
            IncomingCalls.Add(callId, "sip:" & userName & "@" & GetMyIP())
            RaiseEvent OnIncomingCallRingingStart(Me, New _DVaxSIPUserAgentOCXEvents_OnIncomingCallRingingStartEvent With {.callId = callId})
            RaiseEvent OnIncomingCall(Me, New _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent With {.callId = callId, .displayName = displayName, .userName = userName})
            Return True
        End Function

        ''' <summary>
        ''' The device numbers are ignored and nothing is sent back to a caller; the line starts the
        ''' call with the URI that DeliverIncomingCall stored for this call id.
        ''' </summary>
        Public Function AcceptCall(ByVal lineNo As Integer, ByVal callId As String, ByVal inputDevice As Integer, ByVal outputDevice As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            If Lines(lineNo).IsBusy Then Return Fail(30)
            If callId Is Nothing OrElse Not IncomingCalls.ContainsKey(callId) Then Return Fail(32)
            StartCall(lineNo, IncomingCalls(callId))
            IncomingCalls.Remove(callId)
            Return True
        End Function

        Public Function RejectCall(ByVal callId As String) As Boolean
            If Not IsInitialized Then Return Fail(10)
            If callId Is Nothing OrElse Not IncomingCalls.Remove(callId) Then Return Fail(32)
            Return True
        End Function

        ''' <summary>Chooses (True) or drops (False) a codec: 0 GSM 6.10, 1 iLBC, 2 G711 A-law, 3 G711 U-law. Calls use the first chosen one.</summary>
        Public Function SelectVoiceCodec(ByVal codecNo As Integer, ByVal selected As Boolean) As Boolean
            If codecNo < 0 OrElse codecNo > 3 Then Return Fail(23)
            Codecs.Remove(codecNo)
            If selected Then Codecs.Add(codecNo)
            Codecs.Sort()
            Return True
        End Function

        Public Function GetOutboundCodec(ByVal lineNo As Integer) As Integer
            If Not IsLineBusy(lineNo) OrElse Codecs.Count = 0 Then Return -1
            Return Codecs(0)
        End Function

        ''' <summary>
        ''' Gives the same value as GetOutboundCodec, whatever the far end would pick, where the
        ''' control reports the codec negotiated for each direction on its own.
        ''' </summary>
        Public Function GetInboundCodec(ByVal lineNo As Integer) As Integer
            Return GetOutboundCodec(lineNo)
        End Function

        ''' <summary>
        ''' The flag is only stored, so the mixed samples and the sound levels are the same with
        ''' echo and noise cancellation on or off.
        ''' </summary>
        Public Sub SetEchoNoiseCancellation(ByVal enable As Boolean)
            EchoCancel = enable
        End Sub

        ''' <summary>
        ''' Only stored; no gain control is applied to any sample in this stub.
        ''' </summary>
        Public Sub SetAGC(ByVal enable As Boolean)
            AGC = enable
        End Sub

        ''' <summary>Mic boost doubles the input device's gain.</summary>
        Public Sub SetMicBoost(ByVal enable As Boolean)
            MicBoost = enable
        End Sub

        ''' <summary>With do-not-disturb on, incoming calls are refused.</summary>
        Public Sub SetDonotDisturb(ByVal enable As Boolean)
            DoNotDisturb = enable
        End Sub

        ''' <summary>
        ''' Fixed at one device each way, whatever sound hardware the machine has, and the name
        ''' functions give an empty string for any other device number.
        ''' </summary>
        Public Function GetAudioInDevTotal() As Integer
            Return 1
        End Function

        Public Function GetAudioOutDevTotal() As Integer
            Return 1
        End Function

        Public Function GetAudioInDevName(ByVal deviceId As Integer) As String
            Return If(deviceId = 0, "Stand-in input (VOICETALK_MIC_WAV)", "")
        End Function

        Public Function GetAudioOutDevName(ByVal deviceId As Integer) As String
            Return If(deviceId = 0, "Stand-in output", "")
        End Function

        ''' <summary>Volumes run from 0 to 255.</summary>
        Public Function SetSpkVolume(ByVal volume As Integer) As Boolean
            If volume < 0 OrElse volume > 255 Then Return Fail(33)
            SpkVolume = volume
            Return True
        End Function

        Public Function GetSpkVolume() As Integer
            Return SpkVolume
        End Function

        Public Function SetMicVolume(ByVal volume As Integer) As Boolean
            If volume < 0 OrElse volume > 255 Then Return Fail(33)
            MicVolume = volume
            Return True
        End Function

        Public Function GetMicVolume() As Integer
            Return MicVolume
        End Function

        Public Sub MuteSpk(ByVal mute As Boolean)
            SpkMuted = mute
        End Sub

        Public Sub MuteMic(ByVal mute As Boolean)
            MicMuted = mute
        End Sub

        ''' <summary>Level 0 to 100 of what the speaker plays now: the far ends of the calls and the files played with Listen on.</summary>
        Public Function GetSpkSoundLevel() As Integer
            If SpkMuted Then Return 0
            Dim loudest As Integer = 0
            For i As Integer = 0 To Lines.Length - 1
                If IsWaveFilePlaying(i) AndAlso Lines(i).Listen Then loudest = Math.Max(loudest, Peak(Lines(i).PlayData, Lines(i).PlayPos))
                If IsLineBusy(i) AndAlso FarSamples.Length > 0 Then loudest = Math.Max(loudest, Peak(FarSamples, FarAt(Lines(i), Now8k())))
            Next
            Return Math.Min(100, (loudest * 100 \ 32768) * SpkVolume \ 255)
        End Function

        ''' <summary>Level 0 to 100 of the input device now.</summary>
        Public Function GetMicSoundLevel() As Integer
            If Not IsInitialized OrElse MicMuted OrElse MicSamples.Length = 0 Then Return 0
            Return Math.Min(100, Peak(MicSamples, CInt(Now8k() Mod MicSamples.Length)) * MicGain() \ 32768)
        End Function

        Private Shared Function Peak(ByVal data() As Short, ByVal at As Integer) As Integer
            Dim result As Integer = 0
            For i As Integer = Math.Max(0, at - 400) To Math.Min(data.Length - 1, at + 400)
                result = Math.Max(result, Math.Abs(CInt(data(i))))
            Next
            Return result
        End Function

        ''' <summary>Where the far end's file is at the given time of a call.</summary>
        Private Function FarAt(ByVal line As LineState, ByVal time As Long) As Integer
            Return CInt((time - line.Connected) Mod FarSamples.Length)
        End Function

        Private Function MicGain() As Integer
            Return (100 * MicVolume \ 255) * If(MicBoost, 2, 1)
        End Function

        Private Function Now8k() As Long
            Return Watch.ElapsedTicks * SampleRate \ Stopwatch.Frequency
        End Function

        ''' <summary>
        ''' Brings a busy line up to now: the input device's samples, the far end's and the file
        ''' playing into the line are mixed, and collected while the line records.
        ''' </summary>
        Private Sub Advance(ByVal lineNo As Integer)
            Dim line As LineState = Lines(lineNo)
            Dim target As Long = Now8k()
            If Not line.IsBusy Then
                line.Clock = target
                Return
            End If
            While line.Clock < target
                Dim sample As Integer = 0
                If Not MicMuted AndAlso MicSamples.Length > 0 Then sample = CInt(MicSamples(CInt(line.Clock Mod MicSamples.Length))) * MicGain() \ 100
                If FarSamples.Length > 0 Then sample += FarSamples(FarAt(line, line.Clock))
                If line.Playing Then
                    If line.PlayPos < line.PlayData.Length Then
                        sample += line.PlayData(line.PlayPos)
                        line.PlayPos += 1
                    End If
                    If line.PlayPos >= line.PlayData.Length Then
                        line.Playing = False
                        line.PlayPos = 0
                        RaiseEvent OnPlayWaveDone(Me, New _DVaxSIPUserAgentOCXEvents_OnPlayWaveDoneEvent With {.lineNo = lineNo})
                    End If
                ElseIf Not line.Recording Then
                    line.Clock = target
                    Exit While
                End If
                If line.Recording Then line.RecordBuffer.Add(CShort(Math.Max(-32768, Math.Min(32767, sample))))
                line.Clock += 1
            End While
        End Sub

        Private Sub PlayTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles PlayTimer.Tick
            For i As Integer = 0 To Lines.Length - 1
                If Lines(i).IsBusy Then Advance(i)
            Next
        End Sub

        Private Function CheckVoiceSession(ByVal lineNo As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            If Not Lines(lineNo).IsBusy Then Return Fail(34)
            Advance(lineNo)
            Return True
        End Function

        Public Function StartRecording(ByVal lineNo As Integer) As Boolean
            If Not CheckVoiceSession(lineNo) Then Return False
            Lines(lineNo).Recording = True
            Return True
        End Function

        Public Function StopRecording(ByVal lineNo As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            Advance(lineNo)
            Lines(lineNo).Recording = False
            Return True
        End Function

        Public Function ResetRecording(ByVal lineNo As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            Advance(lineNo)
            Lines(lineNo).RecordBuffer.Clear()
            Return True
        End Function

        ''' <summary>Writes the line's recording as a 16-bit 8 kHz mono PCM WAV with a 44-byte header.</summary>
        Public Function SaveRecordingToWaveFile(ByVal lineNo As Integer, ByVal fileName As String) As Boolean
            If Not CheckLine(lineNo) Then Return False
            Advance(lineNo)
            Try
                Dim data() As Short = Lines(lineNo).RecordBuffer.ToArray()
                Using writer As New BinaryWriter(File.Create(fileName))
                    writer.Write(System.Text.Encoding.ASCII.GetBytes("RIFF"))
                    writer.Write(36 + data.Length * 2)
                    writer.Write(System.Text.Encoding.ASCII.GetBytes("WAVEfmt "))
                    writer.Write(16)
                    writer.Write(CShort(1))
                    writer.Write(CShort(1))
                    writer.Write(SampleRate)
                    writer.Write(SampleRate * 2)
                    writer.Write(CShort(2))
                    writer.Write(CShort(16))
                    writer.Write(System.Text.Encoding.ASCII.GetBytes("data"))
                    writer.Write(data.Length * 2)
                    For Each sample As Short In data
                        writer.Write(sample)
                    Next
                End Using
            Catch ex As Exception
                Return Fail(36)
            End Try
            Return True
        End Function

        ''' <summary>Reads a PCM WAV (8 or 16 bit, any rate, mono or stereo) as 8 kHz mono samples.</summary>
        Private Function ReadWave(ByVal fileName As String, ByRef samples() As Short) As Boolean
            If Not File.Exists(fileName) Then Return Fail(21)
            Dim bytes() As Byte
            Try
                bytes = File.ReadAllBytes(fileName)
            Catch ex As Exception
                Return Fail(35)
            End Try
            If bytes.Length < 12 OrElse System.Text.Encoding.ASCII.GetString(bytes, 0, 4) <> "RIFF" OrElse System.Text.Encoding.ASCII.GetString(bytes, 8, 4) <> "WAVE" Then Return Fail(37)
            Dim channels, rate, bits, dataAt, dataSize As Integer
            Dim pos As Integer = 12
            While pos + 8 <= bytes.Length
                Dim id As String = System.Text.Encoding.ASCII.GetString(bytes, pos, 4)
                Dim size As Integer = BitConverter.ToInt32(bytes, pos + 4)
                If id = "fmt " AndAlso size >= 16 AndAlso pos + 24 <= bytes.Length Then
                    If BitConverter.ToInt16(bytes, pos + 8) <> 1 Then Return Fail(37)
                    channels = BitConverter.ToInt16(bytes, pos + 10)
                    rate = BitConverter.ToInt32(bytes, pos + 12)
                    bits = BitConverter.ToInt16(bytes, pos + 22)
                ElseIf id = "data" Then
                    dataAt = pos + 8
                    dataSize = Math.Min(size, bytes.Length - dataAt)
                    Exit While
                End If
                pos += 8 + size + (size And 1)
            End While
            If channels < 1 OrElse rate < 1 OrElse (bits <> 8 AndAlso bits <> 16) OrElse dataAt = 0 Then Return Fail(37)
            Dim frame As Integer = channels * bits \ 8
            Dim frames As Integer = dataSize \ frame
            Dim count As Integer = CInt(CLng(frames) * SampleRate \ rate)
            ReDim samples(count - 1)
            For i As Integer = 0 To count - 1
                Dim at As Integer = dataAt + CInt(CLng(i) * rate \ SampleRate) * frame
                samples(i) = If(bits = 16, BitConverter.ToInt16(bytes, at), CShort((CInt(bytes(at)) - 128) * 256))
            Next
            Return True
        End Function

        Public Function PlayWaveOpen(ByVal lineNo As Integer, ByVal fileName As String) As Boolean
            If Not CheckLine(lineNo) Then Return False
            Advance(lineNo)
            Dim samples() As Short = Nothing
            If Not ReadWave(fileName, samples) Then Return False
            Lines(lineNo).PlayData = samples
            Lines(lineNo).PlayPos = 0
            Lines(lineNo).Playing = False
            Return True
        End Function

        Public Function PlayWaveStart(ByVal lineNo As Integer, ByVal listen As Boolean) As Boolean
            If Not CheckVoiceSession(lineNo) Then Return False
            If Lines(lineNo).PlayData Is Nothing Then Return Fail(21)
            Lines(lineNo).Listen = listen
            Lines(lineNo).Playing = True
            Return True
        End Function

        Public Function PlayWavePause(ByVal lineNo As Integer) As Boolean
            If Not CheckVoiceSession(lineNo) Then Return False
            Lines(lineNo).Playing = False
            Return True
        End Function

        Public Function PlayWaveStop(ByVal lineNo As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            Advance(lineNo)
            Lines(lineNo).Playing = False
            Lines(lineNo).PlayPos = 0
            Return True
        End Function

        ''' <summary>Moves the play position to the given millisecond, kept inside the file.</summary>
        Public Function PlayWaveSkipTo(ByVal lineNo As Integer, ByVal milliseconds As Integer) As Boolean
            If Not CheckLine(lineNo) Then Return False
            If Lines(lineNo).PlayData Is Nothing Then Return Fail(21)
            Advance(lineNo)
            Dim target As Long = CLng(milliseconds) * SampleRate \ 1000
            Lines(lineNo).PlayPos = CInt(Math.Max(0, Math.Min(Lines(lineNo).PlayData.Length, target)))
            Return True
        End Function

        Public Function PlayWavePosition(ByVal lineNo As Integer) As Integer
            If Not CheckLine(lineNo) OrElse Lines(lineNo).PlayData Is Nothing Then Return 0
            Advance(lineNo)
            Return CInt(CLng(Lines(lineNo).PlayPos) * 1000 \ SampleRate)
        End Function

        Public Function PlayWaveLength(ByVal lineNo As Integer) As Integer
            If Not CheckLine(lineNo) OrElse Lines(lineNo).PlayData Is Nothing Then Return 0
            Return CInt(CLng(Lines(lineNo).PlayData.Length) * 1000 \ SampleRate)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then UnInitialize()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnCallTransferAcceptedEvent
        Public lineNo As Integer
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnConnectingEvent
        Public lineNo As Integer
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnDisconnectCallEvent
        Public lineNo As Integer
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnFailToConnectEvent
        Public lineNo As Integer
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnGeneralFailureResponseEvent
        Public lineNo As Integer
        Public reasonPhrase As String
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnIncomingCallEvent
        Public callId As String
        Public displayName As String
        Public userName As String
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnIncomingCallRingingStartEvent
        Public callId As String
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnPlayWaveDoneEvent
        Public lineNo As Integer
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnProvisionalResponseEvent
        Public lineNo As Integer
        Public reasonPhrase As String
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnRedirectionResponseEvent
        Public lineNo As Integer
        Public reasonPhrase As String
    End Class

    Public Class _DVaxSIPUserAgentOCXEvents_OnRequestFailureResponseEvent
        Public lineNo As Integer
        Public reasonPhrase As String
    End Class

End Namespace
