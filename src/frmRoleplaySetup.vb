Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents chkInstructor As System.Windows.Forms.CheckBox
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
    Friend WithEvents btnSpeech As System.Windows.Forms.Button
    Friend WithEvents lblTim As System.Windows.Forms.Label
    Friend WithEvents timCounter As System.Windows.Forms.Timer

    ''' <summary>
    ''' Uses the ANSI entry point, so lpszName is passed as an ANSI string.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Boolean
    ''' <summary>
    ''' With SND_FILENAME, lpszName is treated as a path to a sound file.
    ''' </summary>
    Private Const SND_FILENAME As Integer = &H20000
    ''' <summary>
    ''' SND_LOOP repeats the sound until it is stopped and must be combined with SND_ASYNC.
    ''' </summary>
    Private Const SND_LOOP As Short = 8
    Private Const SND_ASYNC As Short = &H1
    ''' <summary>
    ''' SND_NODEFAULT plays nothing, rather than the default system sound, when the file cannot be
    ''' found.
    ''' </summary>
    Private Const SND_NODEFAULT As Short = &H2

    Dim AdminLineNo As Integer
    Dim bitLoggedIn As Boolean = False
    Dim timeLine As Integer
    Dim isRecording As Boolean = False ' check wether user is already recording before starting
    Dim recordingPhoneNo As Integer ' which phone no is being used to listen to the call
    Dim SessionNo As Integer

    Dim frmSpectrum As frmTalkVoiceAnalysisServer

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Any exception during closing is swallowed, so disposing this form never throws to the
        ' caller.
        Try
            Dim lineNo As Integer
            ' Only the session whose SessionNo equals getRoleplayCount - 1 (the most recently
            ' opened one) lowers the shared counters; any other session leaves them untouched.
            ' Every session hangs up its lines and is disposed.
            If SessionNo = getRoleplayCount - 1 Then
                ' The shared counters are decremented before the hang-ups, so they are already
                ' lowered even if a later step throws.
                SIPNo = SIPNo - 1 ' As we have one less connection
                getRoleplayCount = getRoleplayCount - 1
                NoRoleplay = NoRoleplay - 1
            End If
            Try
                For lineNo = 0 To 15
                    ' Each HangUp has its own Try so that an error on one line still lets the loop
                    ' reach the remaining lines.
                    Try
                        HangUp(lineNo, True)
                    Catch
                    End Try
                Next
            Catch
            End Try
            If disposing AndAlso Not (components Is Nothing) Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        Catch
        End Try
    End Sub
End Class
