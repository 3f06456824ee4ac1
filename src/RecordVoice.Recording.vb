Imports System.Timers
Imports VoiceTalk.Common

Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    '---------------------------------------------------------------------------------------------------------'
    '---------------------------------DO NOT MODIFY ANYTHING BELOW--------------------------------------------'
    '---------------------------------------------------------------------------------------------------------'
#Region "Form Controls Events"

    Private Sub CheckkStartRecording_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording.CheckedChanged
        Try
            ' sender is late-bound, so this needs Option Strict Off. A sender without a Checked
            ' member raises an error at run time, which the Catch below logs.
            If sender.Checked = True Then
                ' Yellow marks the group as recording, and Transparent restores it. The colour
                ' follows the box state, not the result of StartRecord.
                grp1.BackColor = Color.Yellow
                ' The time parts are not zero-padded. For example, 9:05:07 gives "9_5_7", so names
                ' do not sort by time. Only the date part uses a fixed "dd_MM_yy" format.
                Me.EditSaveFileName.Text = "Line1(Session_" & Now.Date().ToString("dd_MM_yy") & "@" & Now.Hour().ToString() & "_" & Now.Minute().ToString() & "_" & Now.Second().ToString() & "hrs)"
                ' MainForm here is the form's default instance, so recording runs on that
                ' instance's control. StartRecord reports a False result through ErrorMessages and
                ' returns it, but this handler does not read it, so a refused start raises nothing
                ' and the box stays ticked and yellow.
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

    ''' <summary>
    ''' Box 2 follows the same steps as box 1, on line index 1 with grp2 and EditSaveFileName2. The
    ''' number in each control name is one more than the line index passed on.
    ''' </summary>
    Private Sub CheckkStartRecording2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording2.CheckedChanged
        Try
            If sender.Checked = True Then
                grp2.BackColor = Color.Yellow
                ' In the date format the underscores are literal, and dd, MM and yy each give two
                ' digits. A session started at 14:30:45 gets a name that begins with
                ' Line2(Session_ and the date, and ends with @14_30_45hrs).
                EditSaveFileName2.Text = "Line2(Session_" & Now.Date().ToString("dd_MM_yy") & "@" & Now.Hour().ToString() & "_" & Now.Minute().ToString() & "_" & Now.Second().ToString() & "hrs)"
                ' The name only sits in the text box. If it is given to MainForm.SaveRecording,
                ' that method trims it and writes ProjectFolder\<name>.wav.
                MainForm.StartRecord(1, True)
            Else
                grp2.BackColor = Color.Transparent
                EditSaveFileName2.Text = String.Empty
                MainForm.StartRecord(1, False)
            End If
        Catch ex As Exception
            ' A throw from StartRecord or from the late-bound Checked read ends up here, and the
            ' technical log is its only trace.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & _
                             "Error Message : " & ex.ToString & vbCrLf & vbCrLf & _
                             "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & _
                             "Description   : " & ex.Message & vbCrLf & vbCrLf & _
                             "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & _
                             "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 3 uses line index 2, grp3 and EditSaveFileName3.
    ''' </summary>
    Private Sub CheckkStartRecording3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording3.CheckedChanged
        Try
            ' sender is typed as Object, so Checked is looked up at run time. A sender without a
            ' Checked property throws, and the exception goes to the technical log below.
            If sender.Checked = True Then
                ' The highlight and the file name are set before StartRecord is called. If that
                ' call throws, they stay in place with the box still ticked, and only the
                ' technical log shows the failure.
                grp3.BackColor = Color.Yellow
                ' Hour, minute and second are not zero-padded, but each date field always has two
                ' digits. At 9:05:07 the name ends in "@9_5_7hrs)", and at 14:30:45 it ends in
                ' "@14_30_45hrs)". The line number at the front is the only part that differs
                ' between handlers.
                EditSaveFileName3.Text = "Line3(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                ' StartRecord(2, True) asks the control to start recording the third line. A False
                ' result goes to ErrorMessages inside StartRecord, not to the Catch here.
                MainForm.StartRecord(2, True)
            Else
                grp3.BackColor = Color.Transparent
                ' The name is cleared before the stop call, so it is empty even if stopping
                ' throws.
                EditSaveFileName3.Text = String.Empty
                MainForm.StartRecord(2, False)
            End If
        Catch ex As Exception
            ' Exceptions from the try block are logged and never rethrown, so a failed start or
            ' stop shows up only in the technical log. Each entry holds the full exception text,
            ' its base exception, the message, the name of the failing method and the source, with
            ' a blank line between fields.
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' Box 4 targets line index 3 with grp4 and EditSaveFileName4. The body otherwise matches box
    ''' 3's, including the date and time formatting without parentheses.
    ''' </summary>
    Private Sub CheckkStartRecording4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording4.CheckedChanged
        Try
            If sender.Checked = True Then
                grp4.BackColor = Color.Yellow
                ' Now.Date drops the time of day before formatting, so the dd_MM_yy part depends
                ' only on the day. At 23:59:59 the name still carries that day's date.
                EditSaveFileName4.Text = "Line4(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                ' Ticking an already ticked box does not raise CheckedChanged, so StartRecord(3,
                ' True) runs once for each change from unticked to ticked.
                MainForm.StartRecord(3, True)
            Else
                grp4.BackColor = Color.Transparent
                EditSaveFileName4.Text = String.Empty
                MainForm.StartRecord(3, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 5 uses line index 4, grp5 and EditSaveFileName5.
    ''' </summary>
    Private Sub CheckkStartRecording5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording5.CheckedChanged
        Try
            If sender.Checked = True Then
                grp5.BackColor = Color.Yellow
                EditSaveFileName5.Text = "Line5(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                ' The name is rebuilt on every new tick, so unticking and ticking again replaces
                ' it with a name stamped at the newer time.
                MainForm.StartRecord(4, True)
            Else
                grp5.BackColor = Color.Transparent
                ' Unticking only stops recording and neither saves nor resets the line. On
                ' MainForm, BtnSaveToWaveFile and BtnResetRecordingBuffer do that for the line
                ' picked in ComboRecord.
                EditSaveFileName5.Text = String.Empty
                MainForm.StartRecord(4, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 6 uses line index 5, grp6 and EditSaveFileName6.
    ''' </summary>
    Private Sub CheckkStartRecording6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording6.CheckedChanged
        Try
            If sender.Checked = True Then
                grp6.BackColor = Color.Yellow
                ' The name contains "(", "@" and ")", all of which Windows allows in file names,
                ' so it can serve as a .wav file name as it stands.
                EditSaveFileName6.Text = "Line6(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(5, True)
            Else
                grp6.BackColor = Color.Transparent
                EditSaveFileName6.Text = String.Empty
                MainForm.StartRecord(5, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 7 uses line index 6, grp7 and EditSaveFileName7.
    ''' </summary>
    Private Sub CheckkStartRecording7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording7.CheckedChanged
        Try
            If sender.Checked = True Then
                grp7.BackColor = Color.Yellow
                EditSaveFileName7.Text = "Line7(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                ' Exceptions thrown inside StartRecord, including those from the control call,
                ' reach the Catch below. False results do not.
                MainForm.StartRecord(6, True)
            Else
                grp7.BackColor = Color.Transparent
                EditSaveFileName7.Text = String.Empty
                MainForm.StartRecord(6, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 8 uses line index 7, grp8 and EditSaveFileName8.
    ''' </summary>
    Private Sub CheckkStartRecording8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording8.CheckedChanged
        Try
            If sender.Checked = True Then
                ' The colour change comes before the name and the StartRecord call, so it is the
                ' first visible sign of a tick.
                grp8.BackColor = Color.Yellow
                EditSaveFileName8.Text = "Line8(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(7, True)
            Else
                grp8.BackColor = Color.Transparent
                EditSaveFileName8.Text = String.Empty
                MainForm.StartRecord(7, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 9 uses line index 8, grp9 and EditSaveFileName9.
    ''' </summary>
    Private Sub CheckkStartRecording9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording9.CheckedChanged
        Try
            If sender.Checked = True Then
                grp9.BackColor = Color.Yellow
                EditSaveFileName9.Text = "Line9(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(8, True)
            Else
                grp9.BackColor = Color.Transparent
                EditSaveFileName9.Text = String.Empty
                ' StartRecord(8, False) asks the control to stop recording on index 8, the ninth
                ' line.
                MainForm.StartRecord(8, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 10 uses line index 9, grp10 and EditSaveFileName10. From here the Line prefix has two
    ''' digits, so "Line10(" is one character longer than "Line9(".
    ''' </summary>
    Private Sub CheckkStartRecording10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording10.CheckedChanged
        Try
            If sender.Checked = True Then
                grp10.BackColor = Color.Yellow
                EditSaveFileName10.Text = "Line10(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(9, True)
            Else
                grp10.BackColor = Color.Transparent
                EditSaveFileName10.Text = String.Empty
                MainForm.StartRecord(9, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' Box 11 uses line index 10, grp11 and EditSaveFileName11.
    ''' </summary>
    Private Sub CheckkStartRecording11_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording11.CheckedChanged
        Try
            If sender.Checked = True Then
                grp11.BackColor = Color.Yellow
                EditSaveFileName11.Text = "Line11(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(10, True)
            Else
                grp11.BackColor = Color.Transparent
                EditSaveFileName11.Text = String.Empty
                MainForm.StartRecord(10, False)
            End If

        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try

    End Sub

    ''' <summary>
    ''' Box 12 uses line index 11, grp12 and EditSaveFileName12.
    ''' </summary>
    Private Sub CheckkStartRecording12_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording12.CheckedChanged

        Try
            If sender.Checked = True Then
                grp12.BackColor = Color.Yellow
                EditSaveFileName12.Text = "Line12(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                ' StartRecord(11, True) runs only after the name is set, so the name holds the
                ' moment just before the start was requested.
                MainForm.StartRecord(11, True)
            Else
                grp12.BackColor = Color.Transparent
                EditSaveFileName12.Text = String.Empty
                MainForm.StartRecord(11, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' Box 13 uses line index 12, grp13 and EditSaveFileName13.
    ''' </summary>
    Private Sub CheckkStartRecording13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording13.CheckedChanged
        Try
            If sender.Checked = True Then
                grp13.BackColor = Color.Yellow
                EditSaveFileName13.Text = "Line13(Session_" & Now.Date.ToString("dd_MM_yy") & "@" & Now.Hour.ToString & "_" & Now.Minute.ToString & "_" & Now.Second.ToString & "hrs)"
                MainForm.StartRecord(12, True)
            Else
                grp13.BackColor = Color.Transparent
                EditSaveFileName13.Text = String.Empty
                MainForm.StartRecord(12, False)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try


    End Sub

    ''' <summary>
    ''' Box 14 uses line index 13, grp14 and EditSaveFileName14.
    ''' </summary>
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
    ''' <summary>
    ''' Box 15 uses line index 14, grp15 and EditSaveFileName15.
    ''' </summary>
    Private Sub CheckkStartRecording15_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckkStartRecording15.CheckedChanged
        Try
            If sender.Checked = True Then
                grp15.BackColor = Color.Yellow
                ' Here ToString() has parentheses, as in box 14. With or without them, the same
                ' text results.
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
    ''' <summary>
    ''' Box 16 is the last: line index 15, grp16 and EditSaveFileName16. No handler here passes a
    ''' line index above 15.
    ''' </summary>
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
            ' Like every handler here, this Catch logs the exception and does not rethrow it. A
            ' failure on one box therefore leaves the other fifteen boxes and their lines as they
            ' were.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

#End Region

End Class
