Imports AxVAXSIPUSERAGENTOCXLib
Imports System.Math
Imports System.Data.OleDb

Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    Private Sub CheckkStartRecording14_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording14.CheckedChanged
        Try
            ' The sender is read late-bound as Object, which compiles only with Option Strict Off.
            ' It assumes the sender exposes Checked.
            If sender.Checked = True Then
                grp14.BackColor = Color.Yellow
                ' Hour, minute and second are not zero-padded, and the date uses two-digit parts.
                ' A session started at 9:05:07 gets "@9_5_7hrs)" after the date. Each part reads
                ' Now separately rather than from one captured value.
                EditSaveFileName14.Text = "Line14(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString() & "_" & Now.Minute.ToString() & "_" & Now.Second.ToString() & "hrs)"
                MainForm.StartRecord(13, True)
            Else
                grp14.BackColor = Color.Transparent
                EditSaveFileName14.Text = String.Empty
                ' Unchecking stops recording on the same zero-based line and clears the session
                ' name. A save that reads this box afterwards gets an empty string.
                MainForm.StartRecord(13, False)
            End If
        Catch ex As Exception
            ' Logs the full exception, its innermost cause, the message, the throwing method and
            ' the source. The handler then returns, leaving colour and name as far as they had
            ' been set.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub CheckkStartRecording15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording15.CheckedChanged
        Try
            If sender.Checked = True Then
                grp15.BackColor = Color.Yellow
                EditSaveFileName15.Text = "Line15(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString() & "_" & Now.Minute.ToString() & "_" & Now.Second.ToString() & "hrs)"
                MainForm.StartRecord(14, True)
            Else
                grp15.BackColor = Color.Transparent
                EditSaveFileName15.Text = String.Empty
                MainForm.StartRecord(14, False)
            End If
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub CheckkStartRecording16_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording16.CheckedChanged
        Try
            If sender.Checked = True Then
                grp16.BackColor = Color.Yellow
                EditSaveFileName16.Text = "Line16(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString() & "_" & Now.Minute.ToString() & "_" & Now.Second.ToString() & "hrs)"
                MainForm.StartRecord(15, True)
            Else
                grp16.BackColor = Color.Transparent
                EditSaveFileName16.Text = String.Empty
                MainForm.StartRecord(15, False)
            End If
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

#Region "Save to 'Wave' file buttons code"
    Private Sub BtnSaveToWaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile.Click
        ' The press is logged before the Try, so it is recorded even when the save throws. An
        ' exception raised while building this entry is outside the Catch. It reads Text, Name and
        ' Parent late-bound from the sender.
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                    "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                    "Button Name       : " & sender.Name.ToString & vbCrLf & _
                    "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                    "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            ' Save button N passes line index N - 1 and the session name typed or generated in its
            ' own text box. The playback entry below reuses the same index and name.
            Dim Result As Boolean = MainForm.SaveRecording(0, EditSaveFileName.Text)
            ' This single-line If runs both statements after Then only when the save succeeded, so
            ' a recording is added to the playback table only after it was written. A False result
            ' only turns the group red. An exception leaves the colour as it was and goes to the
            ' Catch.
            If Result Then grp1.BackColor = Color.Green : AddRecordingToPlaybackTable(0, EditSaveFileName.Text) Else grp1.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile2.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                   "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                   "Button Name       : " & sender.Name.ToString & vbCrLf & _
                   "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                   "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(1, EditSaveFileName2.Text)
            If Result Then grp2.BackColor = Color.Green : AddRecordingToPlaybackTable(1, EditSaveFileName2.Text) Else grp2.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile3.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                  "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                  "Button Name       : " & sender.Name.ToString & vbCrLf & _
                  "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                  "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(2, EditSaveFileName3.Text)
            If Result Then grp3.BackColor = Color.Green : AddRecordingToPlaybackTable(2, EditSaveFileName3.Text) Else grp3.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile4.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                  "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                  "Button Name       : " & sender.Name.ToString & vbCrLf & _
                  "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                  "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(3, EditSaveFileName4.Text)
            If Result Then grp4.BackColor = Color.Green : AddRecordingToPlaybackTable(3, EditSaveFileName4.Text) Else grp4.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile5.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                  "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                  "Button Name       : " & sender.Name.ToString & vbCrLf & _
                  "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                  "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(4, EditSaveFileName5.Text)
            If Result Then grp5.BackColor = Color.Green : AddRecordingToPlaybackTable(4, EditSaveFileName5.Text) Else grp5.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile6.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                 "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                 "Button Name       : " & sender.Name.ToString & vbCrLf & _
                 "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                 "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(5, EditSaveFileName6.Text)
            If Result Then grp6.BackColor = Color.Green : AddRecordingToPlaybackTable(5, EditSaveFileName6.Text) Else grp6.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    Private Sub BtnSaveToWaveFile7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile7.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                  "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                  "Button Name       : " & sender.Name.ToString & vbCrLf & _
                  "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                  "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(6, EditSaveFileName7.Text)
            If Result Then grp7.BackColor = Color.Green : AddRecordingToPlaybackTable(6, EditSaveFileName7.Text) Else grp7.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
#End Region

End Class
