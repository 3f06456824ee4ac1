''' <summary>
''' Form that shows a list of session status entries. Its clear button writes a technical log entry
''' describing the click and then empties the list. Loading the form marks the matching menu item
''' and check box on VoiceTalkMDI as checked.
''' </summary>
Public Class StatusLog
    Public flagClose As Boolean = False
    Private Sub BtnClearLog_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClearLog.Click
        ' The click is logged before the list is cleared. The entry uses the text and name of the
        ' sender and of its parent, read through late binding, so the sender must be a control
        ' that has a parent.
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                               "Button Face Text  : " + sender.Text.ToString & vbNewLine & _
                               "Button Name       : " + sender.Name.ToString & vbNewLine & _
                               "Parent Face Text  :" + sender.Parent.Text + vbNewLine & _
                               "Parent Name       : " + sender.Parent.Name.ToString & vbNewLine)
        Try
            ListStatusLog.Items.Clear()
        Catch ex As Exception
            ' A failure while clearing is not shown to the user. It goes to the same technical log
            ' with the full exception, its base exception, the message, the failing method's name
            ' and the source.
            LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                         "Error Message : " + ex.ToString & vbNewLine & vbNewLine & _
                         "Base Exception: " + ex.GetBaseException.ToString & vbNewLine & vbNewLine & _
                         "Description   : " + ex.Message & vbNewLine & vbNewLine & _
                         "Target Method : " + ex.TargetSite.Name & vbNewLine & vbNewLine & _
                         "Source Project: " + ex.Source & vbNewLine)
        End Try


    End Sub

    Private Sub StatusLog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Both indicators on the parent window are set when the form loads, so they match the open
        ' log.
        VoiceTalkMDI.SessionStatusLogToolStripMenuItem.Checked = True
        VoiceTalkMDI.chkSessionStatus.Checked = True
    End Sub
End Class
