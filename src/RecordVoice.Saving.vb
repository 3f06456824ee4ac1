Imports AxVAXSIPUSERAGENTOCXLib
Imports System.Math
Imports System.Data.OleDb

Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

#Region "Save to 'Wave' file buttons code"
    ''' <summary>
    ''' Save buttons 1 to 7 share this shape: log the press, call MainForm.SaveRecording with the
    ''' zero-based line index and the text of the matching EditSaveFileName box, then either colour
    ''' the group box green and queue the recording, or colour it red. For example, button 3 saves
    ''' index 2 under EditSaveFileName3.Text and, on success, adds a row with LineNo 2.
    ''' </summary>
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
            ' An exception from SaveRecording or from a colour change lands here and is only
            ' logged. AddRecordingToPlaybackTable catches its own errors, so if queuing fails, the
            ' group still stays green.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 2 saves index 1 using EditSaveFileName2.Text and reports into grp2. The name box, the
    ''' index and the group box must stay paired when lines are renumbered.
    ''' </summary>
    Private Sub BtnSaveToWaveFile2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile2.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                   "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                   "Button Name       : " & sender.Name.ToString & vbCrLf & _
                   "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                   "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            ' Result is False when SaveRecording reports failure; that path turns grp2 red and
            ' queues nothing.
            Dim Result As Boolean = MainForm.SaveRecording(1, EditSaveFileName2.Text)
            If Result Then grp2.BackColor = Color.Green : AddRecordingToPlaybackTable(1, EditSaveFileName2.Text) Else grp2.BackColor = Color.Red
        Catch ex As Exception
            ' The Catch does not change the colour, so after an exception grp2 keeps whatever
            ' colour it had, such as green from an earlier save.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 3 saves index 2 from EditSaveFileName3.Text into grp3.
    ''' </summary>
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
    ''' <summary>
    ''' Button 4 saves index 3 from EditSaveFileName4.Text. BtnResetRecordingBuffer4_Click resets
    ''' the same index and clears the colour set here.
    ''' </summary>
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
    ''' <summary>
    ''' Button 5 saves index 4 from EditSaveFileName5.Text into grp5.
    ''' </summary>
    Private Sub BtnSaveToWaveFile5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile5.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                  "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                  "Button Name       : " & sender.Name.ToString & vbCrLf & _
                  "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                  "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(4, EditSaveFileName5.Text)
            ' The name is passed exactly as typed, with no trimming or empty check here. Whatever
            ' SaveRecording returns for it alone picks green or red.
            If Result Then grp5.BackColor = Color.Green : AddRecordingToPlaybackTable(4, EditSaveFileName5.Text) Else grp5.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 6 saves index 5 from EditSaveFileName6.Text into grp6.
    ''' </summary>
    Private Sub BtnSaveToWaveFile6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile6.Click
        Common.LoggerTech("Command Squence" & vbCrLf & vbCrLf & _
                 "Button Face Text  : " & sender.Text.ToString & vbCrLf & _
                 "Button Name       : " & sender.Name.ToString & vbCrLf & _
                 "Parent Face Text  :" & sender.Parent.Text & vbCrLf & _
                 "Parent Name       : " & sender.Parent.Name.ToString & vbCrLf)
        Try
            Dim Result As Boolean = MainForm.SaveRecording(5, EditSaveFileName6.Text)
            ' Result is read once, and the Else on this single line covers only the red colour,
            ' never the playback row.
            If Result Then grp6.BackColor = Color.Green : AddRecordingToPlaybackTable(5, EditSaveFileName6.Text) Else grp6.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 7 saves index 6 and is the last save handler that logs the press before the Try.
    ''' </summary>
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
    ''' <summary>
    ''' Buttons 8 to 16 save indexes 7 to 15 without a press entry in the log. Only an exception is
    ''' logged, so a red group on these lines leaves no log trace of the attempt.
    ''' </summary>
    Private Sub BtnSaveToWaveFile8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile8.Click
        ' These handlers never read sender, so unlike buttons 1 to 7 nothing in them runs outside
        ' the Try.
        Try
            Dim Result As Boolean = MainForm.SaveRecording(7, EditSaveFileName8.Text)
            ' Button 8 reports into grp8 and, on success, queues a row with LineNo 7.
            If Result Then grp8.BackColor = Color.Green : AddRecordingToPlaybackTable(7, EditSaveFileName8.Text) Else grp8.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 9 saves index 8 from EditSaveFileName9.Text into grp9.
    ''' </summary>
    Private Sub BtnSaveToWaveFile9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile9.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(8, EditSaveFileName9.Text)
            If Result Then grp9.BackColor = Color.Green : AddRecordingToPlaybackTable(8, EditSaveFileName9.Text) Else grp9.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 10 saves index 9 from EditSaveFileName10.Text into grp10.
    ''' </summary>
    Private Sub BtnSaveToWaveFile10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile10.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(9, EditSaveFileName10.Text)
            If Result Then grp10.BackColor = Color.Green : AddRecordingToPlaybackTable(9, EditSaveFileName10.Text) Else grp10.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 11 saves index 10 from EditSaveFileName11.Text, the same index
    ''' BtnResetRecordingBuffer11_Click passes to Reset.
    ''' </summary>
    Private Sub BtnSaveToWaveFile11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile11.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(10, EditSaveFileName11.Text)
            If Result Then grp11.BackColor = Color.Green : AddRecordingToPlaybackTable(10, EditSaveFileName11.Text) Else grp11.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 12 saves index 11 from EditSaveFileName12.Text into grp12.
    ''' </summary>
    Private Sub BtnSaveToWaveFile12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile12.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(11, EditSaveFileName12.Text)
            If Result Then grp12.BackColor = Color.Green : AddRecordingToPlaybackTable(11, EditSaveFileName12.Text) Else grp12.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 13 saves index 12 from EditSaveFileName13.Text into grp13.
    ''' </summary>
    Private Sub BtnSaveToWaveFile13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile13.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(12, EditSaveFileName13.Text)
            If Result Then grp13.BackColor = Color.Green : AddRecordingToPlaybackTable(12, EditSaveFileName13.Text) Else grp13.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 14 saves index 13 from EditSaveFileName14.Text into grp14.
    ''' </summary>
    Private Sub BtnSaveToWaveFile14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile14.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(13, EditSaveFileName14.Text)
            If Result Then grp14.BackColor = Color.Green : AddRecordingToPlaybackTable(13, EditSaveFileName14.Text) Else grp14.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 15 saves index 14 from EditSaveFileName15.Text into grp15.
    ''' </summary>
    Private Sub BtnSaveToWaveFile15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile15.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(14, EditSaveFileName15.Text)
            If Result Then grp15.BackColor = Color.Green : AddRecordingToPlaybackTable(14, EditSaveFileName15.Text) Else grp15.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 16 saves index 15, the highest line index these handlers pass to SaveRecording and
    ''' store as LineNo.
    ''' </summary>
    Private Sub BtnSaveToWaveFile16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSaveToWaveFile16.Click
        Try
            Dim Result As Boolean = MainForm.SaveRecording(15, EditSaveFileName16.Text)
            ' On success, grp16 turns green and a row with LineNo 15 is appended; on a False
            ' result, grp16 turns red and the table is unchanged.
            If Result Then grp16.BackColor = Color.Green : AddRecordingToPlaybackTable(15, EditSaveFileName16.Text) Else grp16.BackColor = Color.Red
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Queues a finished recording for playback. On any error the row is not added and the failure
    ''' is only logged.
    ''' </summary>
    Private Sub AddRecordingToPlaybackTable(ByVal LineNo As Integer, ByVal RecordingFileName As String)
        Try
            Dim Row As DataRow
            ' NewRow builds a detached row with the table's columns, so RecordingsListForPlayback
            ' must already define RecordingIndex, LineNo and RecordingFileName. A missing column
            ' throws on the matching Item assignment below, and the error goes to the Catch.
            Row = RecordingsListForPlayback.NewRow
            ' The index is the row count before the add, so rows get 0, 1, 2 and so on; it matches
            ' the row position only while rows are appended and never removed.
            Row.Item("RecordingIndex") = RecordingsListForPlayback.Rows.Count()
            ' LineNo holds the zero-based index the handler passed, so a save from button 4 stores
            ' 3.
            Row.Item("LineNo") = LineNo
            ' The stored file name is the text box value at the time of the press; later edits to
            ' the box do not change this row.
            Row.Item("RecordingFileName") = RecordingFileName
            RecordingsListForPlayback.Rows.Add(Row)
        Catch ex As Exception
            ' LoggerTech is called here without the Common prefix that the save handlers use. The
            ' error is only logged, and the calling handler has already coloured its group green.
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

End Class
