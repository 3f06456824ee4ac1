Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Buttons 11 to 16 pass 10 to 15 to MainForm.Reset, so each reset index is one less than the
    ''' button number; keep that offset when adding or renumbering lines.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer11.Click
        ' The click is logged before the Try, so it is recorded even when the reset fails. sender
        ' is declared as Object, so Text, Name and Parent are resolved by late binding at run time
        ' and need a control that has a parent.
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            ' Reset runs before the highlight is cleared; if it throws, the Catch skips the colour
            ' change and the group box stays highlighted for a line whose reset failed.
            MainForm.Reset(10)
            grp11.BackColor = Color.Transparent
        Catch ex As Exception
            ' Failures are only logged and then swallowed, so the user sees no error dialog and
            ' the click has no further effect.
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    Private Sub BtnResetRecordingBuffer12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer12.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(11)
            grp12.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    Private Sub BtnResetRecordingBuffer13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer13.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(12)
            grp13.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    Private Sub BtnResetRecordingBuffer14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer14.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(13)
            grp14.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    Private Sub BtnResetRecordingBuffer15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer15.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(14)
            grp15.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    Private Sub BtnResetRecordingBuffer16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer16.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(15)
            grp16.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub


    ''' <summary>
    ''' Queues a finished recording for playback. On any error the row is not added and the failure
    ''' is only logged.
    ''' </summary>
    Private Sub AddRecordingToPlaybackTable(ByVal LineNo As Integer, ByVal RecordingFileName As String)
        Try
            Dim DataRow As DataRow
            DataRow = RecordingsListForPlayback.NewRow
            ' The index is the row count before the add, so rows get 0, 1, 2 and so on; it matches
            ' the row position only while rows are appended and never removed.
            DataRow.Item("RecordingIndex") = RecordingsListForPlayback.Rows.Count()
            DataRow.Item("LineNo") = LineNo
            DataRow.Item("RecordingFileName") = RecordingFileName
            RecordingsListForPlayback.Rows.Add(DataRow)
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub


End Class
