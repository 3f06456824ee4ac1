' Places and ends calls for sixteen numbered rows on the session setup form, each row made of a
' checkbox chkUserN, an indicator pbCallingN and the per-row buttons btnCallN and btnHPN. Row N
' always uses slot N-1 in MainForm.Dial and MainForm.HangUp, and Dial also gets the text of 100
' plus N. Dial paths enable the indicator, turn it yellow and tick the box; hang-up paths disable
' it, make it transparent and untick the box, so the ticked boxes are what HangupAll later reads
' to choose rows. The bulk buttons act on whichever boxes are ticked, while the per-row buttons
' act on the control that raised the click. Each handler wraps its work in a Try that logs any
' exception through LoggerTech instead of letting it escape.
Imports System.Net.Sockets
Imports System.Drawing.Color
Imports System.Data.SqlClient

Partial Public Class frmSessionSetup
    Inherits System.Windows.Forms.Form

#Region " VARIABLES & DECALRATION & OBJECTS"

#End Region

#Region " EVENT HANDLERS "

#Region " BUTTON CLICK EVENTS "

    ''' <summary>
    ''' Dials every row whose box is ticked when the click arrives, in row order 1 to 16, then
    ''' starts ProgressTimer. Each row is tested on its own, so with boxes 2 and 5 ticked it calls
    ''' Dial(1, "102") and then Dial(4, "105"). With no box ticked it makes no Dial call but still
    ''' starts the timer.
    ''' </summary>
    Private Sub btnDialCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDialCall.Click
        ' The click is logged before the Try, reading Text, Name and Parent through late binding
        ' on sender, so a failure while building this entry, such as a sender with no Parent, is
        ' not caught by this handler.
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                     "Button Face Text  : " & sender.Text.ToString & vbNewLine & _
                     "Button Name       : " & sender.Name.ToString & vbNewLine & _
                     "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                     "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)

        ' If any Dial throws, control jumps to the Catch. Later rows are not dialled and
        ' ProgressTimer is not started, while the rows already handled stay yellow and dialled.
        Try
            ' Reads the box's state at click time, which the user or an earlier btnCall click may
            ' have set.
            If chkUser1.Checked = True Then
                ' The indicator is enabled and turned yellow before Dial runs, so a row whose Dial
                ' throws still shows yellow.
                pbCalling1.Enabled = True
                pbCalling1.BackColor = Color.Yellow

                chkUser1.Checked = True
                ' Row 1 pairs index 0 with "101". Each following row adds one to both values, up
                ' to index 15 and "116".
                MainForm.Dial(0, "101", ListStatusLog)

            End If

            If chkUser2.Checked = True Then
                pbCalling2.Enabled = True
                pbCalling2.BackColor = Color.Yellow

                chkUser2.Checked = True
                MainForm.Dial(1, "102", ListStatusLog)
            End If

            If chkUser3.Checked = True Then
                pbCalling3.Enabled = True
                pbCalling3.BackColor = Color.Yellow

                chkUser3.Checked = True
                MainForm.Dial(2, "103", ListStatusLog)
            End If

            If chkUser4.Checked = True Then
                pbCalling4.Enabled = True
                pbCalling4.BackColor = Color.Yellow

                chkUser4.Checked = True
                MainForm.Dial(3, "104", ListStatusLog)
            End If

            If chkUser5.Checked = True Then
                pbCalling5.Enabled = True
                pbCalling5.BackColor = Color.Yellow

                chkUser5.Checked = True
                MainForm.Dial(4, "105", ListStatusLog)
            End If

            If chkUser6.Checked = True Then
                pbCalling6.Enabled = True
                pbCalling6.BackColor = Color.Yellow

                chkUser6.Checked = True
                MainForm.Dial(5, "106", ListStatusLog)
            End If

            If chkUser7.Checked = True Then
                pbCalling7.Enabled = True
                pbCalling7.BackColor = Color.Yellow

                chkUser7.Checked = True
                MainForm.Dial(6, "107", ListStatusLog)
            End If

            If chkUser8.Checked = True Then
                pbCalling8.Enabled = True
                pbCalling8.BackColor = Color.Yellow

                chkUser8.Checked = True
                MainForm.Dial(7, "108", ListStatusLog)
            End If

            If chkUser9.Checked = True Then
                pbCalling9.Enabled = True
                pbCalling9.BackColor = Color.Yellow

                chkUser9.Checked = True
                MainForm.Dial(8, "109", ListStatusLog)
            End If

            If chkUser10.Checked = True Then
                pbCalling10.Enabled = True
                pbCalling10.BackColor = Color.Yellow

                chkUser10.Checked = True
                ' Row 10 passes index 9 and "110": the text is 100 plus the row number, not 100
                ' plus the index.
                MainForm.Dial(9, "110", ListStatusLog)
            End If

            If chkUser11.Checked = True Then
                pbCalling11.Enabled = True
                pbCalling11.BackColor = Color.Yellow

                chkUser11.Checked = True
                MainForm.Dial(10, "111", ListStatusLog)
            End If

            If chkUser12.Checked = True Then
                pbCalling12.Enabled = True
                pbCalling12.BackColor = Color.Yellow

                chkUser12.Checked = True
                MainForm.Dial(11, "112", ListStatusLog)
            End If

            If chkUser13.Checked = True Then
                pbCalling13.Enabled = True
                pbCalling13.BackColor = Color.Yellow

                chkUser13.Checked = True
                MainForm.Dial(12, "113", ListStatusLog)
            End If

            If chkUser14.Checked = True Then
                pbCalling14.Enabled = True
                pbCalling14.BackColor = Color.Yellow

                chkUser14.Checked = True
                MainForm.Dial(13, "114", ListStatusLog)
            End If

            If chkUser15.Checked = True Then
                pbCalling15.Enabled = True
                pbCalling15.BackColor = Color.Yellow

                chkUser15.Checked = True
                MainForm.Dial(14, "115", ListStatusLog)
            End If

            If chkUser16.Checked = True Then
                pbCalling16.Enabled = True
                pbCalling16.BackColor = Color.Yellow

                chkUser16.Checked = True
                MainForm.Dial(15, "116", ListStatusLog)
            End If
            
            ' Reached only if every selected Dial call returned without throwing.
            ProgressTimer.Enabled = True
            ProgressTimer.Start()

        Catch ex As Exception
            ' Writes one entry holding the full exception text, the innermost exception, the
            ' message, the failing method's name and the source, each separated by a blank line.
            LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                           "Error Message : " & ex.ToString & vbNewLine & vbNewLine & _
                           "Base Exception: " & ex.GetBaseException().ToString & vbNewLine & vbNewLine & _
                           "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                           "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                           "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Passes straight to HangupAll, so this button and any other caller of that Public method
    ''' share one teardown path.
    ''' </summary>
    Private Sub btnHangUpCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHangUpCall.Click

        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                     "Button Face Text  : " & sender.Text.ToString & vbNewLine & _
                     "Button Name       : " & sender.Name.ToString & vbNewLine & _
                     "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                     "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)

        ' Whatever HangupAll does with errors happens inside it, because it catches and logs its
        ' own exceptions.
        HangupAll()
    End Sub

    ''' <summary>
    ''' Stops ProgressTimer, then hangs up every row whose box is ticked, in row order. Each box is
    ''' cleared as its row is hung up, so a second call finds nothing ticked and makes no HangUp
    ''' call. Rows that were dialled but whose box was unticked by hand are skipped.
    ''' </summary>
    Public Function HangupAll()

        Try
            ' Stopped before any row is touched, so the timer halts even if a HangUp call below
            ' throws.
            ProgressTimer.Stop()


            If chkUser1.Checked = True Then
                ' Undoes the dial steps in the same order: disable, transparent background,
                ' untick, then HangUp with the index Dial used for this row.
                pbCalling1.Enabled = False
                pbCalling1.BackColor = Color.Transparent
                ' The box is cleared before HangUp(0) runs. If that call throws, the row already
                ' shows as unticked and a later HangupAll will not retry it.
                chkUser1.Checked = False
                MainForm.HangUp(0)
            End If

            If chkUser2.Checked = True Then
                pbCalling2.Enabled = False
                pbCalling2.BackColor = Color.Transparent
                chkUser2.Checked = False
                MainForm.HangUp(1)
            End If

            If chkUser3.Checked = True Then
                pbCalling3.Enabled = False
                pbCalling3.BackColor = Color.Transparent
                chkUser3.Checked = False
                MainForm.HangUp(2)
            End If

            If chkUser4.Checked = True Then
                pbCalling4.Enabled = False
                pbCalling4.BackColor = Color.Transparent
                chkUser4.Checked = False
                MainForm.HangUp(3)
            End If

            If chkUser5.Checked = True Then
                pbCalling5.Enabled = False
                pbCalling5.BackColor = Color.Transparent
                chkUser5.Checked = False
                MainForm.HangUp(4)
            End If

            If chkUser6.Checked = True Then
                pbCalling6.Enabled = False
                pbCalling6.BackColor = Color.Transparent
                chkUser6.Checked = False
                MainForm.HangUp(5)
            End If

            If chkUser7.Checked = True Then
                pbCalling7.Enabled = False
                pbCalling7.BackColor = Color.Transparent
                chkUser7.Checked = False
                MainForm.HangUp(6)
            End If

            If chkUser8.Checked = True Then
                pbCalling8.Enabled = False
                pbCalling8.BackColor = Color.Transparent
                chkUser8.Checked = False
                MainForm.HangUp(7)
            End If

            If chkUser9.Checked = True Then
                pbCalling9.Enabled = False
                pbCalling9.BackColor = Color.Transparent
                chkUser9.Checked = False
                MainForm.HangUp(8)
            End If

            If chkUser10.Checked = True Then
                pbCalling10.Enabled = False
                pbCalling10.BackColor = Color.Transparent
                chkUser10.Checked = False
                MainForm.HangUp(9)
            End If

            If chkUser11.Checked = True Then
                pbCalling11.Enabled = False
                pbCalling11.Backcolor = Color.Transparent
                chkUser11.Checked = False
                MainForm.HangUp(10)
            End If

            If chkUser12.Checked = True Then
                pbCalling12.Enabled = False
                pbCalling12.BackColor = Color.Transparent
                chkUser12.Checked = False
                MainForm.HangUp(11)
            End If

            If chkUser13.Checked = True Then
                pbCalling13.Enabled = False
                pbCalling13.BackColor = Color.Transparent
                chkUser13.Checked = False
                MainForm.HangUp(12)
            End If

            If chkUser14.Checked = True Then
                pbCalling14.Enabled = False
                pbCalling14.BackColor = Color.Transparent
                chkUser14.Checked = False
                MainForm.HangUp(13)
            End If

            If chkUser15.Checked = True Then
                pbCalling15.Enabled = False
                pbCalling15.BackColor = Color.Transparent
                chkUser15.Checked = False
                MainForm.HangUp(14)
            End If

            If chkUser16.Checked = True Then
                pbCalling16.Enabled = False
                pbCalling16.BackColor = Color.Transparent
                chkUser16.Checked = False
                MainForm.HangUp(15)
            End If

        Catch ex As Exception
            ' By the time this runs, the rows after the failing one still have ticked boxes and
            ' yellow indicators and have not been hung up.
            LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                           "Error Message : " & ex.ToString & vbNewLine & vbNewLine & _
                           "Base Exception: " & ex.GetBaseException().ToString & vbNewLine & vbNewLine & _
                           "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                           "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                           "Source Project: " & ex.Source & vbNewLine)
        End Try

    End Function

#End Region

    ''' <summary>
    ''' Passes each TimerTick tick to MainForm.TimerTickTick. This timer is separate from
    ''' ProgressTimer and is neither started nor stopped in this code.
    ''' </summary>
    Private Sub TimerTick_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerTick.Tick
        Try
            ' Catching here keeps an exception from leaving the tick event. The timer keeps
            ' running, so the next tick calls TimerTickTick again.
            MainForm.TimerTickTick()
        Catch ex As Exception
            LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                            "Error Message : " & ex.ToString & vbNewLine & vbNewLine & _
                            "Base Exception: " & ex.GetBaseException().ToString & vbNewLine & vbNewLine & _
                            "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                            "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                            "Source Project: " & ex.Source & vbNewLine)

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' One handler for all sixteen per-row call buttons. It finds the row by comparing sender by
    ''' reference against each button, so a click from btnCall9 gives Dial(8, "109"). Unlike
    ''' btnDialCall_Click, it ignores the other rows' boxes and does not start ProgressTimer.
    ''' </summary>
    Private Sub btnCall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCall16.Click, btnCall15.Click, btnCall14.Click, btnCall13.Click, btnCall12.Click, btnCall11.Click, btnCall10.Click, btnCall9.Click, btnCall8.Click, btnCall7.Click, btnCall6.Click, btnCall5.Click, btnCall4.Click, btnCall3.Click, btnCall2.Click, btnCall1.Click
        LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                   "Button Face Text  : " & sender.Text.ToString & vbNewLine & _
                   "Button Name       : " & sender.Name.ToString & vbNewLine & _
                   "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                   "Parent Name       : " & sender.Parent.Name.ToString & vbNewLine)

        Try
            ' The tests are separate If blocks, so all sixteen comparisons run on every click, but
            ' only the one matching button can be true.
            If sender Is btnCall1 Then
                pbCalling1.Enabled = True
                pbCalling1.BackColor = Color.Yellow

                ' Ticking the box here means a later HangupAll will include this row.
                chkUser1.Checked = True
                ' If this Dial throws, the indicator is already yellow and the box already ticked
                ' when the Catch runs.
                MainForm.Dial(0, "101", ListStatusLog)
            End If

            If sender Is btnCall2 Then
                pbCalling2.Enabled = True
                pbCalling2.BackColor = Color.Yellow

                chkUser2.Checked = True
                MainForm.Dial(1, "102", ListStatusLog)
            End If

            If sender Is btnCall3 Then
                pbCalling3.Enabled = True
                pbCalling3.BackColor = Color.Yellow

                chkUser3.Checked = True
                MainForm.Dial(2, "103", ListStatusLog)
            End If

            If sender Is btnCall4 Then
                pbCalling4.Enabled = True
                pbCalling4.BackColor = Color.Yellow

                chkUser4.Checked = True
                MainForm.Dial(3, "104", ListStatusLog)
            End If

            If sender Is btnCall5 Then
                pbCalling5.Enabled = True
                pbCalling5.BackColor = Color.Yellow

                chkUser5.Checked = True
                MainForm.Dial(4, "105", ListStatusLog)
            End If

            If sender Is btnCall6 Then
                pbCalling6.Enabled = True
                pbCalling6.BackColor = Color.Yellow

                chkUser6.Checked = True
                MainForm.Dial(5, "106", ListStatusLog)
            End If

            If sender Is btnCall7 Then
                pbCalling7.Enabled = True
                pbCalling7.BackColor = Color.Yellow

                chkUser7.Checked = True
                MainForm.Dial(6, "107", ListStatusLog)
            End If

            If sender Is btnCall8 Then
                pbCalling8.Enabled = True
                pbCalling8.BackColor = Color.Yellow

                chkUser8.Checked = True
                MainForm.Dial(7, "108", ListStatusLog)
            End If

            If sender Is btnCall9 Then
                pbCalling9.Enabled = True
                pbCalling9.BackColor = Color.Yellow

                chkUser9.Checked = True
                MainForm.Dial(8, "109", ListStatusLog)
            End If

            If sender Is btnCall10 Then
                pbCalling10.Enabled = True
                pbCalling10.BackColor = Color.Yellow

                chkUser10.Checked = True
                MainForm.Dial(9, "110", ListStatusLog)
            End If

            If sender Is btnCall11 Then
                pbCalling11.Enabled = True
                pbCalling11.BackColor = Color.Yellow

                chkUser11.Checked = True
                MainForm.Dial(10, "111", ListStatusLog)
            End If

            If sender Is btnCall12 Then
                pbCalling12.Enabled = True
                pbCalling12.BackColor = Color.Yellow

                chkUser12.Checked = True
                MainForm.Dial(11, "112", ListStatusLog)
            End If

            If sender Is btnCall13 Then
                pbCalling13.Enabled = True
                pbCalling13.BackColor = Color.Yellow

                chkUser13.Checked = True
                MainForm.Dial(12, "113", ListStatusLog)
            End If

            If sender Is btnCall14 Then
                pbCalling14.Enabled = True
                pbCalling14.BackColor = Color.Yellow

                chkUser14.Checked = True
                MainForm.Dial(13, "114", ListStatusLog)
            End If

            If sender Is btnCall15 Then
                pbCalling15.Enabled = True
                pbCalling15.BackColor = Color.Yellow

                chkUser15.Checked = True
                MainForm.Dial(14, "115", ListStatusLog)
            End If

            If sender Is btnCall16 Then
                pbCalling16.Enabled = True
                pbCalling16.BackColor = Color.Yellow

                chkUser16.Checked = True
                MainForm.Dial(15, "116", ListStatusLog)
            End If

        Catch ex As Exception
            ' Logs the same fields as the other handlers. Only the matched row's state was changed
            ' before the failure.
            LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                       "Error Message : " & ex.ToString & vbNewLine & vbNewLine & _
                       "Base Exception: " & ex.GetBaseException().ToString & vbNewLine & vbNewLine & _
                       "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                       "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                       "Source Project: " & ex.Source & vbNewLine)

        End Try
    End Sub

    ''' <summary>
    ''' One handler for all sixteen per-row hang-up buttons, matched by reference on sender as in
    ''' btnCall_Click. It clears the matched row's indicator and box and calls HangUp with index N-1
    ''' whatever the box's earlier state, so a row that was never dialled still gets a HangUp call.
    ''' It does not stop ProgressTimer.
    ''' </summary>
    Private Sub btnHP_Click( _
         ByVal sender As System.Object, _
         ByVal e As System.EventArgs _
         ) Handles btnHP1.Click, btnHP2.Click, btnHP3.Click, btnHP4.Click, btnHP5.Click, btnHP6.Click, btnHP7.Click, _
                   btnHP8.Click, btnHP9.Click, btnHP10.Click, btnHP11.Click, btnHP12.Click, btnHP13.Click, btnHP14.Click, _
                   btnHP15.Click, btnHP16.Click


        ' Writes the same command entry as the other handlers, but through Common.LoggerTech with
        ' vbCrLf line breaks. Like them, it runs before the Try, so failures here are not caught
        ' below.
        Common.LoggerTech("Command Squence" + vbCrLf + vbCrLf _
                              + "Button Face Text  : " + sender.Text.ToString + vbCrLf _
                              + "Button Name       : " + sender.Name.ToString + vbCrLf _
                              + "Parent Face Text  :" + sender.Parent.Text + vbCrLf _
                              + "Parent Name       : " + sender.Parent.Name.ToString + vbCrLf _
                               )

        Try
            ' Each branch follows the order used in HangupAll: indicator, box, then
            ' MainForm.HangUp.
            If sender Is btnHP1 Then

                pbCalling1.Enabled = False
                pbCalling1.BackColor = Color.Transparent
                ' Unticking before HangUp keeps this row out of a later HangupAll even if HangUp
                ' throws.
                chkUser1.Checked = False

                ' Row 1 uses index 0, the same index that btnCall1 and btnDialCall pass to Dial
                ' for this row.
                MainForm.HangUp(0)
            End If

            If sender Is btnHP2 Then

                pbCalling2.Enabled = False
                pbCalling2.BackColor = Color.Transparent
                chkUser2.Checked = False

                MainForm.HangUp(1)
            End If

            If sender Is btnHP3 Then

                pbCalling3.Enabled = False
                pbCalling3.BackColor = Color.Transparent
                chkUser3.Checked = False

                MainForm.HangUp(2)
            End If

            If sender Is btnHP4 Then

                pbCalling4.Enabled = False
                pbCalling4.BackColor = Color.Transparent
                chkUser4.Checked = False

                MainForm.HangUp(3)
            End If

            If sender Is btnHP5 Then

                pbCalling5.Enabled = False
                pbCalling5.BackColor = Color.Transparent
                chkUser5.Checked = False

                MainForm.HangUp(4)
            End If

            If sender Is btnHP6 Then

                pbCalling6.Enabled = False
                pbCalling6.BackColor = Color.Transparent
                chkUser6.Checked = False

                MainForm.HangUp(5)
            End If

            If sender Is btnHP7 Then

                pbCalling7.Enabled = False
                pbCalling7.BackColor = Color.Transparent
                chkUser7.Checked = False

                MainForm.HangUp(6)
            End If

            If sender Is btnHP8 Then

                pbCalling8.Enabled = False
                pbCalling8.BackColor = Color.Transparent
                chkUser8.Checked = False

                MainForm.HangUp(7)
            End If

            If sender Is btnHP9 Then

                pbCalling9.Enabled = False
                pbCalling9.BackColor = Color.Transparent
                chkUser9.Checked = False

                MainForm.HangUp(8)
            End If

            If sender Is btnHP10 Then

                pbCalling10.Enabled = False
                pbCalling10.BackColor = Color.Transparent
                chkUser10.Checked = False

                MainForm.HangUp(9)
            End If

            If sender Is btnHP11 Then

                pbCalling11.Enabled = False
                pbCalling11.BackColor = Color.Transparent
                chkUser11.Checked = False

                MainForm.HangUp(10)
            End If

            If sender Is btnHP12 Then

                pbCalling12.Enabled = False
                pbCalling12.BackColor = Color.Transparent
                chkUser12.Checked = False

                MainForm.HangUp(11)
            End If

            If sender Is btnHP13 Then

                pbCalling13.Enabled = False
                pbCalling13.BackColor = Color.Transparent
                chkUser13.Checked = False

                MainForm.HangUp(12)
            End If

            If sender Is btnHP14 Then

                pbCalling14.Enabled = False
                pbCalling14.BackColor = Color.Transparent
                chkUser14.Checked = False

                MainForm.HangUp(13)
            End If

            If sender Is btnHP15 Then

                pbCalling15.Enabled = False
                pbCalling15.BackColor = Color.Transparent
                chkUser15.Checked = False

                MainForm.HangUp(14)
            End If

            If sender Is btnHP16 Then

                pbCalling16.Enabled = False
                pbCalling16.BackColor = Color.Transparent
                chkUser16.Checked = False

                ' Row 16 ends at index 15, the highest index used anywhere here.
                MainForm.HangUp(15)
            End If


        Catch ex As Exception
            ' Logs the same fields as the other Catch blocks in a single expression. Other rows
            ' are untouched because only the matched branch ran.
            Common.LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " + ex.ToString + vbCrLf & vbCrLf & "Base Exception: " + ex.GetBaseException.ToString() + vbCrLf & vbCrLf & "Description   : " + ex.Message + vbCrLf & vbCrLf & "Target Method : " + ex.TargetSite.Name + vbCrLf & vbCrLf & "Source Project: " + ex.Source + vbCrLf)

        End Try


    End Sub

End Class
