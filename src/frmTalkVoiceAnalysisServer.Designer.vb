Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTalkVoiceAnalysisServer
	Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Wird vom Windows Form-Designer benötigt.
    Private WithEvents tDraw As System.Windows.Forms.Timer

    '' NOTE: the following procedure is required by the Windows Form Designer
	<System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.tDraw = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'tDraw
        '
        Me.tDraw.Enabled = True
        Me.tDraw.Interval = 1000
        '
        'frmTalkVoiceAnalysisServer
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlText
        Me.ClientSize = New System.Drawing.Size(761, 82)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmTalkVoiceAnalysisServer"

        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "VoiceTalk Signal Screen (QuaveTro – All Rights Reserved)"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub

End Class
