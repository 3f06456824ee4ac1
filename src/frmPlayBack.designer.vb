Partial Class frmPlayBack
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPlayBack))
        Me.ilIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.statPlayback = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statPBRecordState = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.statPBFileName = New System.Windows.Forms.ToolStripStatusLabel()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.lblPause = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.CheckRegisterToProxy = New System.Windows.Forms.CheckBox()
        Me.EditDisplayName = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.EditTotalLines = New System.Windows.Forms.TextBox()
        Me.CheckEnableSoundDevice = New System.Windows.Forms.CheckBox()
        Me.EditOutBoundProxy = New System.Windows.Forms.TextBox()
        Me.BtnOnline = New System.Windows.Forms.Button()
        Me.EditSIPProxy = New System.Windows.Forms.TextBox()
        Me.EditLoginPwd = New System.Windows.Forms.TextBox()
        Me.EditLoginId = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.BtnClearLog = New System.Windows.Forms.Button()
        Me.ListStatusLog = New System.Windows.Forms.ListBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.ListViewLineStatus1 = New System.Windows.Forms.ListView()
        Me.VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX()
        Me.BtnPlayStop = New System.Windows.Forms.Button()
        Me.CheckPlayListen = New System.Windows.Forms.CheckBox()
        Me.BtnPlayPause = New System.Windows.Forms.Button()
        Me.chkAll = New System.Windows.Forms.CheckBox()
        Me.BtnPlayForward = New System.Windows.Forms.Button()
        Me.chkL16 = New System.Windows.Forms.CheckBox()
        Me.BtnPlayRewind = New System.Windows.Forms.Button()
        Me.chkL15 = New System.Windows.Forms.CheckBox()
        Me.BtnStartPlay = New System.Windows.Forms.Button()
        Me.chkL14 = New System.Windows.Forms.CheckBox()
        Me.chkL13 = New System.Windows.Forms.CheckBox()
        Me.chkL12 = New System.Windows.Forms.CheckBox()
        Me.chkL11 = New System.Windows.Forms.CheckBox()
        Me.chkL10 = New System.Windows.Forms.CheckBox()
        Me.chkL9 = New System.Windows.Forms.CheckBox()
        Me.chkL8 = New System.Windows.Forms.CheckBox()
        Me.chkL7 = New System.Windows.Forms.CheckBox()
        Me.chkL6 = New System.Windows.Forms.CheckBox()
        Me.chkL5 = New System.Windows.Forms.CheckBox()
        Me.chkL4 = New System.Windows.Forms.CheckBox()
        Me.chkL3 = New System.Windows.Forms.CheckBox()
        Me.chkL2 = New System.Windows.Forms.CheckBox()
        Me.chkL1 = New System.Windows.Forms.CheckBox()
        Me.sfdWav = New System.Windows.Forms.SaveFileDialog()
        Me.tStatusNotification = New System.Windows.Forms.Timer(Me.components)
        Me.lVoiceMode = New System.Windows.Forms.Label()
        Me.lAreaSelectionNotification = New System.Windows.Forms.Label()
        Me.bSave = New System.Windows.Forms.Button()
        Me.lBox = New System.Windows.Forms.TextBox()
        Me.bLabel = New System.Windows.Forms.Button()
        Me.bPlay = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.lblSelectRoleplay = New System.Windows.Forms.Label()
        Me.cmbLine = New System.Windows.Forms.ComboBox()
        Me.lblSelRecforpb = New System.Windows.Forms.Label()
        Me.cmbRecordingsList = New System.Windows.Forms.ComboBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnViewSpectrum = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.lblRecordTime = New System.Windows.Forms.Label()
        Me.lblLoudnessGauge = New System.Windows.Forms.Label()
        Me.Lbl5 = New System.Windows.Forms.Label()
        Me.pAverageLoudnessProgressBars = New System.Windows.Forms.Panel()
        Me.cpbLoudnessLow = New ColorProgressBar.ColorProgressBar()
        Me.cpbLoudnessHigh = New ColorProgressBar.ColorProgressBar()
        Me.cpbLoudnessMedium = New ColorProgressBar.ColorProgressBar()
        Me.Lbl4 = New System.Windows.Forms.Label()
        Me.Lbl3 = New System.Windows.Forms.Label()
        Me.Lbl2 = New System.Windows.Forms.Label()
        Me.Lbl1 = New System.Windows.Forms.Label()
        Me.hsbTimeScroll = New System.Windows.Forms.HScrollBar()
        Me.tPlayScroll = New System.Windows.Forms.Timer(Me.components)
        Me.BtnHelp1 = New VoiceTalk.btnHelp()
        Me.statPlayback.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame3.SuspendLayout()
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.pAverageLoudnessProgressBars.SuspendLayout()
        Me.SuspendLayout()
        '
        'ilIcons
        '
        Me.ilIcons.ImageStream = CType(resources.GetObject("ilIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ilIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ilIcons.Images.SetKeyName(0, "")
        Me.ilIcons.Images.SetKeyName(1, "Stop.ico")
        Me.ilIcons.Images.SetKeyName(2, "")
        Me.ilIcons.Images.SetKeyName(3, "")
        Me.ilIcons.Images.SetKeyName(4, "")
        Me.ilIcons.Images.SetKeyName(5, "")
        Me.ilIcons.Images.SetKeyName(6, "")
        Me.ilIcons.Images.SetKeyName(7, "")
        '
        'statPlayback
        '
        Me.statPlayback.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.statPBRecordState, Me.ToolStripStatusLabel2, Me.statPBFileName})
        Me.statPlayback.Location = New System.Drawing.Point(0, 444)
        Me.statPlayback.Name = "statPlayback"
        Me.statPlayback.Size = New System.Drawing.Size(745, 22)
        Me.statPlayback.TabIndex = 1
        Me.statPlayback.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Left
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(52, 17)
        Me.ToolStripStatusLabel1.Text = "Status : "
        '
        'statPBRecordState
        '
        Me.statPBRecordState.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.statPBRecordState.Name = "statPBRecordState"
        Me.statPBRecordState.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(33, 17)
        Me.ToolStripStatusLabel2.Text = "File : "
        '
        'statPBFileName
        '
        Me.statPBFileName.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.statPBFileName.Name = "statPBFileName"
        Me.statPBFileName.Size = New System.Drawing.Size(4, 17)
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.GroupBox2.Controls.Add(Me.lblPause)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Frame1)
        Me.GroupBox2.Controls.Add(Me.Frame3)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.ListViewLineStatus1)
        Me.GroupBox2.Controls.Add(Me.VaxSIPUserAgentOCX)
        Me.GroupBox2.Controls.Add(Me.BtnPlayStop)
        Me.GroupBox2.Controls.Add(Me.CheckPlayListen)
        Me.GroupBox2.Controls.Add(Me.BtnPlayPause)
        Me.GroupBox2.Controls.Add(Me.chkAll)
        Me.GroupBox2.Controls.Add(Me.BtnPlayForward)
        Me.GroupBox2.Controls.Add(Me.chkL16)
        Me.GroupBox2.Controls.Add(Me.BtnPlayRewind)
        Me.GroupBox2.Controls.Add(Me.chkL15)
        Me.GroupBox2.Controls.Add(Me.BtnStartPlay)
        Me.GroupBox2.Controls.Add(Me.chkL14)
        Me.GroupBox2.Controls.Add(Me.chkL13)
        Me.GroupBox2.Controls.Add(Me.chkL12)
        Me.GroupBox2.Controls.Add(Me.chkL11)
        Me.GroupBox2.Controls.Add(Me.chkL10)
        Me.GroupBox2.Controls.Add(Me.chkL9)
        Me.GroupBox2.Controls.Add(Me.chkL8)
        Me.GroupBox2.Controls.Add(Me.chkL7)
        Me.GroupBox2.Controls.Add(Me.chkL6)
        Me.GroupBox2.Controls.Add(Me.chkL5)
        Me.GroupBox2.Controls.Add(Me.chkL4)
        Me.GroupBox2.Controls.Add(Me.chkL3)
        Me.GroupBox2.Controls.Add(Me.chkL2)
        Me.GroupBox2.Controls.Add(Me.chkL1)
        Me.GroupBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(450, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(290, 429)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Playback recording through phones"
        '
        'lblPause
        '
        Me.lblPause.AutoSize = True
        Me.lblPause.BackColor = System.Drawing.Color.Yellow
        Me.lblPause.Location = New System.Drawing.Point(10, 199)
        Me.lblPause.Name = "lblPause"
        Me.lblPause.Size = New System.Drawing.Size(43, 13)
        Me.lblPause.TabIndex = 193
        Me.lblPause.Text = "Paused"
        Me.lblPause.Visible = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(22, 215)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(258, 91)
        Me.Label10.TabIndex = 192
        Me.Label10.Text = resources.GetString("Label10.Text")
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(8, 144)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(126, 13)
        Me.Label9.TabIndex = 191
        Me.Label9.Text = "Phone Playback Controls"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.CheckRegisterToProxy)
        Me.Frame1.Controls.Add(Me.EditDisplayName)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.Controls.Add(Me.EditTotalLines)
        Me.Frame1.Controls.Add(Me.CheckEnableSoundDevice)
        Me.Frame1.Controls.Add(Me.EditOutBoundProxy)
        Me.Frame1.Controls.Add(Me.BtnOnline)
        Me.Frame1.Controls.Add(Me.EditSIPProxy)
        Me.Frame1.Controls.Add(Me.EditLoginPwd)
        Me.Frame1.Controls.Add(Me.EditLoginId)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label7)
        Me.Frame1.Controls.Add(Me.Label8)
        Me.Frame1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 334)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(229, 25)
        Me.Frame1.TabIndex = 190
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " SIP Proxy Settings "
        Me.Frame1.Visible = False
        '
        'CheckRegisterToProxy
        '
        Me.CheckRegisterToProxy.BackColor = System.Drawing.SystemColors.Control
        Me.CheckRegisterToProxy.Checked = True
        Me.CheckRegisterToProxy.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckRegisterToProxy.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckRegisterToProxy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckRegisterToProxy.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckRegisterToProxy.Location = New System.Drawing.Point(8, 112)
        Me.CheckRegisterToProxy.Name = "CheckRegisterToProxy"
        Me.CheckRegisterToProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckRegisterToProxy.Size = New System.Drawing.Size(149, 17)
        Me.CheckRegisterToProxy.TabIndex = 59
        Me.CheckRegisterToProxy.Text = "Register to SIP Proxy"
        Me.CheckRegisterToProxy.UseVisualStyleBackColor = False
        '
        'EditDisplayName
        '
        Me.EditDisplayName.AcceptsReturn = True
        Me.EditDisplayName.BackColor = System.Drawing.SystemColors.Window
        Me.EditDisplayName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditDisplayName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditDisplayName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditDisplayName.Location = New System.Drawing.Point(8, 85)
        Me.EditDisplayName.MaxLength = 0
        Me.EditDisplayName.Name = "EditDisplayName"
        Me.EditDisplayName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditDisplayName.Size = New System.Drawing.Size(147, 21)
        Me.EditDisplayName.TabIndex = 58
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(11, 69)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(92, 17)
        Me.Label16.TabIndex = 57
        Me.Label16.Text = "Display-Name"
        '
        'EditTotalLines
        '
        Me.EditTotalLines.AcceptsReturn = True
        Me.EditTotalLines.BackColor = System.Drawing.SystemColors.Window
        Me.EditTotalLines.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditTotalLines.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTotalLines.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditTotalLines.Location = New System.Drawing.Point(269, 41)
        Me.EditTotalLines.MaxLength = 0
        Me.EditTotalLines.Name = "EditTotalLines"
        Me.EditTotalLines.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditTotalLines.Size = New System.Drawing.Size(105, 21)
        Me.EditTotalLines.TabIndex = 55
        Me.EditTotalLines.Text = "8"
        '
        'CheckEnableSoundDevice
        '
        Me.CheckEnableSoundDevice.BackColor = System.Drawing.SystemColors.Control
        Me.CheckEnableSoundDevice.Checked = True
        Me.CheckEnableSoundDevice.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckEnableSoundDevice.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckEnableSoundDevice.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEnableSoundDevice.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckEnableSoundDevice.Location = New System.Drawing.Point(269, 112)
        Me.CheckEnableSoundDevice.Name = "CheckEnableSoundDevice"
        Me.CheckEnableSoundDevice.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEnableSoundDevice.Size = New System.Drawing.Size(113, 16)
        Me.CheckEnableSoundDevice.TabIndex = 54
        Me.CheckEnableSoundDevice.Text = "Use sound device"
        Me.CheckEnableSoundDevice.UseVisualStyleBackColor = False
        '
        'EditOutBoundProxy
        '
        Me.EditOutBoundProxy.AcceptsReturn = True
        Me.EditOutBoundProxy.BackColor = System.Drawing.SystemColors.Window
        Me.EditOutBoundProxy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditOutBoundProxy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditOutBoundProxy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditOutBoundProxy.Location = New System.Drawing.Point(161, 85)
        Me.EditOutBoundProxy.MaxLength = 0
        Me.EditOutBoundProxy.Name = "EditOutBoundProxy"
        Me.EditOutBoundProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditOutBoundProxy.Size = New System.Drawing.Size(104, 21)
        Me.EditOutBoundProxy.TabIndex = 8
        '
        'BtnOnline
        '
        Me.BtnOnline.BackColor = System.Drawing.SystemColors.Control
        Me.BtnOnline.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnOnline.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnOnline.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnOnline.Location = New System.Drawing.Point(269, 68)
        Me.BtnOnline.Name = "BtnOnline"
        Me.BtnOnline.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnOnline.Size = New System.Drawing.Size(108, 33)
        Me.BtnOnline.TabIndex = 9
        Me.BtnOnline.Text = "Online"
        Me.BtnOnline.UseVisualStyleBackColor = False
        '
        'EditSIPProxy
        '
        Me.EditSIPProxy.AcceptsReturn = True
        Me.EditSIPProxy.BackColor = System.Drawing.SystemColors.Window
        Me.EditSIPProxy.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSIPProxy.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSIPProxy.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSIPProxy.Location = New System.Drawing.Point(164, 41)
        Me.EditSIPProxy.MaxLength = 0
        Me.EditSIPProxy.Name = "EditSIPProxy"
        Me.EditSIPProxy.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSIPProxy.Size = New System.Drawing.Size(101, 21)
        Me.EditSIPProxy.TabIndex = 7
        Me.EditSIPProxy.Text = "localhost"
        '
        'EditLoginPwd
        '
        Me.EditLoginPwd.AcceptsReturn = True
        Me.EditLoginPwd.BackColor = System.Drawing.SystemColors.Window
        Me.EditLoginPwd.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditLoginPwd.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditLoginPwd.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditLoginPwd.Location = New System.Drawing.Point(86, 41)
        Me.EditLoginPwd.MaxLength = 0
        Me.EditLoginPwd.Name = "EditLoginPwd"
        Me.EditLoginPwd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditLoginPwd.Size = New System.Drawing.Size(71, 21)
        Me.EditLoginPwd.TabIndex = 6
        Me.EditLoginPwd.Text = "sa"
        '
        'EditLoginId
        '
        Me.EditLoginId.AcceptsReturn = True
        Me.EditLoginId.BackColor = System.Drawing.SystemColors.Window
        Me.EditLoginId.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditLoginId.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditLoginId.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditLoginId.Location = New System.Drawing.Point(8, 41)
        Me.EditLoginId.MaxLength = 0
        Me.EditLoginId.Name = "EditLoginId"
        Me.EditLoginId.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditLoginId.Size = New System.Drawing.Size(71, 21)
        Me.EditLoginId.TabIndex = 5
        Me.EditLoginId.Text = "100"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(267, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 17)
        Me.Label5.TabIndex = 56
        Me.Label5.Text = "Total Lines"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(161, 69)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(105, 17)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Outbound-Proxy"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(163, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(73, 17)
        Me.Label6.TabIndex = 3
        Me.Label6.Text = "SIP Proxy"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(85, 25)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(69, 17)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "Password"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(8, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(58, 17)
        Me.Label8.TabIndex = 1
        Me.Label8.Text = "Login"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Controls.Add(Me.BtnClearLog)
        Me.Frame3.Controls.Add(Me.ListStatusLog)
        Me.Frame3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(8, 354)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(278, 14)
        Me.Frame3.TabIndex = 189
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " Status Log "
        Me.Frame3.Visible = False
        '
        'BtnClearLog
        '
        Me.BtnClearLog.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClearLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClearLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClearLog.Location = New System.Drawing.Point(193, 517)
        Me.BtnClearLog.Name = "BtnClearLog"
        Me.BtnClearLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClearLog.Size = New System.Drawing.Size(57, 21)
        Me.BtnClearLog.TabIndex = 46
        Me.BtnClearLog.Text = "Clear"
        Me.BtnClearLog.UseVisualStyleBackColor = False
        '
        'ListStatusLog
        '
        Me.ListStatusLog.BackColor = System.Drawing.Color.White
        Me.ListStatusLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListStatusLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListStatusLog.ForeColor = System.Drawing.Color.DarkBlue
        Me.ListStatusLog.Location = New System.Drawing.Point(3, 11)
        Me.ListStatusLog.Name = "ListStatusLog"
        Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListStatusLog.Size = New System.Drawing.Size(269, 199)
        Me.ListStatusLog.TabIndex = 45
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 371)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(71, 13)
        Me.Label3.TabIndex = 188
        Me.Label3.Text = "Line Status"
        Me.Label3.Visible = False
        '
        'ListViewLineStatus1
        '
        Me.ListViewLineStatus1.BackColor = System.Drawing.Color.White
        Me.ListViewLineStatus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewLineStatus1.ForeColor = System.Drawing.Color.Black
        Me.ListViewLineStatus1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewLineStatus1.Location = New System.Drawing.Point(6, 387)
        Me.ListViewLineStatus1.Name = "ListViewLineStatus1"
        Me.ListViewLineStatus1.Size = New System.Drawing.Size(247, 16)
        Me.ListViewLineStatus1.TabIndex = 187
        Me.ListViewLineStatus1.UseCompatibleStateImageBehavior = False
        Me.ListViewLineStatus1.View = System.Windows.Forms.View.Details
        Me.ListViewLineStatus1.Visible = False
        '
        'VaxSIPUserAgentOCX
        '
        Me.VaxSIPUserAgentOCX.Enabled = True
        Me.VaxSIPUserAgentOCX.Location = New System.Drawing.Point(6, 409)
        Me.VaxSIPUserAgentOCX.Name = "VaxSIPUserAgentOCX"
        Me.VaxSIPUserAgentOCX.OcxState = CType(resources.GetObject("VaxSIPUserAgentOCX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VaxSIPUserAgentOCX.Size = New System.Drawing.Size(11, 10)
        Me.VaxSIPUserAgentOCX.TabIndex = 75
        Me.VaxSIPUserAgentOCX.Visible = False
        '
        'BtnPlayStop
        '
        Me.BtnPlayStop.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.BtnPlayStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayStop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayStop.Location = New System.Drawing.Point(169, 169)
        Me.BtnPlayStop.Name = "BtnPlayStop"
        Me.BtnPlayStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayStop.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayStop.TabIndex = 74
        Me.BtnPlayStop.Text = "[]"
        Me.BtnPlayStop.UseVisualStyleBackColor = False
        '
        'CheckPlayListen
        '
        Me.CheckPlayListen.BackColor = System.Drawing.Color.Transparent
        Me.CheckPlayListen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPlayListen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPlayListen.ForeColor = System.Drawing.Color.Black
        Me.CheckPlayListen.Location = New System.Drawing.Point(213, 169)
        Me.CheckPlayListen.Name = "CheckPlayListen"
        Me.CheckPlayListen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPlayListen.Size = New System.Drawing.Size(65, 25)
        Me.CheckPlayListen.TabIndex = 65
        Me.CheckPlayListen.Text = "Listen"
        Me.CheckPlayListen.UseVisualStyleBackColor = False
        Me.CheckPlayListen.Visible = False
        '
        'BtnPlayPause
        '
        Me.BtnPlayPause.BackColor = System.Drawing.Color.Goldenrod
        Me.BtnPlayPause.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayPause.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayPause.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayPause.Location = New System.Drawing.Point(129, 169)
        Me.BtnPlayPause.Name = "BtnPlayPause"
        Me.BtnPlayPause.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayPause.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayPause.TabIndex = 73
        Me.BtnPlayPause.Text = "||"
        Me.BtnPlayPause.UseVisualStyleBackColor = False
        '
        'chkAll
        '
        Me.chkAll.AutoSize = True
        Me.chkAll.Enabled = False
        Me.chkAll.Location = New System.Drawing.Point(14, 23)
        Me.chkAll.Name = "chkAll"
        Me.chkAll.Size = New System.Drawing.Size(37, 17)
        Me.chkAll.TabIndex = 16
        Me.chkAll.Text = "All"
        Me.chkAll.UseVisualStyleBackColor = True
        Me.chkAll.Visible = False
        '
        'BtnPlayForward
        '
        Me.BtnPlayForward.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayForward.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayForward.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayForward.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayForward.Location = New System.Drawing.Point(50, 169)
        Me.BtnPlayForward.Name = "BtnPlayForward"
        Me.BtnPlayForward.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayForward.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayForward.TabIndex = 72
        Me.BtnPlayForward.Text = ">>"
        Me.BtnPlayForward.UseVisualStyleBackColor = False
        '
        'chkL16
        '
        Me.chkL16.AutoSize = True
        Me.chkL16.Enabled = False
        Me.chkL16.Location = New System.Drawing.Point(215, 115)
        Me.chkL16.Name = "chkL16"
        Me.chkL16.Size = New System.Drawing.Size(72, 17)
        Me.chkL16.TabIndex = 15
        Me.chkL16.Text = "Phone 16"
        Me.chkL16.UseVisualStyleBackColor = True
        '
        'BtnPlayRewind
        '
        Me.BtnPlayRewind.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayRewind.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayRewind.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayRewind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayRewind.Location = New System.Drawing.Point(10, 169)
        Me.BtnPlayRewind.Name = "BtnPlayRewind"
        Me.BtnPlayRewind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayRewind.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayRewind.TabIndex = 71
        Me.BtnPlayRewind.Text = "<<"
        Me.BtnPlayRewind.UseVisualStyleBackColor = False
        '
        'chkL15
        '
        Me.chkL15.AutoSize = True
        Me.chkL15.Enabled = False
        Me.chkL15.Location = New System.Drawing.Point(148, 115)
        Me.chkL15.Name = "chkL15"
        Me.chkL15.Size = New System.Drawing.Size(72, 17)
        Me.chkL15.TabIndex = 14
        Me.chkL15.Text = "Phone 15"
        Me.chkL15.UseVisualStyleBackColor = True
        '
        'BtnStartPlay
        '
        Me.BtnStartPlay.BackColor = System.Drawing.Color.LightGreen
        Me.BtnStartPlay.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnStartPlay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStartPlay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnStartPlay.Location = New System.Drawing.Point(89, 169)
        Me.BtnStartPlay.Name = "BtnStartPlay"
        Me.BtnStartPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnStartPlay.Size = New System.Drawing.Size(33, 25)
        Me.BtnStartPlay.TabIndex = 70
        Me.BtnStartPlay.Text = ">"
        Me.BtnStartPlay.UseVisualStyleBackColor = False
        '
        'chkL14
        '
        Me.chkL14.AutoSize = True
        Me.chkL14.Enabled = False
        Me.chkL14.Location = New System.Drawing.Point(81, 115)
        Me.chkL14.Name = "chkL14"
        Me.chkL14.Size = New System.Drawing.Size(72, 17)
        Me.chkL14.TabIndex = 13
        Me.chkL14.Text = "Phone 14"
        Me.chkL14.UseVisualStyleBackColor = True
        '
        'chkL13
        '
        Me.chkL13.AutoSize = True
        Me.chkL13.Enabled = False
        Me.chkL13.Location = New System.Drawing.Point(14, 115)
        Me.chkL13.Name = "chkL13"
        Me.chkL13.Size = New System.Drawing.Size(72, 17)
        Me.chkL13.TabIndex = 12
        Me.chkL13.Text = "Phone 13"
        Me.chkL13.UseVisualStyleBackColor = True
        '
        'chkL12
        '
        Me.chkL12.AutoSize = True
        Me.chkL12.Enabled = False
        Me.chkL12.Location = New System.Drawing.Point(215, 92)
        Me.chkL12.Name = "chkL12"
        Me.chkL12.Size = New System.Drawing.Size(72, 17)
        Me.chkL12.TabIndex = 11
        Me.chkL12.Text = "Phone 12"
        Me.chkL12.UseVisualStyleBackColor = True
        '
        'chkL11
        '
        Me.chkL11.AutoSize = True
        Me.chkL11.Enabled = False
        Me.chkL11.Location = New System.Drawing.Point(148, 92)
        Me.chkL11.Name = "chkL11"
        Me.chkL11.Size = New System.Drawing.Size(72, 17)
        Me.chkL11.TabIndex = 10
        Me.chkL11.Text = "Phone 11"
        Me.chkL11.UseVisualStyleBackColor = True
        '
        'chkL10
        '
        Me.chkL10.AutoSize = True
        Me.chkL10.Enabled = False
        Me.chkL10.Location = New System.Drawing.Point(81, 92)
        Me.chkL10.Name = "chkL10"
        Me.chkL10.Size = New System.Drawing.Size(72, 17)
        Me.chkL10.TabIndex = 9
        Me.chkL10.Text = "Phone 10"
        Me.chkL10.UseVisualStyleBackColor = True
        '
        'chkL9
        '
        Me.chkL9.AutoSize = True
        Me.chkL9.Enabled = False
        Me.chkL9.Location = New System.Drawing.Point(14, 92)
        Me.chkL9.Name = "chkL9"
        Me.chkL9.Size = New System.Drawing.Size(66, 17)
        Me.chkL9.TabIndex = 8
        Me.chkL9.Text = "Phone 9"
        Me.chkL9.UseVisualStyleBackColor = True
        '
        'chkL8
        '
        Me.chkL8.AutoSize = True
        Me.chkL8.Enabled = False
        Me.chkL8.Location = New System.Drawing.Point(215, 69)
        Me.chkL8.Name = "chkL8"
        Me.chkL8.Size = New System.Drawing.Size(66, 17)
        Me.chkL8.TabIndex = 7
        Me.chkL8.Text = "Phone 8"
        Me.chkL8.UseVisualStyleBackColor = True
        '
        'chkL7
        '
        Me.chkL7.AutoSize = True
        Me.chkL7.Enabled = False
        Me.chkL7.Location = New System.Drawing.Point(148, 69)
        Me.chkL7.Name = "chkL7"
        Me.chkL7.Size = New System.Drawing.Size(66, 17)
        Me.chkL7.TabIndex = 6
        Me.chkL7.Text = "Phone 7"
        Me.chkL7.UseVisualStyleBackColor = True
        '
        'chkL6
        '
        Me.chkL6.AutoSize = True
        Me.chkL6.Enabled = False
        Me.chkL6.Location = New System.Drawing.Point(81, 69)
        Me.chkL6.Name = "chkL6"
        Me.chkL6.Size = New System.Drawing.Size(66, 17)
        Me.chkL6.TabIndex = 5
        Me.chkL6.Text = "Phone 6"
        Me.chkL6.UseVisualStyleBackColor = True
        '
        'chkL5
        '
        Me.chkL5.AutoSize = True
        Me.chkL5.Enabled = False
        Me.chkL5.Location = New System.Drawing.Point(14, 69)
        Me.chkL5.Name = "chkL5"
        Me.chkL5.Size = New System.Drawing.Size(66, 17)
        Me.chkL5.TabIndex = 4
        Me.chkL5.Text = "Phone 5"
        Me.chkL5.UseVisualStyleBackColor = True
        '
        'chkL4
        '
        Me.chkL4.AutoSize = True
        Me.chkL4.Enabled = False
        Me.chkL4.Location = New System.Drawing.Point(215, 46)
        Me.chkL4.Name = "chkL4"
        Me.chkL4.Size = New System.Drawing.Size(66, 17)
        Me.chkL4.TabIndex = 3
        Me.chkL4.Text = "Phone 4"
        Me.chkL4.UseVisualStyleBackColor = True
        '
        'chkL3
        '
        Me.chkL3.AutoSize = True
        Me.chkL3.Enabled = False
        Me.chkL3.Location = New System.Drawing.Point(148, 46)
        Me.chkL3.Name = "chkL3"
        Me.chkL3.Size = New System.Drawing.Size(66, 17)
        Me.chkL3.TabIndex = 2
        Me.chkL3.Text = "Phone 3"
        Me.chkL3.UseVisualStyleBackColor = True
        '
        'chkL2
        '
        Me.chkL2.AutoSize = True
        Me.chkL2.Enabled = False
        Me.chkL2.Location = New System.Drawing.Point(81, 46)
        Me.chkL2.Name = "chkL2"
        Me.chkL2.Size = New System.Drawing.Size(66, 17)
        Me.chkL2.TabIndex = 1
        Me.chkL2.Text = "Phone 2"
        Me.chkL2.UseVisualStyleBackColor = True
        '
        'chkL1
        '
        Me.chkL1.AutoSize = True
        Me.chkL1.Enabled = False
        Me.chkL1.Location = New System.Drawing.Point(14, 46)
        Me.chkL1.Name = "chkL1"
        Me.chkL1.Size = New System.Drawing.Size(66, 17)
        Me.chkL1.TabIndex = 0
        Me.chkL1.Text = "Phone 1"
        Me.chkL1.UseVisualStyleBackColor = True
        '
        'sfdWav
        '
        Me.sfdWav.CreatePrompt = True
        Me.sfdWav.Filter = "Wav files (*.wav)|*.wav"
        Me.sfdWav.RestoreDirectory = True
        Me.sfdWav.SupportMultiDottedExtensions = True
        '
        'tStatusNotification
        '
        Me.tStatusNotification.Enabled = True
        Me.tStatusNotification.Interval = 1000
        '
        'lVoiceMode
        '
        Me.lVoiceMode.AutoSize = True
        Me.lVoiceMode.ForeColor = System.Drawing.Color.Teal
        Me.lVoiceMode.Location = New System.Drawing.Point(3, 66)
        Me.lVoiceMode.Name = "lVoiceMode"
        Me.lVoiceMode.Size = New System.Drawing.Size(10, 13)
        Me.lVoiceMode.TabIndex = 47
        Me.lVoiceMode.Text = "."
        '
        'lAreaSelectionNotification
        '
        Me.lAreaSelectionNotification.AutoSize = True
        Me.lAreaSelectionNotification.ForeColor = System.Drawing.Color.Teal
        Me.lAreaSelectionNotification.Location = New System.Drawing.Point(114, 66)
        Me.lAreaSelectionNotification.Name = "lAreaSelectionNotification"
        Me.lAreaSelectionNotification.Size = New System.Drawing.Size(51, 13)
        Me.lAreaSelectionNotification.TabIndex = 48
        Me.lAreaSelectionNotification.Text = "Selection"
        Me.lAreaSelectionNotification.Visible = False
        '
        'bSave
        '
        Me.bSave.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageIndex = 6
        Me.bSave.ImageList = Me.ilIcons
        Me.bSave.Location = New System.Drawing.Point(32, 44)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(20, 22)
        Me.bSave.TabIndex = 48
        Me.bSave.Tag = "Play"
        Me.bSave.UseVisualStyleBackColor = False
        '
        'lBox
        '
        Me.lBox.Location = New System.Drawing.Point(117, 44)
        Me.lBox.Name = "lBox"
        Me.lBox.Size = New System.Drawing.Size(127, 20)
        Me.lBox.TabIndex = 46
        '
        'bLabel
        '
        Me.bLabel.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.bLabel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bLabel.ForeColor = System.Drawing.Color.Teal
        Me.bLabel.Location = New System.Drawing.Point(58, 44)
        Me.bLabel.Name = "bLabel"
        Me.bLabel.Size = New System.Drawing.Size(56, 22)
        Me.bLabel.TabIndex = 43
        Me.bLabel.Tag = ""
        Me.bLabel.Text = "Label"
        Me.bLabel.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.bLabel.UseVisualStyleBackColor = False
        '
        'bPlay
        '
        Me.bPlay.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bPlay.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPlay.ImageIndex = 0
        Me.bPlay.ImageList = Me.ilIcons
        Me.bPlay.Location = New System.Drawing.Point(6, 44)
        Me.bPlay.Name = "bPlay"
        Me.bPlay.Size = New System.Drawing.Size(20, 22)
        Me.bPlay.TabIndex = 44
        Me.bPlay.Tag = "Play"
        Me.bPlay.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(2, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(437, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Use the Media Player to playback recording through the speaker, and label voice se" & _
            "gments"
        '
        'lblSelectRoleplay
        '
        Me.lblSelectRoleplay.AutoSize = True
        Me.lblSelectRoleplay.Location = New System.Drawing.Point(2, 13)
        Me.lblSelectRoleplay.Name = "lblSelectRoleplay"
        Me.lblSelectRoleplay.Size = New System.Drawing.Size(81, 13)
        Me.lblSelectRoleplay.TabIndex = 10
        Me.lblSelectRoleplay.Text = "Select Roleplay"
        '
        'cmbLine
        '
        Me.cmbLine.FormattingEnabled = True
        Me.cmbLine.Items.AddRange(New Object() {"Session 1", "Session 2", "Session 3", "Session 4", "Session 5", "Session 6", "Session 7", "Session 8", "Session 9", "Session 10", "Session 11", "Session 12", "Session 13", "Session 14", "Session 15", "Session 16"})
        Me.cmbLine.Location = New System.Drawing.Point(210, 10)
        Me.cmbLine.Name = "cmbLine"
        Me.cmbLine.Size = New System.Drawing.Size(220, 21)
        Me.cmbLine.TabIndex = 9
        '
        'lblSelRecforpb
        '
        Me.lblSelRecforpb.AutoSize = True
        Me.lblSelRecforpb.Location = New System.Drawing.Point(2, 40)
        Me.lblSelRecforpb.Name = "lblSelRecforpb"
        Me.lblSelRecforpb.Size = New System.Drawing.Size(145, 13)
        Me.lblSelRecforpb.TabIndex = 8
        Me.lblSelRecforpb.Text = "Select recording for playback"
        '
        'cmbRecordingsList
        '
        Me.cmbRecordingsList.FormattingEnabled = True
        Me.cmbRecordingsList.Location = New System.Drawing.Point(210, 37)
        Me.cmbRecordingsList.Name = "cmbRecordingsList"
        Me.cmbRecordingsList.Size = New System.Drawing.Size(220, 21)
        Me.cmbRecordingsList.TabIndex = 7
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.btnViewSpectrum)
        Me.Panel1.Controls.Add(Me.cmbRecordingsList)
        Me.Panel1.Controls.Add(Me.lblSelRecforpb)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.cmbLine)
        Me.Panel1.Controls.Add(Me.lblSelectRoleplay)
        Me.Panel1.Location = New System.Drawing.Point(6, 12)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(438, 109)
        Me.Panel1.TabIndex = 13
        '
        'btnViewSpectrum
        '
        Me.btnViewSpectrum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnViewSpectrum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnViewSpectrum.ForeColor = System.Drawing.Color.Teal
        Me.btnViewSpectrum.Location = New System.Drawing.Point(210, 65)
        Me.btnViewSpectrum.Name = "btnViewSpectrum"
        Me.btnViewSpectrum.Size = New System.Drawing.Size(220, 22)
        Me.btnViewSpectrum.TabIndex = 44
        Me.btnViewSpectrum.Tag = ""
        Me.btnViewSpectrum.Text = "View Signal "
        Me.btnViewSpectrum.TextImageRelation = System.Windows.Forms.TextImageRelation.TextAboveImage
        Me.btnViewSpectrum.UseVisualStyleBackColor = False
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.lblRecordTime)
        Me.Panel3.Controls.Add(Me.lblLoudnessGauge)
        Me.Panel3.Controls.Add(Me.lVoiceMode)
        Me.Panel3.Controls.Add(Me.Lbl5)
        Me.Panel3.Controls.Add(Me.lAreaSelectionNotification)
        Me.Panel3.Controls.Add(Me.pAverageLoudnessProgressBars)
        Me.Panel3.Controls.Add(Me.bPlay)
        Me.Panel3.Controls.Add(Me.bSave)
        Me.Panel3.Controls.Add(Me.Lbl4)
        Me.Panel3.Controls.Add(Me.bLabel)
        Me.Panel3.Controls.Add(Me.lBox)
        Me.Panel3.Controls.Add(Me.Lbl3)
        Me.Panel3.Controls.Add(Me.Lbl2)
        Me.Panel3.Controls.Add(Me.Lbl1)
        Me.Panel3.Controls.Add(Me.hsbTimeScroll)
        Me.Panel3.Location = New System.Drawing.Point(6, 362)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(438, 85)
        Me.Panel3.TabIndex = 15
        '
        'lblRecordTime
        '
        Me.lblRecordTime.AutoSize = True
        Me.lblRecordTime.ForeColor = System.Drawing.Color.Teal
        Me.lblRecordTime.Location = New System.Drawing.Point(0, 13)
        Me.lblRecordTime.Name = "lblRecordTime"
        Me.lblRecordTime.Size = New System.Drawing.Size(94, 13)
        Me.lblRecordTime.TabIndex = 49
        Me.lblRecordTime.Text = "Record Time (sec)"
        '
        'lblLoudnessGauge
        '
        Me.lblLoudnessGauge.AutoSize = True
        Me.lblLoudnessGauge.ForeColor = System.Drawing.Color.Teal
        Me.lblLoudnessGauge.Location = New System.Drawing.Point(247, 66)
        Me.lblLoudnessGauge.Name = "lblLoudnessGauge"
        Me.lblLoudnessGauge.Size = New System.Drawing.Size(61, 13)
        Me.lblLoudnessGauge.TabIndex = 56
        Me.lblLoudnessGauge.Text = "Voice Pitch"
        '
        'Lbl5
        '
        Me.Lbl5.AutoSize = True
        Me.Lbl5.Location = New System.Drawing.Point(394, -2)
        Me.Lbl5.Name = "Lbl5"
        Me.Lbl5.Size = New System.Drawing.Size(10, 13)
        Me.Lbl5.TabIndex = 20
        Me.Lbl5.Text = "."
        '
        'pAverageLoudnessProgressBars
        '
        Me.pAverageLoudnessProgressBars.Controls.Add(Me.cpbLoudnessLow)
        Me.pAverageLoudnessProgressBars.Controls.Add(Me.cpbLoudnessHigh)
        Me.pAverageLoudnessProgressBars.Controls.Add(Me.cpbLoudnessMedium)
        Me.pAverageLoudnessProgressBars.Location = New System.Drawing.Point(250, 44)
        Me.pAverageLoudnessProgressBars.Name = "pAverageLoudnessProgressBars"
        Me.pAverageLoudnessProgressBars.Size = New System.Drawing.Size(183, 20)
        Me.pAverageLoudnessProgressBars.TabIndex = 55
        '
        'cpbLoudnessLow
        '
        Me.cpbLoudnessLow.BarColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.cpbLoudnessLow.BorderColor = System.Drawing.Color.Black
        Me.cpbLoudnessLow.FillStyle = ColorProgressBar.ColorProgressBar.FillStyles.Dashed
        Me.cpbLoudnessLow.Location = New System.Drawing.Point(0, 0)
        Me.cpbLoudnessLow.Margin = New System.Windows.Forms.Padding(0)
        Me.cpbLoudnessLow.Maximum = 100
        Me.cpbLoudnessLow.Minimum = 0
        Me.cpbLoudnessLow.Name = "cpbLoudnessLow"
        Me.cpbLoudnessLow.Size = New System.Drawing.Size(60, 20)
        Me.cpbLoudnessLow.Step = 10
        Me.cpbLoudnessLow.TabIndex = 10
        Me.cpbLoudnessLow.TabStop = False
        Me.cpbLoudnessLow.Value = 0
        '
        'cpbLoudnessHigh
        '
        Me.cpbLoudnessHigh.BarColor = System.Drawing.Color.Red
        Me.cpbLoudnessHigh.BorderColor = System.Drawing.Color.Black
        Me.cpbLoudnessHigh.FillStyle = ColorProgressBar.ColorProgressBar.FillStyles.Dashed
        Me.cpbLoudnessHigh.Location = New System.Drawing.Point(120, 0)
        Me.cpbLoudnessHigh.Margin = New System.Windows.Forms.Padding(0)
        Me.cpbLoudnessHigh.Maximum = 100
        Me.cpbLoudnessHigh.Minimum = 0
        Me.cpbLoudnessHigh.Name = "cpbLoudnessHigh"
        Me.cpbLoudnessHigh.Size = New System.Drawing.Size(60, 20)
        Me.cpbLoudnessHigh.Step = 10
        Me.cpbLoudnessHigh.TabIndex = 12
        Me.cpbLoudnessHigh.TabStop = False
        Me.cpbLoudnessHigh.Value = 0
        '
        'cpbLoudnessMedium
        '
        Me.cpbLoudnessMedium.BarColor = System.Drawing.Color.Yellow
        Me.cpbLoudnessMedium.BorderColor = System.Drawing.Color.Black
        Me.cpbLoudnessMedium.FillStyle = ColorProgressBar.ColorProgressBar.FillStyles.Dashed
        Me.cpbLoudnessMedium.Location = New System.Drawing.Point(60, 0)
        Me.cpbLoudnessMedium.Margin = New System.Windows.Forms.Padding(0)
        Me.cpbLoudnessMedium.Maximum = 100
        Me.cpbLoudnessMedium.Minimum = 0
        Me.cpbLoudnessMedium.Name = "cpbLoudnessMedium"
        Me.cpbLoudnessMedium.Size = New System.Drawing.Size(60, 20)
        Me.cpbLoudnessMedium.Step = 10
        Me.cpbLoudnessMedium.TabIndex = 11
        Me.cpbLoudnessMedium.TabStop = False
        Me.cpbLoudnessMedium.Value = 0
        '
        'Lbl4
        '
        Me.Lbl4.AutoSize = True
        Me.Lbl4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Lbl4.Location = New System.Drawing.Point(307, -2)
        Me.Lbl4.Name = "Lbl4"
        Me.Lbl4.Size = New System.Drawing.Size(10, 13)
        Me.Lbl4.TabIndex = 19
        Me.Lbl4.Text = "."
        '
        'Lbl3
        '
        Me.Lbl3.AutoSize = True
        Me.Lbl3.Location = New System.Drawing.Point(207, -2)
        Me.Lbl3.Name = "Lbl3"
        Me.Lbl3.Size = New System.Drawing.Size(10, 13)
        Me.Lbl3.TabIndex = 18
        Me.Lbl3.Text = "."
        '
        'Lbl2
        '
        Me.Lbl2.AutoSize = True
        Me.Lbl2.Location = New System.Drawing.Point(104, -2)
        Me.Lbl2.Name = "Lbl2"
        Me.Lbl2.Size = New System.Drawing.Size(10, 13)
        Me.Lbl2.TabIndex = 17
        Me.Lbl2.Text = "."
        '
        'Lbl1
        '
        Me.Lbl1.AutoSize = True
        Me.Lbl1.Location = New System.Drawing.Point(3, -2)
        Me.Lbl1.Name = "Lbl1"
        Me.Lbl1.Size = New System.Drawing.Size(10, 13)
        Me.Lbl1.TabIndex = 16
        Me.Lbl1.Text = "."
        '
        'hsbTimeScroll
        '
        Me.hsbTimeScroll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.hsbTimeScroll.Location = New System.Drawing.Point(4, 26)
        Me.hsbTimeScroll.Minimum = 1
        Me.hsbTimeScroll.Name = "hsbTimeScroll"
        Me.hsbTimeScroll.Size = New System.Drawing.Size(429, 10)
        Me.hsbTimeScroll.TabIndex = 51
        Me.hsbTimeScroll.Value = 1
        '
        'tPlayScroll
        '
        Me.tPlayScroll.Interval = 50
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(718, -1)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 3
        '
        'frmPlayBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(745, 466)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.BtnHelp1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.statPlayback)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.Name = "frmPlayBack"
        Me.Text = "Conversation Playback (QuaveTro – All Rights Reserved)"
        Me.statPlayback.ResumeLayout(False)
        Me.statPlayback.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame3.ResumeLayout(False)
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.pAverageLoudnessProgressBars.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
