<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSessionSetup
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            'Hide the form not close the form
            Me.Visible = False
            VoiceTalkMDI.LinesTBMenu.Checked = False
            VoiceTalkMDI.chkLines.Checked = False
        Catch
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ListViewLineStatus1 As System.Windows.Forms.ListView
    Friend WithEvents chkUser8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser7 As System.Windows.Forms.CheckBox
    Friend WithEvents btnHangUpCall As System.Windows.Forms.Button
    Friend WithEvents btnDialCall As System.Windows.Forms.Button
    Friend WithEvents chkUser6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser9 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TimerTick As System.Windows.Forms.Timer
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
    Friend WithEvents VaxSIPUserAgentOCX As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
    Friend WithEvents pbCalling1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling8 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling7 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling6 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling5 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling3 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling2 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling16 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling15 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling14 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling13 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling12 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling11 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling10 As System.Windows.Forms.PictureBox
    Friend WithEvents pbCalling9 As System.Windows.Forms.PictureBox
    Friend WithEvents btnCall16 As System.Windows.Forms.Button
    Friend WithEvents btnHP16 As System.Windows.Forms.Button
    Friend WithEvents btnCall15 As System.Windows.Forms.Button
    Friend WithEvents btnHP15 As System.Windows.Forms.Button
    Friend WithEvents btnCall14 As System.Windows.Forms.Button
    Friend WithEvents btnHP14 As System.Windows.Forms.Button
    Friend WithEvents btnCall13 As System.Windows.Forms.Button
    Friend WithEvents btnHP13 As System.Windows.Forms.Button
    Friend WithEvents btnCall12 As System.Windows.Forms.Button
    Friend WithEvents btnHP12 As System.Windows.Forms.Button
    Friend WithEvents btnCall11 As System.Windows.Forms.Button
    Friend WithEvents btnHP11 As System.Windows.Forms.Button
    Friend WithEvents btnCall10 As System.Windows.Forms.Button
    Friend WithEvents btnHP10 As System.Windows.Forms.Button
    Friend WithEvents btnCall9 As System.Windows.Forms.Button
    Friend WithEvents btnHP9 As System.Windows.Forms.Button
    Friend WithEvents btnCall8 As System.Windows.Forms.Button
    Friend WithEvents btnHP8 As System.Windows.Forms.Button
    Friend WithEvents btnCall7 As System.Windows.Forms.Button
    Friend WithEvents btnHP7 As System.Windows.Forms.Button
    Friend WithEvents btnCall6 As System.Windows.Forms.Button
    Friend WithEvents btnHP6 As System.Windows.Forms.Button
    Friend WithEvents btnCall5 As System.Windows.Forms.Button
    Friend WithEvents btnHP5 As System.Windows.Forms.Button
    Friend WithEvents btnCall4 As System.Windows.Forms.Button
    Friend WithEvents btnHP4 As System.Windows.Forms.Button
    Friend WithEvents btnCall3 As System.Windows.Forms.Button
    Friend WithEvents btnHP3 As System.Windows.Forms.Button
    Friend WithEvents btnCall2 As System.Windows.Forms.Button
    Friend WithEvents btnHP2 As System.Windows.Forms.Button
    Friend WithEvents btnCall1 As System.Windows.Forms.Button
    Friend WithEvents btnHP1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnVolume As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
End Class
