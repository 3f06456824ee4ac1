''' <summary>
''' Form whose load ticks the line-status menu item and checkbox on the VoiceTalkMDI default
''' instance.
''' </summary>
Public Class CallLog
    Public flagClose As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CallLog_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        VoiceTalkMDI.LineStatusLogToolStripMenuItem.Checked = True
        VoiceTalkMDI.chkLineStatus.Checked = True
    End Sub
End Class
