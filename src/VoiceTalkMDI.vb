' Defines the main window's form class. It holds WithEvents references to its menu items,
' status-bar labels and progress bars, a timer, and a side panel of buttons and check boxes, plus
' a few flags. The constructor builds the controls through InitializeComponent. On disposal the
' form first closes CallLog and StatusLog unless doNotinitialiseLogs is set, then disposes its
' component container, and finally hands off to the base Form.
Imports System.Threading
Imports System.Data.SqlClient
Imports AxVaxSipUserAgentOCXLib
Imports System.Data.OleDb
Imports System.Security.Permissions
Imports System.Windows.Forms.VisualStyles

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend WithEvents lets code in the same assembly reach these controls and lets Handles
    ''' clauses bind to their events; assigning a new object to one of these fields moves its
    ''' Handles-bound handlers to that object.
    ''' </summary>
    Friend WithEvents ActionsMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordPlaybackMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeechMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SessionSetupMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MasterRecordMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PauseMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ResumeMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopAndPlaybackMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RecordLineMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StopAndPlaybackLineMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AudioSetupMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeechAnaliserMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LoggedInInfo As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents LinesTBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeechAnaliserTBMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SessionName As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents statProjectFolder As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents VolumeControlMenu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    ''' <summary>
    ''' As a ToolStripProgressBar, StatSpkProgBar only accepts a Value between its Minimum and
    ''' Maximum; setting a value outside that range throws, and StatMicProgBar below has the same
    ''' rule.
    ''' </summary>
    Friend WithEvents StatSpkProgBar As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents StatMicProgBar As System.Windows.Forms.ToolStripProgressBar
    ''' <summary>
    ''' ProgressTimer is a Windows Forms timer, so its Tick handler runs on the UI thread and can
    ''' update these controls directly without Invoke.
    ''' </summary>
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
    Friend WithEvents SessionStatusLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LineStatusLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents pnlToolBox As System.Windows.Forms.Panel
    Friend WithEvents btnSpeechAnalyser As System.Windows.Forms.Button
    Friend WithEvents btnVolume As System.Windows.Forms.Button
    Friend WithEvents btnPlayBack As System.Windows.Forms.Button
    Friend WithEvents btnRecordLine As System.Windows.Forms.Button
    Friend WithEvents btnMasterRecord As System.Windows.Forms.Button
    Friend WithEvents btnSessionSetup As System.Windows.Forms.Button
    Friend WithEvents SidePanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents chkSpeech As System.Windows.Forms.CheckBox
    Friend WithEvents chkLineStatus As System.Windows.Forms.CheckBox
    Friend WithEvents chkSessionStatus As System.Windows.Forms.CheckBox
    Friend WithEvents chkLines As System.Windows.Forms.CheckBox
    Friend WithEvents grbSession As System.Windows.Forms.GroupBox
    Friend WithEvents RoleplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents grpRoleplay As System.Windows.Forms.GroupBox
    Friend WithEvents chkRP4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRP3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRP2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRP1 As System.Windows.Forms.CheckBox
    Friend WithEvents btnRoleplaySetup As System.Windows.Forms.Button
    Friend WithEvents chkRP6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkRP5 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
    Friend WithEvents WizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SessionSetupWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RoleplaySetupWizardToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AdminPanelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RegisterProductToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox

#End Region

    ''' <summary>
    ''' Public, so code outside this class can read or set it; it starts False, as does
    ''' factoryInstall.
    ''' </summary>
    Public freezeMDI As Boolean = False
    ''' <summary>
    ''' When True, Dispose skips closing CallLog and StatusLog; because it starts False, both are
    ''' closed by default.
    ''' </summary>
    Private doNotinitialiseLogs As Boolean = False
    Public factoryInstall As Boolean = False
    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' Until InitializeComponent runs, every WithEvents field above is Nothing, so no control may
    ''' be touched before this call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The logs are closed before the base dispose and whatever the disposing argument is, so
        ' this also runs on a Dispose(False) call.
        If Not doNotinitialiseLogs Then
            ' flagClose is set on both logs before either Close call, so both are already marked
            ' when the first one closes.
            CallLog.flagClose = True
            StatusLog.flagClose = True
            CallLog.Close()
            StatusLog.Close()
        End If
        ' Components are released only on an explicit Dispose(True); when components is Nothing
        ' there is nothing to release.
        If disposing AndAlso components IsNot Nothing Then
            ' Any exception from disposing the components is swallowed so that MyBase.Dispose
            ' below still runs.
            Try
                components.Dispose()
            Catch
            End Try
        End If
        ' Called last, so the base Form is torn down only after the logs and components have been
        ' handled.
        MyBase.Dispose(disposing)
    End Sub

End Class
