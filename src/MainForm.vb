' Holds the Windows Forms fields, constructor and disposal for MainForm, which is a partial class.
' The constructor builds the controls through InitializeComponent. Dispose releases the component
' container before the base form is released. The fields hold the form's buttons, check boxes,
' list views, timers, progress bars and an ActiveX user-agent control. A winmm PlaySound import
' and its flag constants allow playing sound files, and two plain fields hold login and timing
' state.
Imports System.Runtime.InteropServices

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' InitializeComponent runs first so that every WithEvents control field below is assigned
    ''' before any handler or later code touches it.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' A true disposing value means Dispose was called explicitly rather than from
        ' finalization, so only then are managed components released. The Nothing check covers a
        ' form with no container components.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base call always runs, so the form's own window resources are released even when the
        ' components container is empty.
        MyBase.Dispose(disposing)
    End Sub

    'Required by Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods attach to these controls' events through Handles clauses, and the
    ''' Friend scope lets other code in the same assembly reach them.
    ''' </summary>
    Friend WithEvents BtnTransferCall As System.Windows.Forms.Button
    Friend WithEvents ComboRecord As System.Windows.Forms.ComboBox
    Friend WithEvents CheckkStartRecording As System.Windows.Forms.CheckBox
    Friend WithEvents BtnResetRecordingBuffer As System.Windows.Forms.Button
    Friend WithEvents EditTransferPhoneNo As System.Windows.Forms.TextBox
    Friend WithEvents ComboTransferCall As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Frame10 As System.Windows.Forms.GroupBox
    Friend WithEvents CheckG711U As System.Windows.Forms.CheckBox
    Friend WithEvents CheckG711A As System.Windows.Forms.CheckBox
    Friend WithEvents CheckiLBC As System.Windows.Forms.CheckBox
    Friend WithEvents CheckGSM610 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckAGC As System.Windows.Forms.CheckBox
    Friend WithEvents EditSaveFileName As System.Windows.Forms.TextBox
    Friend WithEvents CheckDisturb As System.Windows.Forms.CheckBox
    Friend WithEvents CheckMicBoost As System.Windows.Forms.CheckBox
    Friend WithEvents CheckEchoCancel As System.Windows.Forms.CheckBox
    Friend WithEvents BtnHold As System.Windows.Forms.Button
    Friend WithEvents BtnHelpMore As System.Windows.Forms.Button
    Friend WithEvents BtnUnHold As System.Windows.Forms.Button
    Friend WithEvents Frame7 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame6 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame4 As System.Windows.Forms.GroupBox
    Friend WithEvents Frame5 As System.Windows.Forms.GroupBox
    Friend WithEvents SliderMicVol As System.Windows.Forms.TrackBar
    ''' <summary>
    ''' This is an ActiveX wrapper, so its events are also raised through WithEvents like any other
    ''' control's.
    ''' </summary>
    Friend WithEvents VaxSIPUserAgentOCX As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
    Friend WithEvents TimerTick As System.Windows.Forms.Timer
    Friend WithEvents CheckPlayRingTone As System.Windows.Forms.CheckBox
    Friend WithEvents ListViewLineStatus As System.Windows.Forms.ListView
    Friend WithEvents EditDisplayName As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents label19 As System.Windows.Forms.Label
    Friend WithEvents label18 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents MicProgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents SpkProgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
    Friend WithEvents CheckRegisterToProxy As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListAudioOut As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ListAudioIn As System.Windows.Forms.ListBox
    Friend WithEvents btnLogin As System.Windows.Forms.Button
    Friend WithEvents btnDialCall As System.Windows.Forms.Button
    Friend WithEvents btnHangUpCall As System.Windows.Forms.Button
    Friend WithEvents btnEndSession As System.Windows.Forms.Button
    Friend WithEvents chkUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents chkUser2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser3 As System.Windows.Forms.CheckBox
    Friend WithEvents btnShowSpectrum As System.Windows.Forms.Button

    ''' <summary>
    ''' These flags are combined with Or into PlaySound's dwFlags. For example, SND_FILENAME Or
    ''' SND_ASYNC Or SND_LOOP gives &amp;H20000 + &amp;H1 + &amp;H8 = &amp;H20009. The Short values
    ''' widen to Integer, and SND_LOOP needs SND_ASYNC.
    ''' </summary>
    Private Const SND_FILENAME As Integer = &H20000
    Private Const SND_LOOP As Short = &H8
    Private Const SND_ASYNC As Short = &H1
    Private Const SND_NODEFAULT As Short = &H2

    ''' <summary>
    ''' The Alias binds to the ANSI entry point, so lpszName is passed as an ANSI string. With
    ''' SND_FILENAME, hModule is passed as 0, and the call returns True on success.
    ''' </summary>
    Private Declare Function PlaySound Lib "winmm.dll" Alias "PlaySoundA" _
            (ByVal lpszName As String, ByVal hModule As Integer, ByVal dwFlags As Integer) As Boolean

    ''' <summary>
    ''' This starts False when the form is created.
    ''' </summary>
    Dim bitLoggedIn As Boolean = False
    ''' <summary>
    ''' This has no initializer, so it starts at 0.
    ''' </summary>
    Dim timeLine As Integer

End Class
