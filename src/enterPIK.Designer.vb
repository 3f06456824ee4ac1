<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
<Global.System.Diagnostics.CodeAnalysis.SuppressMessage("Microsoft.Naming", "CA1726")> _
Partial Class enterPIK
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
        Me.txtPIK1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtPIK2 = New System.Windows.Forms.TextBox
        Me.txtPIK3 = New System.Windows.Forms.TextBox
        Me.txtPIK4 = New System.Windows.Forms.TextBox
        Me.txtPIK5 = New System.Windows.Forms.TextBox
        Me.txtPIK6 = New System.Windows.Forms.TextBox
        Me.btnRegister = New System.Windows.Forms.Button
        Me.btnExit = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'txtPIK1
        '
        Me.txtPIK1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK1.Location = New System.Drawing.Point(57, 28)
        Me.txtPIK1.MaxLength = 4
        Me.txtPIK1.Name = "txtPIK1"
        Me.txtPIK1.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK1.TabIndex = 0
        Me.txtPIK1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "PIK"
        '
        'txtPIK2
        '
        Me.txtPIK2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK2.Location = New System.Drawing.Point(127, 28)
        Me.txtPIK2.MaxLength = 4
        Me.txtPIK2.Name = "txtPIK2"
        Me.txtPIK2.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK2.TabIndex = 2
        Me.txtPIK2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPIK3
        '
        Me.txtPIK3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK3.Location = New System.Drawing.Point(197, 28)
        Me.txtPIK3.MaxLength = 4
        Me.txtPIK3.Name = "txtPIK3"
        Me.txtPIK3.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK3.TabIndex = 3
        Me.txtPIK3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPIK4
        '
        Me.txtPIK4.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK4.Location = New System.Drawing.Point(267, 28)
        Me.txtPIK4.Name = "txtPIK4"
        Me.txtPIK4.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK4.TabIndex = 4
        Me.txtPIK4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPIK5
        '
        Me.txtPIK5.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK5.Location = New System.Drawing.Point(337, 28)
        Me.txtPIK5.Name = "txtPIK5"
        Me.txtPIK5.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK5.TabIndex = 5
        Me.txtPIK5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPIK6
        '
        Me.txtPIK6.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtPIK6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtPIK6.Location = New System.Drawing.Point(407, 28)
        Me.txtPIK6.Name = "txtPIK6"
        Me.txtPIK6.Size = New System.Drawing.Size(64, 21)
        Me.txtPIK6.TabIndex = 6
        Me.txtPIK6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRegister
        '
        Me.btnRegister.Location = New System.Drawing.Point(186, 54)
        Me.btnRegister.Name = "btnRegister"
        Me.btnRegister.Size = New System.Drawing.Size(75, 23)
        Me.btnRegister.TabIndex = 7
        Me.btnRegister.Text = "Register"
        Me.btnRegister.UseVisualStyleBackColor = True
        '
        'btnExit
        '
        Me.btnExit.Location = New System.Drawing.Point(267, 54)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(75, 23)
        Me.btnExit.TabIndex = 8
        Me.btnExit.Text = "Exit"
        Me.btnExit.UseVisualStyleBackColor = True
        '
        'enterPIK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(495, 82)
        Me.Controls.Add(Me.btnExit)
        Me.Controls.Add(Me.btnRegister)
        Me.Controls.Add(Me.txtPIK6)
        Me.Controls.Add(Me.txtPIK5)
        Me.Controls.Add(Me.txtPIK4)
        Me.Controls.Add(Me.txtPIK3)
        Me.Controls.Add(Me.txtPIK2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtPIK1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "enterPIK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Enter PIK"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtPIK1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtPIK2 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIK3 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIK4 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIK5 As System.Windows.Forms.TextBox
    Friend WithEvents txtPIK6 As System.Windows.Forms.TextBox
    Friend WithEvents btnRegister As System.Windows.Forms.Button
    Friend WithEvents btnExit As System.Windows.Forms.Button
End Class
