Imports System.Data.SqlClient

Partial Public Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box drives one line: ticking dials that line's number and logs to the status list,
    ''' unticking hangs it up. Setting Checked from code fires this too and places or ends a call.
    ''' </summary>
    Private Sub chkRP4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP4.CheckedChanged
        If sender.Checked = True Then
            MainForm.Dial(4, "123", MainForm.ListStatusLog)
        Else
            MainForm.HangUp(4)
        End If
    End Sub

    Private Sub chkRP5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP5.CheckedChanged
        If sender.Checked = True Then
            MainForm.Dial(5, "124", MainForm.ListStatusLog)
        Else
            MainForm.HangUp(5)
        End If
    End Sub

    Private Sub chkRP6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP6.CheckedChanged
        If sender.Checked = True Then
            MainForm.Dial(6, "125", MainForm.ListStatusLog)
        Else
            MainForm.HangUp(6)
        End If
    End Sub

    ''' <summary>
    ''' The toolbar button and Index menu pass the same form Name and Text, so both open the same
    ''' help pane.
    ''' </summary>
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click, HelpMenu.Click
        Common.LaunchHelp(New helpPane(Me.Name, Me.Text), Me, False)
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Common.LaunchHelp(New helpPane(Me.Name, Me.Text), Me, False)
    End Sub

End Class
