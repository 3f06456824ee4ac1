<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmVolume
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
        Me.Frame8 = New System.Windows.Forms.GroupBox
        Me.SliderMicVol = New System.Windows.Forms.TrackBar
        Me.SliderSpkVol = New System.Windows.Forms.TrackBar
        Me.CheckSpkMute = New System.Windows.Forms.CheckBox
        Me.MicProgBar = New System.Windows.Forms.ProgressBar
        Me.CheckMuteMic = New System.Windows.Forms.CheckBox
        Me.LabelSpeakerVol = New System.Windows.Forms.Label
        Me.SpkProgBar = New System.Windows.Forms.ProgressBar
        Me.LabelMicVol = New System.Windows.Forms.Label
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.Frame8.SuspendLayout()
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame8
        '
        Me.Frame8.BackColor = System.Drawing.Color.Transparent
        Me.Frame8.Controls.Add(Me.BtnHelp1)
        Me.Frame8.Controls.Add(Me.SliderMicVol)
        Me.Frame8.Controls.Add(Me.SliderSpkVol)
        Me.Frame8.Controls.Add(Me.CheckSpkMute)
        Me.Frame8.Controls.Add(Me.MicProgBar)
        Me.Frame8.Controls.Add(Me.CheckMuteMic)
        Me.Frame8.Controls.Add(Me.LabelSpeakerVol)
        Me.Frame8.Controls.Add(Me.SpkProgBar)
        Me.Frame8.Controls.Add(Me.LabelMicVol)
        Me.Frame8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Frame8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.Black
        Me.Frame8.Location = New System.Drawing.Point(0, 0)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(146, 214)
        Me.Frame8.TabIndex = 106
        Me.Frame8.TabStop = False
        Me.Frame8.Text = " Volume Settings "
        '
        'SliderMicVol
        '
        Me.SliderMicVol.AutoSize = False
        Me.SliderMicVol.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SliderMicVol.Location = New System.Drawing.Point(97, 52)
        Me.SliderMicVol.Name = "SliderMicVol"
        Me.SliderMicVol.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SliderMicVol.Size = New System.Drawing.Size(21, 138)
        Me.SliderMicVol.TabIndex = 35
        Me.SliderMicVol.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'SliderSpkVol
        '
        Me.SliderSpkVol.AutoSize = False
        Me.SliderSpkVol.BackColor = System.Drawing.Color.LightSteelBlue
        Me.SliderSpkVol.Location = New System.Drawing.Point(9, 52)
        Me.SliderSpkVol.Name = "SliderSpkVol"
        Me.SliderSpkVol.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.SliderSpkVol.Size = New System.Drawing.Size(21, 138)
        Me.SliderSpkVol.TabIndex = 34
        Me.SliderSpkVol.TickStyle = System.Windows.Forms.TickStyle.None
        '
        'CheckSpkMute
        '
        Me.CheckSpkMute.BackColor = System.Drawing.Color.Transparent
        Me.CheckSpkMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckSpkMute.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSpkMute.ForeColor = System.Drawing.Color.Black
        Me.CheckSpkMute.Location = New System.Drawing.Point(9, 196)
        Me.CheckSpkMute.Name = "CheckSpkMute"
        Me.CheckSpkMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckSpkMute.Size = New System.Drawing.Size(53, 17)
        Me.CheckSpkMute.TabIndex = 29
        Me.CheckSpkMute.Text = "Mute"
        Me.CheckSpkMute.UseVisualStyleBackColor = False
        '
        'MicProgBar
        '
        Me.MicProgBar.Location = New System.Drawing.Point(7, 244)
        Me.MicProgBar.Name = "MicProgBar"
        Me.MicProgBar.Size = New System.Drawing.Size(194, 19)
        Me.MicProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.MicProgBar.TabIndex = 153
        Me.MicProgBar.Visible = False
        '
        'CheckMuteMic
        '
        Me.CheckMuteMic.BackColor = System.Drawing.Color.Transparent
        Me.CheckMuteMic.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMuteMic.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMuteMic.ForeColor = System.Drawing.Color.Black
        Me.CheckMuteMic.Location = New System.Drawing.Point(97, 196)
        Me.CheckMuteMic.Name = "CheckMuteMic"
        Me.CheckMuteMic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMuteMic.Size = New System.Drawing.Size(53, 17)
        Me.CheckMuteMic.TabIndex = 28
        Me.CheckMuteMic.Text = "Mute"
        Me.CheckMuteMic.UseVisualStyleBackColor = False
        '
        'LabelSpeakerVol
        '
        Me.LabelSpeakerVol.BackColor = System.Drawing.Color.Transparent
        Me.LabelSpeakerVol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSpeakerVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpeakerVol.ForeColor = System.Drawing.Color.Black
        Me.LabelSpeakerVol.Location = New System.Drawing.Point(11, 32)
        Me.LabelSpeakerVol.Name = "LabelSpeakerVol"
        Me.LabelSpeakerVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSpeakerVol.Size = New System.Drawing.Size(61, 17)
        Me.LabelSpeakerVol.TabIndex = 33
        Me.LabelSpeakerVol.Text = "Speaker:"
        '
        'SpkProgBar
        '
        Me.SpkProgBar.Location = New System.Drawing.Point(9, 219)
        Me.SpkProgBar.Name = "SpkProgBar"
        Me.SpkProgBar.Size = New System.Drawing.Size(194, 19)
        Me.SpkProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SpkProgBar.TabIndex = 151
        Me.SpkProgBar.Visible = False
        '
        'LabelMicVol
        '
        Me.LabelMicVol.BackColor = System.Drawing.Color.Transparent
        Me.LabelMicVol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMicVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMicVol.ForeColor = System.Drawing.Color.Black
        Me.LabelMicVol.Location = New System.Drawing.Point(78, 32)
        Me.LabelMicVol.Name = "LabelMicVol"
        Me.LabelMicVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelMicVol.Size = New System.Drawing.Size(81, 17)
        Me.LabelMicVol.TabIndex = 32
        Me.LabelMicVol.Text = "Microphone:"
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(124, 0)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 154
        '
        'frmVolume
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(146, 214)
        Me.Controls.Add(Me.Frame8)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.MaximizeBox = False
        Me.Name = "frmVolume"
        Me.ShowInTaskbar = False
        Me.Text = "Volume Setup (QuaveTro – All Rights Reserved)"
        Me.Frame8.ResumeLayout(False)
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Public WithEvents Frame8 As System.Windows.Forms.GroupBox
    Friend WithEvents SliderMicVol As System.Windows.Forms.TrackBar
    Friend WithEvents SliderSpkVol As System.Windows.Forms.TrackBar
    Public WithEvents CheckSpkMute As System.Windows.Forms.CheckBox
    Private WithEvents MicProgBar As System.Windows.Forms.ProgressBar
    Public WithEvents CheckMuteMic As System.Windows.Forms.CheckBox
    Public WithEvents LabelSpeakerVol As System.Windows.Forms.Label
    Private WithEvents SpkProgBar As System.Windows.Forms.ProgressBar
    Public WithEvents LabelMicVol As System.Windows.Forms.Label
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
End Class
