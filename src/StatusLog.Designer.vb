<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class StatusLog
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If flagClose = False Then
                Me.Visible = False
                VoiceTalkMDI.SessionStatusLogToolStripMenuItem.Checked = False
                VoiceTalkMDI.chkSessionStatus.Checked = False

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
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.BtnClearLog = New System.Windows.Forms.Button
        Me.ListStatusLog = New System.Windows.Forms.ListBox
        Me.Frame3.SuspendLayout()
        Me.SuspendLayout()
        '
        'Frame3
        '
        Me.Frame3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Controls.Add(Me.BtnHelp1)
        Me.Frame3.Controls.Add(Me.BtnClearLog)
        Me.Frame3.Controls.Add(Me.ListStatusLog)
        Me.Frame3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(0, 0)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(206, 563)
        Me.Frame3.TabIndex = 187
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " Status Log "
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(184, 0)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 47
        '
        'BtnClearLog
        '
        Me.BtnClearLog.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnClearLog.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClearLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClearLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClearLog.Location = New System.Drawing.Point(144, 534)
        Me.BtnClearLog.Name = "BtnClearLog"
        Me.BtnClearLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClearLog.Size = New System.Drawing.Size(57, 21)
        Me.BtnClearLog.TabIndex = 46
        Me.BtnClearLog.Text = "Clear"
        Me.BtnClearLog.UseVisualStyleBackColor = False
        '
        'ListStatusLog
        '
        Me.ListStatusLog.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListStatusLog.BackColor = System.Drawing.Color.White
        Me.ListStatusLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListStatusLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListStatusLog.ForeColor = System.Drawing.Color.DarkBlue
        Me.ListStatusLog.Location = New System.Drawing.Point(6, 17)
        Me.ListStatusLog.Name = "ListStatusLog"
        Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListStatusLog.Size = New System.Drawing.Size(195, 511)
        Me.ListStatusLog.TabIndex = 45
        '
        'StatusLog
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(206, 563)
        Me.Controls.Add(Me.Frame3)
        Me.Location = New System.Drawing.Point(565, 0)
        Me.MaximizeBox = False
        Me.Name = "StatusLog"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Session Status Log (QuaveTro – All Rights Reserved)"
        Me.Frame3.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents BtnClearLog As System.Windows.Forms.Button
    Public WithEvents ListStatusLog As System.Windows.Forms.ListBox
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
End Class
