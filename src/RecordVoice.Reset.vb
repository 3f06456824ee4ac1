Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handlers for reset buttons 1 to 10 share one pattern: button N calls MainForm.Reset with N -
    ''' 1 and clears the background of group box grpN, so button 1 passes 0 and clears grp1. Unlike
    ''' buttons 11 to 16, these ten write no click entry to the log; only a failure is logged.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer.Click
        Try
            ' Reset is called before the colour change, so if it throws, the Catch skips the next
            ' line and grp1 keeps the green or red status that a save handler gave it.
            MainForm.Reset(0)
            ' Transparent undoes the Green or Red set by BtnSaveToWaveFile_Click. Nothing here
            ' touches RecordingsListForPlayback, so a row queued by an earlier successful save of
            ' this line stays in the playback table after the reset.
            grp1.BackColor = Color.Transparent
        Catch ex As Exception
            ' The exception is logged through Common.LoggerTech and swallowed, so the user sees no
            ' dialog. The entry holds the exception text, base exception, message, target method
            ' name and source, with blank lines between them.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 2 drives line index 1 and group box grp2. The button number, the index and the group
    ''' box must change together when lines are added or renumbered.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer2.Click
        Try
            ' Index 1 here is the same index BtnSaveToWaveFile2_Click passes to SaveRecording, so
            ' both buttons act on the same line.
            MainForm.Reset(1)
            grp2.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 3 follows the same pattern with index 2 and grp3. If Reset throws, grp3 stays at the
    ''' colour it had.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer3.Click
        Try
            MainForm.Reset(2)
            grp3.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 4 resets index 3. Its save counterpart, BtnSaveToWaveFile4_Click, uses the same index
    ''' 3 and group box grp4.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer4.Click
        Try
            MainForm.Reset(3)
            grp4.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 5 resets index 4 and clears grp5. For example, a group shown green after a save turns
    ''' transparent once Reset(4) returns without throwing.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer5.Click
        Try
            MainForm.Reset(4)
            grp5.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 6 resets index 5; only the colour change depends on Reset returning normally.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer6.Click
        Try
            MainForm.Reset(5)
            grp6.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub
    ''' <summary>
    ''' Button 7 maps to index 6 and grp7, still with no click entry in the log.
    ''' </summary>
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
    ''' <summary>
    ''' Button 10 maps to index 9 and grp10 and is the last reset handler that writes no click
    ''' entry; from button 11 on, each click is logged first.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer10.Click
        Try
            MainForm.Reset(9)
            grp10.BackColor = Color.Transparent
        Catch ex As Exception
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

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

    ''' <summary>
    ''' Button 12 follows the logged pattern of button 11, with index 11 and grp12: the press is
    ''' logged, then Reset runs, then the colour is cleared.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer12.Click
        ' The entry records the button's text and name and its parent container's text and name,
        ' so a log reader can tell which line's reset was pressed.
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            ' Index 11 is shared with BtnSaveToWaveFile12_Click, which saves and queues line index
            ' 11.
            MainForm.Reset(11)
            grp12.BackColor = Color.Transparent
        Catch ex As Exception
            ' Because the press entry is written first, a failed reset shows in the log as a press
            ' entry followed by an error entry.
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Button 13 resets index 12 and clears grp13 after logging the press.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer13.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(12)
            grp13.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Button 14 resets index 13 and clears grp14, in the same log-first order.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer14.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(13)
            grp14.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Button 15 resets index 14 and clears grp15.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer15.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(14)
            grp15.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Button 16 is the last line and passes index 15, the highest index used by these reset and
    ''' save handlers.
    ''' </summary>
    Private Sub BtnResetRecordingBuffer16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnResetRecordingBuffer16.Click
        LoggerTech("Command Squence" + vbCrLf + vbCrLf + "Button Face Text  : " + sender.Text.ToString + vbCrLf + "Button Name       : " + sender.Name.ToString + vbCrLf + "Parent Face Text  :" + sender.Parent.Text + vbCrLf + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf)
        Try
            MainForm.Reset(15)
            ' grp16 is cleared only when Reset(15) returns. A line whose save failed stays red
            ' until a reset succeeds or another save turns it green.
            grp16.BackColor = Color.Transparent
        Catch ex As Exception
            LoggerTech("Internal Error" + vbCrLf + vbCrLf + "Error Message : " + ex.ToString + vbCrLf + vbCrLf + "Base Exception: " + ex.GetBaseException.ToString + vbCrLf + vbCrLf + "Description   : " + ex.Message + vbCrLf + vbCrLf + "Target Method : " + ex.TargetSite.Name + vbCrLf + vbCrLf + "Source Project: " + ex.Source + vbCrLf)
        End Try
    End Sub

End Class
