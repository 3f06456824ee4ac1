<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Tutorial1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.pnlTute = New System.Windows.Forms.Panel
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.lblStep7 = New System.Windows.Forms.Label
        Me.lblStep8 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rtWizardDesc = New System.Windows.Forms.RichTextBox
        Me.lblStep6 = New System.Windows.Forms.Label
        Me.lblStep5 = New System.Windows.Forms.Label
        Me.lblStep4 = New System.Windows.Forms.Label
        Me.lblStep3 = New System.Windows.Forms.Label
        Me.lblStep2 = New System.Windows.Forms.Label
        Me.lblStep1 = New System.Windows.Forms.Label
        Me.btnSkipWizard = New System.Windows.Forms.Button
        Me.btnNext = New System.Windows.Forms.Button
        Me.btnBack = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnFinish = New System.Windows.Forms.Button
        Me.pnlTute.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnlTute
        '
        Me.pnlTute.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pnlTute.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlTute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlTute.Controls.Add(Me.BtnHelp1)
        Me.pnlTute.Controls.Add(Me.lblStep7)
        Me.pnlTute.Controls.Add(Me.lblStep8)
        Me.pnlTute.Controls.Add(Me.Panel1)
        Me.pnlTute.Controls.Add(Me.lblStep6)
        Me.pnlTute.Controls.Add(Me.lblStep5)
        Me.pnlTute.Controls.Add(Me.lblStep4)
        Me.pnlTute.Controls.Add(Me.lblStep3)
        Me.pnlTute.Controls.Add(Me.lblStep2)
        Me.pnlTute.Controls.Add(Me.lblStep1)
        Me.pnlTute.Controls.Add(Me.btnSkipWizard)
        Me.pnlTute.Controls.Add(Me.btnNext)
        Me.pnlTute.Controls.Add(Me.btnBack)
        Me.pnlTute.Controls.Add(Me.Label1)
        Me.pnlTute.Controls.Add(Me.btnFinish)
        Me.pnlTute.Location = New System.Drawing.Point(0, 0)
        Me.pnlTute.Name = "pnlTute"
        Me.pnlTute.Size = New System.Drawing.Size(777, 584)
        Me.pnlTute.TabIndex = 0
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(742, 3)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 14
        '
        'lblStep7
        '
        Me.lblStep7.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep7.AutoSize = True
        Me.lblStep7.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep7.Location = New System.Drawing.Point(594, 53)
        Me.lblStep7.Name = "lblStep7"
        Me.lblStep7.Size = New System.Drawing.Size(61, 19)
        Me.lblStep7.TabIndex = 13
        Me.lblStep7.Text = "Step 7"
        '
        'lblStep8
        '
        Me.lblStep8.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep8.AutoSize = True
        Me.lblStep8.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep8.Location = New System.Drawing.Point(688, 53)
        Me.lblStep8.Name = "lblStep8"
        Me.lblStep8.Size = New System.Drawing.Size(61, 19)
        Me.lblStep8.TabIndex = 12
        Me.lblStep8.Text = "Step 8"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rtWizardDesc)
        Me.Panel1.Location = New System.Drawing.Point(11, 75)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(753, 467)
        Me.Panel1.TabIndex = 10
        '
        'rtWizardDesc
        '
        Me.rtWizardDesc.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.rtWizardDesc.BackColor = System.Drawing.Color.White
        Me.rtWizardDesc.Font = New System.Drawing.Font("Arial", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rtWizardDesc.Location = New System.Drawing.Point(3, 3)
        Me.rtWizardDesc.Name = "rtWizardDesc"
        Me.rtWizardDesc.ReadOnly = True
        Me.rtWizardDesc.Size = New System.Drawing.Size(747, 461)
        Me.rtWizardDesc.TabIndex = 1
        Me.rtWizardDesc.Text = "Click Start"
        '
        'lblStep6
        '
        Me.lblStep6.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep6.AutoSize = True
        Me.lblStep6.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep6.Location = New System.Drawing.Point(500, 53)
        Me.lblStep6.Name = "lblStep6"
        Me.lblStep6.Size = New System.Drawing.Size(61, 19)
        Me.lblStep6.TabIndex = 9
        Me.lblStep6.Text = "Step 6"
        '
        'lblStep5
        '
        Me.lblStep5.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep5.AutoSize = True
        Me.lblStep5.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep5.Location = New System.Drawing.Point(406, 53)
        Me.lblStep5.Name = "lblStep5"
        Me.lblStep5.Size = New System.Drawing.Size(61, 19)
        Me.lblStep5.TabIndex = 8
        Me.lblStep5.Text = "Step 5"
        '
        'lblStep4
        '
        Me.lblStep4.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep4.AutoSize = True
        Me.lblStep4.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep4.Location = New System.Drawing.Point(312, 53)
        Me.lblStep4.Name = "lblStep4"
        Me.lblStep4.Size = New System.Drawing.Size(61, 19)
        Me.lblStep4.TabIndex = 7
        Me.lblStep4.Text = "Step 4"
        '
        'lblStep3
        '
        Me.lblStep3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep3.AutoSize = True
        Me.lblStep3.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep3.Location = New System.Drawing.Point(218, 53)
        Me.lblStep3.Name = "lblStep3"
        Me.lblStep3.Size = New System.Drawing.Size(61, 19)
        Me.lblStep3.TabIndex = 6
        Me.lblStep3.Text = "Step 3"
        '
        'lblStep2
        '
        Me.lblStep2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep2.AutoSize = True
        Me.lblStep2.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep2.Location = New System.Drawing.Point(124, 53)
        Me.lblStep2.Name = "lblStep2"
        Me.lblStep2.Size = New System.Drawing.Size(61, 19)
        Me.lblStep2.TabIndex = 5
        Me.lblStep2.Text = "Step 2"
        '
        'lblStep1
        '
        Me.lblStep1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblStep1.AutoSize = True
        Me.lblStep1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStep1.Location = New System.Drawing.Point(30, 53)
        Me.lblStep1.Name = "lblStep1"
        Me.lblStep1.Size = New System.Drawing.Size(61, 19)
        Me.lblStep1.TabIndex = 4
        Me.lblStep1.Text = "Step 1"
        '
        'btnSkipWizard
        '
        Me.btnSkipWizard.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnSkipWizard.Location = New System.Drawing.Point(437, 548)
        Me.btnSkipWizard.Name = "btnSkipWizard"
        Me.btnSkipWizard.Size = New System.Drawing.Size(75, 23)
        Me.btnSkipWizard.TabIndex = 3
        Me.btnSkipWizard.Text = "Skip Wizard"
        Me.btnSkipWizard.UseVisualStyleBackColor = True
        '
        'btnNext
        '
        Me.btnNext.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnNext.Location = New System.Drawing.Point(356, 548)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(75, 23)
        Me.btnNext.TabIndex = 2
        Me.btnNext.Text = "Next"
        Me.btnNext.UseVisualStyleBackColor = True
        '
        'btnBack
        '
        Me.btnBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnBack.Enabled = False
        Me.btnBack.Location = New System.Drawing.Point(275, 548)
        Me.btnBack.Name = "btnBack"
        Me.btnBack.Size = New System.Drawing.Size(75, 23)
        Me.btnBack.TabIndex = 1
        Me.btnBack.Text = "Back"
        Me.btnBack.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(246, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(315, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "VoiceTalk Project Setup Wizard"
        '
        'btnFinish
        '
        Me.btnFinish.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.btnFinish.Location = New System.Drawing.Point(356, 548)
        Me.btnFinish.Name = "btnFinish"
        Me.btnFinish.Size = New System.Drawing.Size(75, 23)
        Me.btnFinish.TabIndex = 11
        Me.btnFinish.Text = "Finish"
        Me.btnFinish.UseVisualStyleBackColor = True
        Me.btnFinish.Visible = False
        '
        'Tutorial1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(777, 584)
        Me.Controls.Add(Me.pnlTute)
        Me.MaximizeBox = False
        Me.Name = "Tutorial1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Session Setup Tutorial (Northwind Audio – All Rights Reserved)"
        Me.pnlTute.ResumeLayout(False)
        Me.pnlTute.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnlTute As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblStep6 As System.Windows.Forms.Label
    Friend WithEvents lblStep5 As System.Windows.Forms.Label
    Friend WithEvents lblStep4 As System.Windows.Forms.Label
    Friend WithEvents lblStep3 As System.Windows.Forms.Label
    Friend WithEvents lblStep2 As System.Windows.Forms.Label
    Friend WithEvents lblStep1 As System.Windows.Forms.Label
    Friend WithEvents btnSkipWizard As System.Windows.Forms.Button
    Friend WithEvents btnNext As System.Windows.Forms.Button
    Friend WithEvents btnBack As System.Windows.Forms.Button
    Friend WithEvents rtWizardDesc As System.Windows.Forms.RichTextBox
    Friend WithEvents btnFinish As System.Windows.Forms.Button
    Friend WithEvents lblStep8 As System.Windows.Forms.Label
    Friend WithEvents lblStep7 As System.Windows.Forms.Label
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
End Class
