Partial Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    Friend WithEvents grbRP As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnVolume As System.Windows.Forms.Button
    Private WithEvents MicProgBar As System.Windows.Forms.ProgressBar
    Private WithEvents SpkProgBar As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents btnHangUpCall As System.Windows.Forms.Button
    Friend WithEvents btnDialCall As System.Windows.Forms.Button
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents BtnClearLog As System.Windows.Forms.Button
    Public WithEvents ListStatusLog As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkUser16 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser15 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser14 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser13 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser12 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser11 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser10 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser9 As System.Windows.Forms.CheckBox
    Friend WithEvents ListViewLineStatus1 As System.Windows.Forms.ListView
    Friend WithEvents chkUser8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser7 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkUser1 As System.Windows.Forms.CheckBox
    Friend WithEvents TimerTick As System.Windows.Forms.Timer
    Friend WithEvents ProgressTimer As System.Windows.Forms.Timer
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents CheckPlayRingTone As System.Windows.Forms.CheckBox
    Public WithEvents ComboIncomingCall As System.Windows.Forms.ComboBox
    Public WithEvents ListIncomingCallIds As System.Windows.Forms.ListBox
    Public WithEvents ListIncomingCall As System.Windows.Forms.ListBox
    Public WithEvents BtnReject As System.Windows.Forms.Button
    Public WithEvents BtnAccept As System.Windows.Forms.Button
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents VaxSIPUserAgentOCX As AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
End Class
