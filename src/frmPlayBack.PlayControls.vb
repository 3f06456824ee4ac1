' Sends transport commands from this playback form to up to sixteen numbered lines held by
' MainForm, where each of chkL1 to chkL16 selects line index 0 to 15 for play, stop, rewind or
' fast-forward requests. The check boxes are read when each command runs, so changing the ticks
' between play and stop changes which lines receive the stop. Pause and resume share the isPaused
' flag and PausePosition: SetPlayLines resumes every ticked line from PausePosition while isPaused
' is set and then clears it, and StopPlayLines clears it unconditionally. Each button click
' handler logs the clicked button and its parent through LoggerTech before acting. The routines
' that walk the lines catch exceptions and write the details to LoggerTech instead of letting them
' reach the caller.
Partial Public Class frmPlayBack
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Starts the recording selected in cmbRecordingsList on every ticked line. The path is built
    ''' as ProjectFolder &amp; "\" &amp; name &amp; ".wav", so an entry "Take1" with ProjectFolder
    ''' "D:\Session" gives "D:\Session\Take1.wav". The same file goes to every line.
    ''' </summary>
    Private Sub SetPlayLines()
        ' Hides the pause indicator because playback is about to run again, whether it starts
        ' fresh or resumes.
        lblPause.Visible = False
        ' The question appears only when the listen box is already ticked. Answering No clears the
        ' box, so the flag passed to every PlayWave call below is the confirmed choice. An
        ' unticked box skips the prompt and passes False.
        If CheckPlayListen.Checked = True Then
            If MsgBox("Do you wish to listen through the laptop speakers?", MsgBoxStyle.YesNo, "Listen") = MsgBoxResult.Yes Then
                CheckPlayListen.Checked = True
            Else
                CheckPlayListen.Checked = False
            End If
        End If
        Try
            If Me.chkL1.Checked = True Then
                ' The file is assigned to the line before PlayWave is called, so the play request
                ' acts on the newly selected recording and not on whatever that line held before.
                MainForm.SetFileForLine(0, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(0, CheckPlayListen.Checked)
                ' On resume, PlayfromPause is called after PlayWave with the one shared
                ' PausePosition, so every resumed line is given the same offset.
                If isPaused = True Then
                    MainForm.PlayfromPause(0, PausePosition)
                End If
            End If
            If Me.chkL2.Checked = True Then
                MainForm.SetFileForLine(1, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(1, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(1, PausePosition)
                End If
            End If
            If Me.chkL3.Checked = True Then
                MainForm.SetFileForLine(2, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(2, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(2, PausePosition)
                End If
            End If
            If Me.chkL4.Checked = True Then
                MainForm.SetFileForLine(3, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(3, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(3, PausePosition)
                End If
            End If
            If Me.chkL5.Checked = True Then
                MainForm.SetFileForLine(4, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(4, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(4, PausePosition)
                End If
            End If
            If Me.chkL6.Checked = True Then
                MainForm.SetFileForLine(5, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(5, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(5, PausePosition)
                End If
            End If
            If Me.chkL7.Checked = True Then
                MainForm.SetFileForLine(6, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(6, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(6, PausePosition)
                End If
            End If
            If Me.chkL8.Checked = True Then
                MainForm.SetFileForLine(7, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(7, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(7, PausePosition)
                End If
            End If
            If Me.chkL9.Checked = True Then
                MainForm.SetFileForLine(8, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(8, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(8, PausePosition)
                End If
            End If
            If Me.chkL10.Checked = True Then
                MainForm.SetFileForLine(9, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(9, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(9, PausePosition)
                End If
            End If
            If Me.chkL11.Checked = True Then
                MainForm.SetFileForLine(10, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(10, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(10, PausePosition)
                End If
            End If
            If Me.chkL12.Checked = True Then
                MainForm.SetFileForLine(11, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(11, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(11, PausePosition)
                End If
            End If
            If Me.chkL13.Checked = True Then
                MainForm.SetFileForLine(12, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(12, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(12, PausePosition)
                End If
            End If
            If Me.chkL14.Checked = True Then
                MainForm.SetFileForLine(13, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(13, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(13, PausePosition)
                End If
            End If
            If Me.chkL15.Checked = True Then
                MainForm.SetFileForLine(14, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(14, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(14, PausePosition)
                End If
            End If
            If Me.chkL16.Checked = True Then
                MainForm.SetFileForLine(15, ProjectFolder & "\" & cmbRecordingsList.Text & ".wav")
                MainForm.PlayWave(15, CheckPlayListen.Checked)
                If isPaused = True Then
                    MainForm.PlayfromPause(15, PausePosition)
                End If
            End If
            ' isPaused is cleared only after all sixteen blocks have run, so every ticked line
            ' sees the resume flag. Clearing it inside the first block would leave later lines
            ' starting without PlayfromPause. If an exception jumps to the Catch, the flag stays
            ' set.
            If isPaused = True Then
                isPaused = False
            End If
        Catch ex As Exception
            ' Lines already started before a failure keep their requests and later lines are
            ' skipped. The error is recorded with its message, base exception, target method and
            ' source.
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                     "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                     "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                     "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                     "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                     "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the master check box state onto all sixteen line boxes. sender is typed Object, so
    ''' sender.Checked is resolved by late binding at run time. Each assignment that changes a box
    ''' raises that box's own CheckedChanged event.
    ''' </summary>
    Private Sub chkAll_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAll.CheckedChanged
        Try
            ' Unticking the master box clears every line, including lines that were ticked one by
            ' one before the master box was used.
            If sender.Checked = True Then
                chkL1.Checked = True
                chkL2.Checked = True
                chkL3.Checked = True
                chkL4.Checked = True
                chkL5.Checked = True
                chkL6.Checked = True
                chkL7.Checked = True
                chkL8.Checked = True
                chkL9.Checked = True
                chkL10.Checked = True
                chkL11.Checked = True
                chkL12.Checked = True
                chkL13.Checked = True
                chkL14.Checked = True
                chkL15.Checked = True
                chkL16.Checked = True
            Else
                ' Clearing all lines means later play, stop, rewind and forward commands reach no
                ' line until at least one box is ticked again.
                chkL1.Checked = False
                chkL2.Checked = False
                chkL3.Checked = False
                chkL4.Checked = False
                chkL5.Checked = False
                chkL6.Checked = False
                chkL7.Checked = False
                chkL8.Checked = False
                chkL9.Checked = False
                chkL10.Checked = False
                chkL11.Checked = False
                chkL12.Checked = False
                chkL13.Checked = False
                chkL14.Checked = False
                chkL15.Checked = False
                chkL16.Checked = False
            End If
        Catch ex As Exception
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                               "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                               "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                               "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                               "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                               "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' The stop button records which control was pressed and then hands off to StopPlayLines.
    ''' </summary>
    Private Sub BtnPlayStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayStop.Click
        ' The log line reads Text, Name and Parent from sender through late binding and sits
        ' outside the Try, so only the stop step is guarded by the Catch below.
        Call LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                  "Button Face Text  : " & sender.Text.ToString() & vbNewLine & _
                  "Button Name       : " & sender.Name.ToString() & vbNewLine & _
                  "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                  "Parent Name       : " & sender.Parent.Name.ToString() & vbNewLine)
        Try

            Call StopPlayLines()

        Catch ex As Exception
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                      "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                      "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                      "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                      "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                      "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub

    ''' <summary>
    ''' Sends a stop request to each ticked line and resets the pause state. Pause state is reset
    ''' first, so a later SetPlayLines skips the PlayfromPause calls and no stale PausePosition is
    ''' applied.
    ''' </summary>
    Private Sub StopPlayLines()
        isPaused = False
        ' The pause label is hidden even if no line is ticked, so the display always leaves the
        ' paused state after a stop.
        lblPause.Visible = False

        Try
            ' Only ticked lines get a stop request. A line that was playing but has since been
            ' unticked receives no StopPlayFileForLine call.
            If Me.chkL1.Checked = True Then
                MainForm.StopPlayFileForLine(0)
            End If
            If Me.chkL2.Checked = True Then
                MainForm.StopPlayFileForLine(1)
            End If
            If Me.chkL3.Checked = True Then
                MainForm.StopPlayFileForLine(2)
            End If
            If Me.chkL4.Checked = True Then
                MainForm.StopPlayFileForLine(3)
            End If
            If Me.chkL5.Checked = True Then
                MainForm.StopPlayFileForLine(4)
            End If
            If Me.chkL6.Checked = True Then
                MainForm.StopPlayFileForLine(5)
            End If
            If Me.chkL7.Checked = True Then
                ' Index 6 belongs to chkL7. Indexes follow box number minus one throughout this
                ' routine.
                MainForm.StopPlayFileForLine(6)

            End If
            If Me.chkL8.Checked = True Then
                MainForm.StopPlayFileForLine(7)
            End If
            If Me.chkL9.Checked = True Then
                MainForm.StopPlayFileForLine(8)
            End If
            If Me.chkL10.Checked = True Then
                MainForm.StopPlayFileForLine(9)
            End If
            If Me.chkL11.Checked = True Then
                MainForm.StopPlayFileForLine(10)
            End If
            If Me.chkL12.Checked = True Then
                MainForm.StopPlayFileForLine(11)
            End If
            If Me.chkL13.Checked = True Then
                MainForm.StopPlayFileForLine(12)
            End If
            If Me.chkL14.Checked = True Then
                MainForm.StopPlayFileForLine(13)
            End If
            If Me.chkL15.Checked = True Then
                MainForm.StopPlayFileForLine(14)
            End If
            If Me.chkL16.Checked = True Then
                MainForm.StopPlayFileForLine(15)
            End If
        Catch ex As Exception
            ' A failure on one line skips the stop requests for all higher-numbered lines. The
            ' pause flag and label have already been reset by then.
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                      "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                      "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                      "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                      "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                      "Source Project: " & ex.Source & vbNewLine)
        End Try

    End Sub

    ''' <summary>
    ''' The rewind button logs the clicked control and delegates to Rewind. No Try surrounds the
    ''' logging here, but Rewind has its own.
    ''' </summary>
    Private Sub BtnPlayRewind_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayRewind.Click
        Call LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                          "Button Face Text  : " & sender.Text.ToString() & vbNewLine & _
                          "Button Name       : " & sender.Name.ToString() & vbNewLine & _
                          "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                          "Parent Name       : " & sender.Parent.Name.ToString() & vbNewLine)

        Call Rewind()
    End Sub

    ''' <summary>
    ''' The fast-forward button logs the clicked control and delegates to FastForward, which guards
    ''' its own line calls.
    ''' </summary>
    Private Sub BtnPlayForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayForward.Click
        Call LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                          "Button Face Text  : " & sender.Text.ToString() & vbNewLine & _
                          "Button Name       : " & sender.Name.ToString() & vbNewLine & _
                          "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                          "Parent Name       : " & sender.Parent.Name.ToString() & vbNewLine)

        Call FastForward()
    End Sub

    ''' <summary>
    ''' The pause button logs the clicked control and delegates to Pause, which owns the isPaused
    ''' and PausePosition values that SetPlayLines later reads.
    ''' </summary>
    Private Sub BtnPlayPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPlayPause.Click
        Call LoggerTech("Command Squence" & vbNewLine & vbNewLine & _
                       "Button Face Text  : " & sender.Text.ToString() & vbNewLine & _
                       "Button Name       : " & sender.Name.ToString() & vbNewLine & _
                       "Parent Face Text  :" & sender.Parent.Text & vbNewLine & _
                       "Parent Name       : " & sender.Parent.Name.ToString() & vbNewLine)
        Call Pause()

    End Sub
    ''' <summary>
    ''' Sends PlayRewind to each ticked line in index order from 0 to 15. isPaused, PausePosition
    ''' and the pause label are left unchanged, so rewinding does not cancel a pending resume.
    ''' </summary>
    Private Sub Rewind()
        Try
            If Me.chkL1.Checked = True Then
                MainForm.PlayRewind(0)
            End If
            If Me.chkL2.Checked = True Then
                MainForm.PlayRewind(1)
            End If
            If Me.chkL3.Checked = True Then
                MainForm.PlayRewind(2)
            End If
            If Me.chkL4.Checked = True Then
                MainForm.PlayRewind(3)
            End If
            If Me.chkL5.Checked = True Then
                MainForm.PlayRewind(4)
            End If
            If Me.chkL6.Checked = True Then
                MainForm.PlayRewind(5)
            End If
            If Me.chkL7.Checked = True Then
                MainForm.PlayRewind(6)

            End If
            If Me.chkL8.Checked = True Then
                MainForm.PlayRewind(7)
            End If
            If Me.chkL9.Checked = True Then
                MainForm.PlayRewind(8)
            End If
            If Me.chkL10.Checked = True Then
                MainForm.PlayRewind(9)
            End If
            If Me.chkL11.Checked = True Then
                MainForm.PlayRewind(10)
            End If
            If Me.chkL12.Checked = True Then
                MainForm.PlayRewind(11)
            End If
            If Me.chkL13.Checked = True Then
                MainForm.PlayRewind(12)
            End If
            If Me.chkL14.Checked = True Then
                MainForm.PlayRewind(13)
            End If
            If Me.chkL15.Checked = True Then
                MainForm.PlayRewind(14)
            End If
            If Me.chkL16.Checked = True Then
                MainForm.PlayRewind(15)
            End If
        Catch ex As Exception
            ' An exception on one line stops the walk there, so higher-numbered ticked lines are
            ' not rewound. The error details go to LoggerTech.
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                     "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                     "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                     "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                     "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                     "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors Rewind with PlayForward, visiting indexes 0 to 15 in order for the ticked boxes
    ''' only. Like Rewind, it leaves the pause flag, position and label alone.
    ''' </summary>
    Private Sub FastForward()
        Try
            ' chkL1 maps to index 0. The same box-minus-one mapping holds for every block below it
            ' up to chkL16 and index 15.
            If Me.chkL1.Checked = True Then
                MainForm.PlayForward(0)

            End If

            If Me.chkL2.Checked = True Then
                MainForm.PlayForward(1)

            End If

            If Me.chkL3.Checked = True Then
                MainForm.PlayForward(2)

            End If

            If Me.chkL4.Checked = True Then
                MainForm.PlayForward(3)

            End If

            If Me.chkL5.Checked = True Then
                MainForm.PlayForward(4)

            End If

            If Me.chkL6.Checked = True Then
                MainForm.PlayForward(5)

            End If

            If Me.chkL7.Checked = True Then
                MainForm.PlayForward(6)

            End If

            If Me.chkL8.Checked = True Then
                MainForm.PlayForward(7)

            End If

            If Me.chkL9.Checked = True Then
                MainForm.PlayForward(8)

            End If

            If Me.chkL10.Checked = True Then
                MainForm.PlayForward(9)

            End If

            If Me.chkL11.Checked = True Then
                MainForm.PlayForward(10)

            End If

            If Me.chkL12.Checked = True Then
                MainForm.PlayForward(11)

            End If

            If Me.chkL13.Checked = True Then
                MainForm.PlayForward(12)

            End If

            If Me.chkL14.Checked = True Then
                MainForm.PlayForward(13)

            End If

            If Me.chkL15.Checked = True Then
                MainForm.PlayForward(14)

            End If

            If Me.chkL16.Checked = True Then
                MainForm.PlayForward(15)

            End If
        Catch ex As Exception
            ' A failure partway leaves earlier lines already sent forward and later ones
            ' untouched. The exception is logged and not rethrown to the button handler.
            Call LoggerTech("Internal Error" & vbNewLine & vbNewLine & _
                                 "Error Message : " & ex.ToString() & vbNewLine & vbNewLine & _
                                 "Base Exception: " & ex.GetBaseException.ToString() & vbNewLine & vbNewLine & _
                                 "Description   : " & ex.Message & vbNewLine & vbNewLine & _
                                 "Target Method : " & ex.TargetSite.Name & vbNewLine & vbNewLine & _
                                 "Source Project: " & ex.Source & vbNewLine)
        End Try
    End Sub

End Class
