Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents grp15 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording15 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer15 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName15 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile15 As System.Windows.Forms.Button
    Public WithEvents Label9 As System.Windows.Forms.Label
    Public WithEvents grp14 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording14 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer14 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName14 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile14 As System.Windows.Forms.Button
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents grp13 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording13 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer13 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName13 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile13 As System.Windows.Forms.Button
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents grp12 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording12 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer12 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName12 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile12 As System.Windows.Forms.Button
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents grp11 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording11 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer11 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName11 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile11 As System.Windows.Forms.Button
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents grp10 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording10 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer10 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName10 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile10 As System.Windows.Forms.Button
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents grp9 As System.Windows.Forms.GroupBox
    Public WithEvents CheckkStartRecording9 As System.Windows.Forms.CheckBox
    Public WithEvents BtnResetRecordingBuffer9 As System.Windows.Forms.Button
    Public WithEvents EditSaveFileName9 As System.Windows.Forms.TextBox
    Public WithEvents BtnSaveToWaveFile9 As System.Windows.Forms.Button
    Public WithEvents Label15 As System.Windows.Forms.Label

    '---------------------------------------------------------------------------------------------------------'
    '---------------------------------DO NOT MODIFY ANYTHING BELOW--------------------------------------------'
    '---------------------------------------------------------------------------------------------------------'
#Region "Form Controls Events"

    Private Sub CheckkStartRecording_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording.CheckedChanged
        Try
            ' sender is late-bound, so this needs Option Strict Off. A sender without a Checked
            ' member raises an error at run time, which the Catch below logs.
            If sender.Checked = True Then
                grp1.BackColor = Color.Yellow
                ' The time parts are not zero-padded. For example, 9:05:07 gives "9_5_7", so names
                ' do not sort by time. Only the date part uses a fixed "dd_MM_yy" format.
                Me.EditSaveFileName.Text = "Line1(Session_" & Now.Date().ToString("dd_MM_yy") & "@" & Now.Hour().ToString() & "_" & Now.Minute().ToString() & "_" & Now.Second().ToString() & "hrs)"
                MainForm.StartRecord(0, True)
            Else
                grp1.BackColor = Color.Transparent
                EditSaveFileName.Text = String.Empty
                ' On untick, the name is cleared before recording stops.
                MainForm.StartRecord(0, False)
            End If
        Catch ex As Exception
            ' Errors are logged and not rethrown, so the box keeps its new state. If StartRecord
            ' fails, the highlight and file name already set stay as they are.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                             "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                             "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & _
                             "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                             "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                             "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub CheckkStartRecording2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording2.CheckedChanged
        Try
            If sender.Checked = True Then
                grp2.BackColor = Color.Yellow
                EditSaveFileName2.Text = "Line2(Session_" & Now.Date().ToString("dd_MM_yy") & "@" & Now.Hour().ToString() & "_" & Now.Minute().ToString() & "_" & Now.Second().ToString() & "hrs)"
                MainForm.StartRecord(1, True)
            Else
                grp2.BackColor = Color.Transparent
                EditSaveFileName2.Text = String.Empty
                MainForm.StartRecord(1, False)
            End If
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                             "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                             "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & _
                             "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                             "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                             "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub


#End Region

End Class
