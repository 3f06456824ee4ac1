''' <summary>
''' A nine-step roleplay setup wizard: Next and Back move StepCount, load that step's help text and
''' highlight or clear its label, while Next also runs the step's action: ending calls, asking for
''' the session count, opening roleplay windows, showing logs, starting recording and opening
''' playback. StepCount is the only position state, and every action depends on the steps before it
''' having run in order. Step 2 continues only if isRoleplay is True after the count window is
''' launched, and Next sets isRoleplay back to False at the end of every click.
''' </summary>
Public Class TutorialRoleplay

    ''' <summary>
    ''' Starts at 0 while Next reads "Start", so the first click runs step 1; Back is disabled at
    ''' step 1, so the count never goes below 1 after that.
    ''' </summary>
    Dim StepCount As Integer = 0
    ''' <summary>
    ''' When StepCount reaches this, LoadWizardFile swaps Next for Finish.
    ''' </summary>
    Dim TotalSteps As Integer = 9

    Private Sub btnSkipWizard_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSkipWizard.Click
        isRoleplay = False
        Me.Close()
    End Sub

    Private Sub btnNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnNext.Click
        btnNext.Text = "Next"
        StepCount += 1
        LoadWizardFile()
        ' Step 1 has no earlier step to return to.
        If StepCount = 1 Then
            btnBack.Enabled = False
        Else
            btnBack.Enabled = True
        End If
        If StepCount = 1 Then
            HangupActiveCalls(sender)
            lblStep1.BackColor = Color.Yellow
        End If
        If StepCount = 2 Then
            SetRoleplayCount(sender)
            lblStep2.BackColor = Color.Yellow
        End If
        If StepCount = 3 Then
            StartRoleplaySessions(sender)
            lblStep3.BackColor = Color.Yellow
        End If
        If StepCount = 4 Then
            ' With no sessions chosen, the status checkboxes are cleared and both logs are hidden
            ' instead of being launched.
            If NoRoleplay = 0 Then
                VoiceTalkMDI.chkSessionStatus.Checked = False
                VoiceTalkMDI.chkLineStatus.Checked = False
                StatusLog.Visible = False
                CallLog.Visible = False
            Else
                ActivateLogs(sender)
            End If
            lblStep4.BackColor = Color.Yellow
        End If
        If StepCount = 5 Then
            lblStep5.BackColor = Color.Yellow
        End If
        If StepCount = 6 Then
            startRecording(sender)
            lblStep6.BackColor = Color.Yellow
        End If
        If StepCount = 7 Then
            lblStep7.BackColor = Color.Yellow
        End If
        If StepCount = 8 Then
            startPlayback(sender)
            lblStep8.BackColor = Color.Yellow
        End If
        If StepCount = 9 Then
            lblStep9.BackColor = Color.Yellow
        End If
        ' This runs after step 2's check, so the value seen by SetRoleplayCount applies only to
        ' the click that launched the count window.
        isRoleplay = False
    End Sub

    Private Sub btnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' The current step's label is cleared before decrementing, so going from 5 to 4 clears
        ' lblStep5 and leaves lblStep4 yellow; no step action is undone.
        If StepCount = 1 Then
            lblStep1.BackColor = Color.Transparent
        End If
        If StepCount = 2 Then
            lblStep2.BackColor = Color.Transparent
        End If
        If StepCount = 3 Then
            lblStep3.BackColor = Color.Transparent
        End If
        If StepCount = 4 Then
            lblStep4.BackColor = Color.Transparent
        End If
        If StepCount = 5 Then
            lblStep5.BackColor = Color.Transparent
        End If

        If StepCount = 6 Then
            lblStep6.BackColor = Color.Transparent
        End If
        If StepCount = 7 Then
            lblStep7.BackColor = Color.Transparent
        End If
        If StepCount = 8 Then
            lblStep8.BackColor = Color.Transparent
        End If
        If StepCount = 9 Then
            lblStep9.BackColor = Color.Transparent
        End If

        StepCount -= 1
        LoadWizardFile()
        If StepCount = 1 Then
            btnBack.Enabled = False
        Else
            btnBack.Enabled = True
        End If
    End Sub

    Private Function LoadWizardFile()
        ' At step 3 this is "WizardRoleplay3.rtf" in the Help\Tutorial\WizardTextFiles folder
        ' under the startup path.
        Dim wizFileName As String = Application.StartupPath & "\Help\Tutorial\WizardTextFiles\WizardRoleplay" & StepCount.ToString & ".rtf"
        ' If the file is missing, the previous text and the Next/Finish visibility stay as they
        ' were, so Finish only appears when step 9's file exists.
        If IO.File.Exists(wizFileName) Then
            rtWizardDesc.LoadFile(wizFileName)
            If StepCount = TotalSteps Then
                btnNext.Visible = False
                btnFinish.Visible = True
            Else
                btnNext.Visible = True
                btnFinish.Visible = False
            End If
        End If
    End Function

    Private Sub btnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnFinish.Click
        Me.Close()
    End Sub

    Private Sub StartSession(ByVal sender As Object)
        VoiceTalkMDI.LaunchSession(sender, True)
    End Sub
    Private Sub HangupActiveCalls(ByVal sender As Object)
        'hang up all current calls
        If MsgBox("All Active Call Sessions Will Be Ended Before Roleplay Setup. Do You Wish To Continue?", MsgBoxStyle.YesNo, "Roleplay Setup") = MsgBoxResult.Yes Then
            ' Any answer other than Yes closes the wizard without hanging up.
            frmSessionSetup.HangupAll()
        Else
            MsgBox("Cannot Continue Wizard Without Hanging Up All Active Call Sessions. Wizard Will Now Close", MsgBoxStyle.Exclamation, "Active Call Sessions")
            Me.Close()
        End If
    End Sub
    Private Sub SetRoleplayCount(ByVal sender As Object)
        'set roleplay count
        LaunchMDIChild(RoleplayNo, VoiceTalkMDI, True)
        'check if user clicked start to indicate they want to start a Roleplay 
        If isRoleplay = False Then
            ' isRoleplay still False after the count window means the user did not confirm a
            ' count.
            MsgBox("Cannot Continue Wizard Without Selecting The Number Of Sessions. Wizard Will Now Close", MsgBoxStyle.Exclamation, "Active Call Sessions")
            Me.Close()
        End If
    End Sub
    Private Sub StartRoleplaySessions(ByVal sender As Object)

        'for roleplay count no open roleplay windows accordingly
        ' One window a roleplay: NoRoleplay = 2 opens two windows.
        For LoopCount = 0 To NoRoleplay - 1
            setRoleplayWindowX = 5
            ' Windows stack down the left edge with a 3-pixel gap; with a form height of 200,
            ' window 0 sits at Y=10 and window 1 at Y=213.
            setRoleplayWindowY = 10 + LoopCount * frmRoleplaySetup.Height + 3 * LoopCount
            LaunchRoleplay(New frmRoleplaySetup, VoiceTalkMDI, False)
        Next
    End Sub

    Private Sub ActivateLogs(ByVal sender As Object)
        ' When not logged on, step 4 opens nothing and leaves the checkboxes unchanged.
        If LoggedOnToSIP = True Then

            LaunchMDIChild(StatusLog, VoiceTalkMDI, False)
            LaunchMDIChild(CallLog, VoiceTalkMDI, False)
            VoiceTalkMDI.chkSessionStatus.Checked = True
            VoiceTalkMDI.chkLineStatus.Checked = True
        End If

    End Sub
#Region "recording"

    Private Sub startRecording(ByVal sender As Object)
        ' Each open roleplay records its chosen phone's line, as its Record button does.
        For Each Child As Form In VoiceTalkMDI.MdiChildren
            ' Only roleplay windows are touched, so other MDI children such as logs are skipped.
            If TypeOf Child Is frmRoleplaySetup Then CType(Child, frmRoleplaySetup).CheckkStartRecording.Checked = True
        Next
    End Sub

#End Region

    Private Sub startPlayback(ByVal sender As Object)

        ' Step 8 opens the playback window inside the main MDI form.
        LaunchMDIChild(frmPlayBack, VoiceTalkMDI, False)

    End Sub

    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shown until the first Next click renames it.
        btnNext.Text = "Start"
    End Sub
End Class
