''' <summary>
''' Walks the user through an eight-step tutorial. StepCount is the shared state: Next and Back move
''' it by one, and LoadWizardFile uses it to choose which RTF description to show. Next also
''' highlights the label for the step being entered. For steps four to eight, Next calls the
''' matching VoiceTalkMDI action with its second argument set to True, so the session setup dialogs
''' open one after another. Finish hides this form, opens the roleplay tutorial as an MDI child and
''' then closes this form.
''' </summary>
Public Class Tutorial1

    ''' <summary>
    ''' Starts at 0, so the first click on Next (captioned Start by the Load handler) moves to step
    ''' 1.
    ''' </summary>
    Private StepCount As Integer = 0
    ''' <summary>
    ''' LoadWizardFile compares StepCount with this value to swap the Next button for Finish on the
    ''' last step.
    ''' </summary>
    Private TotalSteps As Integer = 8

    Private Sub btnSkipWizard_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSkipWizard.Click

        Me.Close()

    End Sub

    Private Sub btnNext_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnNext.Click

        btnNext.Text = "Next"

        ' StepCount is incremented before the file is loaded, so the text and highlight match the
        ' step being entered. For example, going from 3 to 4 loads Wizard4.rtf, runs Login and
        ' highlights lblStep4.
        StepCount += 1
        LoadWizardFile()

        'If it is the 1st step in the wizard disable the back button
        If StepCount = 1 Then
            btnBack.Enabled = False
        Else
            btnBack.Enabled = True
        End If

        If StepCount = 1 Then
            lblStep1.BackColor = Color.Yellow
        End If

        If StepCount = 2 Then
            lblStep2.BackColor = Color.Yellow
        End If

        If StepCount = 3 Then
            lblStep3.BackColor = Color.Yellow
        End If

        If StepCount = 4 Then
            Call Login(sender)
            lblStep4.BackColor = Color.Yellow
        End If

        If StepCount = 5 Then
            Call SetSessionName(sender)
            lblStep5.BackColor = Color.Yellow
        End If

        If StepCount = 6 Then
            Call SetSessionFolder(sender)
            lblStep6.BackColor = Color.Yellow
        End If

        If StepCount = 7 Then
            Call SelectAudioDevice(sender)
            lblStep7.BackColor = Color.Yellow
        End If

        If StepCount = 8 Then
            Call StartSession(sender)
            lblStep8.BackColor = Color.Yellow
        End If

    End Sub

    Private Sub btnBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnBack.Click

        ' The highlight for the step being left is cleared before StepCount is decremented,
        ' because these checks read its current value.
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

        StepCount -= 1
        LoadWizardFile()

        'If it is the 1st step in the wizard disable the back button
        If StepCount = 1 Then
            btnBack.Enabled = False
        Else
            btnBack.Enabled = True
        End If

    End Sub

    Private Function LoadWizardFile()
        ' Builds the path from the startup folder and the step number. For example, step 3 gives
        ' Help\Tutorial\WizardTextFiles\Wizard3.rtf.
        Dim sFullFileName As String = Application.StartupPath + "\Help\Tutorial\WizardTextFiles\Wizard" + StepCount.ToString + ".rtf"
        ' If the file is missing, the description and the Next/Finish buttons stay as they were
        ' for the previous step.
        If IO.File.Exists(sFullFileName) Then
            rtWizardDesc.LoadFile(sFullFileName)

            ' This check runs only when the file exists, so Finish replaces Next at step 8 only if
            ' Wizard8.rtf is present.
            If StepCount = TotalSteps Then
                btnNext.Visible = False
                btnFinish.Visible = True
            Else
                btnNext.Visible = True
                btnFinish.Visible = False
            End If

        End If
    End Function

    Private Sub btnFinish_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnFinish.Click

        Call LaunchSessionSetupRoleplayWizard(sender)

    End Sub

    Private Sub Login(ByVal sender As Object)
        VoiceTalkMDI.NewSession(sender, True)
    End Sub

    Private Sub SetSessionName(ByVal sender As Object)
        VoiceTalkMDI.SelectSessionName(sender, True)
    End Sub

    Private Sub SetSessionFolder(ByVal sender As Object)
        VoiceTalkMDI.SelectProjectFolder(sender, True)
    End Sub

    Private Sub SelectAudioDevice(ByVal sender As Object)
        VoiceTalkMDI.AudioSetup(sender, True)
    End Sub

    Private Sub StartSession(ByVal sender As Object)
        VoiceTalkMDI.LaunchSession(sender, True)
        ' Raises this form back to the front after LaunchSession has run.
        Me.BringToFront()
    End Sub

    Private Sub LaunchSessionSetupRoleplayWizard(ByVal sender As Object)
        ' The form is hidden while the roleplay tutorial opens, then closed once LaunchMDIChild
        ' returns.
        Me.Visible = False

        'Launch the Session Setup Roleplay Wizard.
        LaunchMDIChild(New TutorialRoleplay, VoiceTalkMDI, False)

        Me.Close()
    End Sub

    Private Sub MyBase_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        btnNext.Text = "Start"
    End Sub

End Class
