Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    Private Sub BtnResetRecordingBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer.Click
        Try
            MainForm.Reset(0)
            grp1.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer2.Click
        Try
            MainForm.Reset(1)
            grp2.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer3.Click
        Try
            MainForm.Reset(2)
            grp3.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer4.Click
        Try
            MainForm.Reset(3)
            grp4.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer5.Click
        Try
            MainForm.Reset(4)
            grp5.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer6.Click
        Try
            MainForm.Reset(5)
            grp6.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer7.Click
        Try
            MainForm.Reset(6)
            grp7.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer8.Click
        Try
            MainForm.Reset(7)
            grp8.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer9.Click
        Try
            MainForm.Reset(8)
            grp9.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnResetRecordingBuffer10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer10.Click
        Try
            MainForm.Reset(9)
            grp10.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile8.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(7, EditSaveFileName8.Text)
            If Result Then grp8.BackColor = Color.Green : AddRecordingToPlaybackTable(7, EditSaveFileName8.Text) Else grp8.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile9.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(8, EditSaveFileName9.Text)
            If Result Then grp9.BackColor = Color.Green : AddRecordingToPlaybackTable(8, EditSaveFileName9.Text) Else grp9.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile10.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(9, EditSaveFileName10.Text)
            If Result Then grp10.BackColor = Color.Green : AddRecordingToPlaybackTable(9, EditSaveFileName10.Text) Else grp10.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile11.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(10, EditSaveFileName11.Text)
            If Result Then grp11.BackColor = Color.Green : AddRecordingToPlaybackTable(10, EditSaveFileName11.Text) Else grp11.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile12.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(11, EditSaveFileName12.Text)
            If Result Then grp12.BackColor = Color.Green : AddRecordingToPlaybackTable(11, EditSaveFileName12.Text) Else grp12.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile13.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(12, EditSaveFileName13.Text)
            If Result Then grp13.BackColor = Color.Green : AddRecordingToPlaybackTable(12, EditSaveFileName13.Text) Else grp13.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile14.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(13, EditSaveFileName14.Text)
            If Result Then grp14.BackColor = Color.Green : AddRecordingToPlaybackTable(13, EditSaveFileName14.Text) Else grp14.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile15.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(14, EditSaveFileName15.Text)
            If Result Then grp15.BackColor = Color.Green : AddRecordingToPlaybackTable(14, EditSaveFileName15.Text) Else grp15.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile16.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(15, EditSaveFileName16.Text)
            If Result Then grp16.BackColor = Color.Green : AddRecordingToPlaybackTable(15, EditSaveFileName16.Text) Else grp16.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
End Class
