Imports System.Data.SqlClient

Partial Public Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each box drives one line: ticking dials that line's number and logs to the status list,
    ''' unticking hangs it up. Setting Checked from code fires this too and places or ends a call.
    ''' </summary>
    Private Sub chkRP1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP1.CheckedChanged
        ' sender is typed Object, so Checked is looked up late-bound at run time. The handler is
        ' wired only to chkRP1, so sender is always that box.
        If sender.Checked = True Then
            MainForm.Dial(1, "120", MainForm.ListStatusLog)
        Else
            ' HangUp is called for the same line index that Dial used, whether or not a call is up
            ' on it.
            MainForm.HangUp(1)
        End If
    End Sub

    Private Sub chkRP2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP2.CheckedChanged
        If sender.Checked = True Then
            MainForm.Dial(2, "121", MainForm.ListStatusLog)
        Else
            MainForm.HangUp(2)
        End If
    End Sub

    Private Sub chkRP3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRP3.CheckedChanged
        If sender.Checked = True Then
            MainForm.Dial(3, "122", MainForm.ListStatusLog)
        Else
            MainForm.HangUp(3)
        End If
    End Sub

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

End Class
