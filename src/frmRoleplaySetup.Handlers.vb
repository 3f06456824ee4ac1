Partial Public Class frmRoleplaySetup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ticking a trainee's box rings that phone (line n-1, number 100+n) and chooses it as the phone
    ''' whose line is recorded; unticking leaves the hang-up to End, which unticks the box itself.
    ''' </summary>
    Private Sub chkUser_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkUser1.CheckedChanged, chkUser2.CheckedChanged, _
            chkUser3.CheckedChanged, chkUser4.CheckedChanged, chkUser5.CheckedChanged, chkUser6.CheckedChanged, chkUser7.CheckedChanged, _
            chkUser8.CheckedChanged, chkUser9.CheckedChanged, chkUser10.CheckedChanged, chkUser11.CheckedChanged, chkUser12.CheckedChanged, _
            chkUser13.CheckedChanged, chkUser14.CheckedChanged, chkUser15.CheckedChanged, chkUser16.CheckedChanged
        ' Drives one roleplay form's calls, recording and meters from its controls. Ticking a
        ' trainee box dials that phone and, while nothing is recording, makes its line the
        ' recorded one and starts the meter and counter timers. The record toggle then starts and
        ' stops recording on that line, and saving writes the stopped recording to a wave file and
        ' lists it. ProgressTimer feeds the sound levels to the meters and to any open speech
        ' analyser.
        If Not sender.Checked Then Exit Sub
        Dim PhoneNo As Integer = CInt(sender.Name.Substring("chkUser".Length))
        Dial(PhoneNo - 1, (100 + PhoneNo).ToString(), ListStatusLog)
        ' While a recording runs, the recorded line stays fixed; otherwise each newly ticked box
        ' becomes the recorded line.
        If Not isRecording Then
            recordingPhoneNo = PhoneNo - 1
            ProgressTimer.Start()
            timCounter.Start()
        End If
    End Sub

    ''' <summary>
    ''' The instructor's line is the last line opened, the one EnableLines leaves without a trainee
    ''' box: AdminLineNo - 1.
    ''' </summary>
    Private Sub chkInstructor_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkInstructor.CheckedChanged
        Try
            If chkInstructor.Checked Then
                Dial(AdminLineNo - 1, (100 + AdminLineNo).ToString(), ListStatusLog)
            Else
                ' HangupAll unticks this box, and this branch then ends the instructor's call.
                HangUp(AdminLineNo - 1)
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub btnRecord_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRecord.Click
        ' Flipping the box raises its CheckedChanged, which does the actual start or stop.
        CheckkStartRecording.Checked = Not CheckkStartRecording.Checked
    End Sub

    ''' <summary>
    ''' Records the chosen phone's line on this roleplay's own control; when it stops, the recording
    ''' can be named and saved.
    ''' </summary>
    Private Sub CheckkStartRecording_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckkStartRecording.CheckedChanged
        Try
            If CheckkStartRecording.Checked Then
                VaxSIPUserAgentOCX.ResetRecording(recordingPhoneNo)
                If Not VaxSIPUserAgentOCX.StartRecording(recordingPhoneNo) Then
                    ErrorMessages()
                    ' Unticking here re-enters this handler, but isRecording is still False, so
                    ' the ElseIf branch stops nothing.
                    CheckkStartRecording.Checked = False
                    Exit Sub
                End If
                isRecording = True
                btnRecord.Text = "Stop"
                BtnSaveToWaveFile.Enabled = False
                EditSaveFileName.Text = "Roleplay" & SessionNo.ToString() & "_Phone" & (recordingPhoneNo + 1).ToString() & "(" & Now.ToString("dd_MM_yy@HH_mm_ss") & ")"
                ' Str puts a leading space before a positive number, so this logs "Line- 5:
                ' Recording."
                AddToStatusLog("Line-" & Str(recordingPhoneNo + 1) & ": Recording.")
            ElseIf isRecording Then
                ' Only a recording that actually started is stopped; unticking otherwise does
                ' nothing.
                VaxSIPUserAgentOCX.StopRecording(recordingPhoneNo)
                isRecording = False
                btnRecord.Text = "Record"
                EditSaveFileName.Enabled = True
                BtnSaveToWaveFile.Enabled = True
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    Private Sub BtnSaveToWaveFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSaveToWaveFile.Click
        Try
            ' A blank name returns without saving or any message.
            If EditSaveFileName.Text.Trim() = "" Then Exit Sub
            If VaxSIPUserAgentOCX.SaveRecordingToWaveFile(recordingPhoneNo, ProjectFolder & "\" & EditSaveFileName.Text.Trim() & ".wav") Then
                ' The first column is the row count before the add, so entries are numbered from
                ' 0.
                RecordingsListForPlayback.Rows.Add(RecordingsListForPlayback.Rows.Count, recordingPhoneNo, EditSaveFileName.Text.Trim())
                AddToStatusLog("Line-" & Str(recordingPhoneNo + 1) & ": Saved " & EditSaveFileName.Text.Trim() & ".wav")
                ' Save stays disabled until the next recording stops, so each recording adds at
                ' most one row.
                BtnSaveToWaveFile.Enabled = False
            Else
                ErrorMessages()
            End If
        Catch ex As Exception
            LoggerTech("Internal Error" & vbCrLf & vbCrLf & "Error Message : " & ex.ToString & vbCrLf & vbCrLf & "Base Exception: " & ex.GetBaseException().ToString & vbCrLf & vbCrLf & "Description   : " & ex.Message & vbCrLf & vbCrLf & "Target Method : " & ex.TargetSite.Name & vbCrLf & vbCrLf & "Source Project: " & ex.Source & vbCrLf)
        End Try
    End Sub

    ''' <summary>
    ''' The level meters show this roleplay's own control; an open speech analyser is fed its
    ''' speaker level.
    ''' </summary>
    Private Sub ProgressTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressTimer.Tick
        SpkProgBar.Value = VaxSIPUserAgentOCX.GetSpkSoundLevel()
        MicProgBar.Value = VaxSIPUserAgentOCX.GetMicSoundLevel()
        ' The analyser receives the speaker level only while its form exists and is not disposed.
        If frmSpectrum IsNot Nothing AndAlso Not frmSpectrum.IsDisposed Then frmSpectrum.AddToBuffer(SpkProgBar.Value)
    End Sub

    Private Sub timCounter_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles timCounter.Tick
        ' timeLine is not reset here, so the counter keeps rising across recordings.
        timeLine += 1
        lblTim.Text = timeLine.ToString()
    End Sub

    Private Sub btnComments_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnComments.Click
        ' Each click opens a new comments form for this session's number.
        LaunchMDIChild(New frmCommentsBox(SessionNo), VoiceTalkMDI, False)
    End Sub

    Private Sub btnSpeech_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSpeech.Click
        ' A closed analyser is replaced; an open one is reused and shown again.
        If frmSpectrum Is Nothing OrElse frmSpectrum.IsDisposed Then
            frmSpectrum = New frmTalkVoiceAnalysisServer
            LaunchMDIChild(frmSpectrum, VoiceTalkMDI, False)
        End If
        frmSpectrum.Show()
        ' Starting ProgressTimer lets the analyser receive levels even before any trainee box is
        ' ticked.
        ProgressTimer.Start()
    End Sub

    Private Sub btnVolume_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnVolume.Click
        ' The same volume form instance is passed on every click.
        LaunchMDIChild(frmVolume, VoiceTalkMDI, False)
    End Sub

End Class
