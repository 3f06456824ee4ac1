<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CallLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        Try
            If flagClose = False Then
                Me.Visible = False
                VoiceTalkMDI.LineStatusLogToolStripMenuItem.Checked = False
                VoiceTalkMDI.chkLineStatus.Checked = False
            Else
                If disposing AndAlso components IsNot Nothing Then
                    components.Dispose()
                End If
                MyBase.Dispose(disposing)
            End If
        Catch
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
            MyBase.Dispose(disposing)
        End Try


    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.ListViewLineStatus1 = New System.Windows.Forms.ListView
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(0, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 187
        Me.Label1.Text = "Line Status"
        '
        'ListViewLineStatus1
        '
        Me.ListViewLineStatus1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListViewLineStatus1.BackColor = System.Drawing.Color.White
        Me.ListViewLineStatus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewLineStatus1.ForeColor = System.Drawing.Color.Black
        Me.ListViewLineStatus1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewLineStatus1.Location = New System.Drawing.Point(3, 23)
        Me.ListViewLineStatus1.Name = "ListViewLineStatus1"
        Me.ListViewLineStatus1.Size = New System.Drawing.Size(247, 423)
        Me.ListViewLineStatus1.TabIndex = 186
        Me.ListViewLineStatus1.UseCompatibleStateImageBehavior = False
        Me.ListViewLineStatus1.View = System.Windows.Forms.View.Details
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(227, 4)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 188
        '
        'CallLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(255, 453)
        Me.Controls.Add(Me.BtnHelp1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ListViewLineStatus1)
        Me.Location = New System.Drawing.Point(292, 0)
        Me.MaximizeBox = False
        Me.Name = "CallLog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Line Status (QuaveTro – All Rights Reserved)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ListViewLineStatus1 As System.Windows.Forms.ListView
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
End Class
