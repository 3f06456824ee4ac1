Partial Class frmSessionSetup
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSessionSetup))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnVolume = New System.Windows.Forms.Button
        Me.MicProgBar = New System.Windows.Forms.ProgressBar
        Me.SpkProgBar = New System.Windows.Forms.ProgressBar
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.btnHangUpCall = New System.Windows.Forms.Button
        Me.btnDialCall = New System.Windows.Forms.Button
        Me.btnCall16 = New System.Windows.Forms.Button
        Me.btnHP16 = New System.Windows.Forms.Button
        Me.btnCall15 = New System.Windows.Forms.Button
        Me.btnHP15 = New System.Windows.Forms.Button
        Me.btnCall14 = New System.Windows.Forms.Button
        Me.btnHP14 = New System.Windows.Forms.Button
        Me.btnCall13 = New System.Windows.Forms.Button
        Me.btnHP13 = New System.Windows.Forms.Button
        Me.btnCall12 = New System.Windows.Forms.Button
        Me.btnHP12 = New System.Windows.Forms.Button
        Me.btnCall11 = New System.Windows.Forms.Button
        Me.btnHP11 = New System.Windows.Forms.Button
        Me.btnCall10 = New System.Windows.Forms.Button
        Me.btnHP10 = New System.Windows.Forms.Button
        Me.btnCall9 = New System.Windows.Forms.Button
        Me.btnHP9 = New System.Windows.Forms.Button
        Me.btnCall8 = New System.Windows.Forms.Button
        Me.btnHP8 = New System.Windows.Forms.Button
        Me.btnCall7 = New System.Windows.Forms.Button
        Me.btnHP7 = New System.Windows.Forms.Button
        Me.btnCall6 = New System.Windows.Forms.Button
        Me.btnHP6 = New System.Windows.Forms.Button
        Me.btnCall5 = New System.Windows.Forms.Button
        Me.btnHP5 = New System.Windows.Forms.Button
        Me.btnCall4 = New System.Windows.Forms.Button
        Me.btnHP4 = New System.Windows.Forms.Button
        Me.btnCall3 = New System.Windows.Forms.Button
        Me.btnHP3 = New System.Windows.Forms.Button
        Me.btnCall2 = New System.Windows.Forms.Button
        Me.btnHP2 = New System.Windows.Forms.Button
        Me.btnCall1 = New System.Windows.Forms.Button
        Me.btnHP1 = New System.Windows.Forms.Button
        Me.pbCalling16 = New System.Windows.Forms.PictureBox
        Me.pbCalling15 = New System.Windows.Forms.PictureBox
        Me.pbCalling14 = New System.Windows.Forms.PictureBox
        Me.pbCalling13 = New System.Windows.Forms.PictureBox
        Me.pbCalling12 = New System.Windows.Forms.PictureBox
        Me.pbCalling11 = New System.Windows.Forms.PictureBox
        Me.pbCalling10 = New System.Windows.Forms.PictureBox
        Me.pbCalling9 = New System.Windows.Forms.PictureBox
        Me.pbCalling8 = New System.Windows.Forms.PictureBox
        Me.pbCalling7 = New System.Windows.Forms.PictureBox
        Me.pbCalling6 = New System.Windows.Forms.PictureBox
        Me.pbCalling5 = New System.Windows.Forms.PictureBox
        Me.pbCalling4 = New System.Windows.Forms.PictureBox
        Me.pbCalling3 = New System.Windows.Forms.PictureBox
        Me.pbCalling2 = New System.Windows.Forms.PictureBox
        Me.pbCalling1 = New System.Windows.Forms.PictureBox
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.BtnClearLog = New System.Windows.Forms.Button
        Me.ListStatusLog = New System.Windows.Forms.ListBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.chkUser16 = New System.Windows.Forms.CheckBox
        Me.chkUser15 = New System.Windows.Forms.CheckBox
        Me.chkUser14 = New System.Windows.Forms.CheckBox
        Me.chkUser13 = New System.Windows.Forms.CheckBox
        Me.chkUser12 = New System.Windows.Forms.CheckBox
        Me.chkUser11 = New System.Windows.Forms.CheckBox
        Me.chkUser10 = New System.Windows.Forms.CheckBox
        Me.chkUser9 = New System.Windows.Forms.CheckBox
        Me.ListViewLineStatus1 = New System.Windows.Forms.ListView
        Me.chkUser8 = New System.Windows.Forms.CheckBox
        Me.chkUser7 = New System.Windows.Forms.CheckBox
        Me.chkUser6 = New System.Windows.Forms.CheckBox
        Me.chkUser5 = New System.Windows.Forms.CheckBox
        Me.chkUser4 = New System.Windows.Forms.CheckBox
        Me.chkUser3 = New System.Windows.Forms.CheckBox
        Me.chkUser2 = New System.Windows.Forms.CheckBox
        Me.chkUser1 = New System.Windows.Forms.CheckBox
        Me.TimerTick = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.CheckRegisterToProxy = New System.Windows.Forms.CheckBox
        Me.EditDisplayName = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.EditTotalLines = New System.Windows.Forms.TextBox
        Me.CheckEnableSoundDevice = New System.Windows.Forms.CheckBox
        Me.EditOutBoundProxy = New System.Windows.Forms.TextBox
        Me.BtnOnline = New System.Windows.Forms.Button
        Me.EditSIPProxy = New System.Windows.Forms.TextBox
        Me.EditLoginPwd = New System.Windows.Forms.TextBox
        Me.EditLoginId = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbCalling16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbCalling1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.BtnHelp1)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.btnVolume)
        Me.GroupBox3.Controls.Add(Me.MicProgBar)
        Me.GroupBox3.Controls.Add(Me.SpkProgBar)
        Me.GroupBox3.Controls.Add(Me.GroupBox1)
        Me.GroupBox3.Controls.Add(Me.btnCall16)
        Me.GroupBox3.Controls.Add(Me.btnHP16)
        Me.GroupBox3.Controls.Add(Me.btnCall15)
        Me.GroupBox3.Controls.Add(Me.btnHP15)
        Me.GroupBox3.Controls.Add(Me.btnCall14)
        Me.GroupBox3.Controls.Add(Me.btnHP14)
        Me.GroupBox3.Controls.Add(Me.btnCall13)
        Me.GroupBox3.Controls.Add(Me.btnHP13)
        Me.GroupBox3.Controls.Add(Me.btnCall12)
        Me.GroupBox3.Controls.Add(Me.btnHP12)
        Me.GroupBox3.Controls.Add(Me.btnCall11)
        Me.GroupBox3.Controls.Add(Me.btnHP11)
        Me.GroupBox3.Controls.Add(Me.btnCall10)
        Me.GroupBox3.Controls.Add(Me.btnHP10)
        Me.GroupBox3.Controls.Add(Me.btnCall9)
        Me.GroupBox3.Controls.Add(Me.btnHP9)
        Me.GroupBox3.Controls.Add(Me.btnCall8)
        Me.GroupBox3.Controls.Add(Me.btnHP8)
        Me.GroupBox3.Controls.Add(Me.btnCall7)
        Me.GroupBox3.Controls.Add(Me.btnHP7)
        Me.GroupBox3.Controls.Add(Me.btnCall6)
        Me.GroupBox3.Controls.Add(Me.btnHP6)
        Me.GroupBox3.Controls.Add(Me.btnCall5)
        Me.GroupBox3.Controls.Add(Me.btnHP5)
        Me.GroupBox3.Controls.Add(Me.btnCall4)
        Me.GroupBox3.Controls.Add(Me.btnHP4)
        Me.GroupBox3.Controls.Add(Me.btnCall3)
        Me.GroupBox3.Controls.Add(Me.btnHP3)
        Me.GroupBox3.Controls.Add(Me.btnCall2)
        Me.GroupBox3.Controls.Add(Me.btnHP2)
        Me.GroupBox3.Controls.Add(Me.btnCall1)
        Me.GroupBox3.Controls.Add(Me.btnHP1)
        Me.GroupBox3.Controls.Add(Me.pbCalling16)
        Me.GroupBox3.Controls.Add(Me.pbCalling15)
        Me.GroupBox3.Controls.Add(Me.pbCalling14)
        Me.GroupBox3.Controls.Add(Me.pbCalling13)
        Me.GroupBox3.Controls.Add(Me.pbCalling12)
        Me.GroupBox3.Controls.Add(Me.pbCalling11)
        Me.GroupBox3.Controls.Add(Me.pbCalling10)
        Me.GroupBox3.Controls.Add(Me.pbCalling9)
        Me.GroupBox3.Controls.Add(Me.pbCalling8)
        Me.GroupBox3.Controls.Add(Me.pbCalling7)
        Me.GroupBox3.Controls.Add(Me.pbCalling6)
        Me.GroupBox3.Controls.Add(Me.pbCalling5)
        Me.GroupBox3.Controls.Add(Me.pbCalling4)
        Me.GroupBox3.Controls.Add(Me.pbCalling3)
        Me.GroupBox3.Controls.Add(Me.pbCalling2)
        Me.GroupBox3.Controls.Add(Me.pbCalling1)
        Me.GroupBox3.Controls.Add(Me.Frame3)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.chkUser16)
        Me.GroupBox3.Controls.Add(Me.chkUser15)
        Me.GroupBox3.Controls.Add(Me.chkUser14)
        Me.GroupBox3.Controls.Add(Me.chkUser13)
        Me.GroupBox3.Controls.Add(Me.chkUser12)
        Me.GroupBox3.Controls.Add(Me.chkUser11)
        Me.GroupBox3.Controls.Add(Me.chkUser10)
        Me.GroupBox3.Controls.Add(Me.chkUser9)
        Me.GroupBox3.Controls.Add(Me.ListViewLineStatus1)
        Me.GroupBox3.Controls.Add(Me.chkUser8)
        Me.GroupBox3.Controls.Add(Me.chkUser7)
        Me.GroupBox3.Controls.Add(Me.chkUser6)
        Me.GroupBox3.Controls.Add(Me.chkUser5)
        Me.GroupBox3.Controls.Add(Me.chkUser4)
        Me.GroupBox3.Controls.Add(Me.chkUser3)
        Me.GroupBox3.Controls.Add(Me.chkUser2)
        Me.GroupBox3.Controls.Add(Me.chkUser1)
        Me.GroupBox3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupBox3.ForeColor = System.Drawing.Color.Black
        Me.GroupBox3.Location = New System.Drawing.Point(0, 0)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(288, 568)
        Me.GroupBox3.TabIndex = 171
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Session"
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(266, 0)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 242
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(5, 515)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(54, 13)
        Me.Label8.TabIndex = 241
        Me.Label8.Text = "Speaker"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 540)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 13)
        Me.Label7.TabIndex = 240
        Me.Label7.Text = "Mic."
        '
        'btnVolume
        '
        Me.btnVolume.Location = New System.Drawing.Point(209, 477)
        Me.btnVolume.Name = "btnVolume"
        Me.btnVolume.Size = New System.Drawing.Size(55, 22)
        Me.btnVolume.TabIndex = 168
        Me.btnVolume.Text = "Volume"
        Me.btnVolume.UseVisualStyleBackColor = True
        '
        'MicProgBar
        '
        Me.MicProgBar.Location = New System.Drawing.Point(65, 540)
        Me.MicProgBar.Name = "MicProgBar"
        Me.MicProgBar.Size = New System.Drawing.Size(194, 19)
        Me.MicProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.MicProgBar.TabIndex = 239
        '
        'SpkProgBar
        '
        Me.SpkProgBar.Location = New System.Drawing.Point(65, 515)
        Me.SpkProgBar.Name = "SpkProgBar"
        Me.SpkProgBar.Size = New System.Drawing.Size(194, 19)
        Me.SpkProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SpkProgBar.TabIndex = 238
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.btnHangUpCall)
        Me.GroupBox1.Controls.Add(Me.btnDialCall)
        Me.GroupBox1.Location = New System.Drawing.Point(50, 464)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(147, 45)
        Me.GroupBox1.TabIndex = 237
        Me.GroupBox1.TabStop = False
        '
        'btnHangUpCall
        '
        Me.btnHangUpCall.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHangUpCall.ForeColor = System.Drawing.Color.Black
        Me.btnHangUpCall.Location = New System.Drawing.Point(76, 10)
        Me.btnHangUpCall.Name = "btnHangUpCall"
        Me.btnHangUpCall.Size = New System.Drawing.Size(65, 25)
        Me.btnHangUpCall.TabIndex = 167
        Me.btnHangUpCall.Text = "End"
        Me.btnHangUpCall.UseVisualStyleBackColor = False
        '
        'btnDialCall
        '
        Me.btnDialCall.BackColor = System.Drawing.Color.LightGreen
        Me.btnDialCall.ForeColor = System.Drawing.Color.Black
        Me.btnDialCall.Location = New System.Drawing.Point(9, 10)
        Me.btnDialCall.Name = "btnDialCall"
        Me.btnDialCall.Size = New System.Drawing.Size(61, 25)
        Me.btnDialCall.TabIndex = 166
        Me.btnDialCall.Text = "Call"
        Me.btnDialCall.UseVisualStyleBackColor = False
        '
        'btnCall16
        '
        Me.btnCall16.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall16.Enabled = False
        Me.btnCall16.ForeColor = System.Drawing.Color.Black
        Me.btnCall16.Location = New System.Drawing.Point(162, 437)
        Me.btnCall16.Name = "btnCall16"
        Me.btnCall16.Size = New System.Drawing.Size(23, 21)
        Me.btnCall16.TabIndex = 235
        Me.btnCall16.Text = "Call"
        Me.btnCall16.UseVisualStyleBackColor = False
        '
        'btnHP16
        '
        Me.btnHP16.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP16.Enabled = False
        Me.btnHP16.ForeColor = System.Drawing.Color.Black
        Me.btnHP16.Location = New System.Drawing.Point(192, 437)
        Me.btnHP16.Name = "btnHP16"
        Me.btnHP16.Size = New System.Drawing.Size(23, 21)
        Me.btnHP16.TabIndex = 236
        Me.btnHP16.Text = "End"
        Me.btnHP16.UseVisualStyleBackColor = False
        '
        'btnCall15
        '
        Me.btnCall15.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall15.Enabled = False
        Me.btnCall15.ForeColor = System.Drawing.Color.Black
        Me.btnCall15.Location = New System.Drawing.Point(162, 380)
        Me.btnCall15.Name = "btnCall15"
        Me.btnCall15.Size = New System.Drawing.Size(23, 21)
        Me.btnCall15.TabIndex = 233
        Me.btnCall15.Text = "Call"
        Me.btnCall15.UseVisualStyleBackColor = False
        '
        'btnHP15
        '
        Me.btnHP15.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP15.Enabled = False
        Me.btnHP15.ForeColor = System.Drawing.Color.Black
        Me.btnHP15.Location = New System.Drawing.Point(192, 380)
        Me.btnHP15.Name = "btnHP15"
        Me.btnHP15.Size = New System.Drawing.Size(23, 21)
        Me.btnHP15.TabIndex = 234
        Me.btnHP15.Text = "End"
        Me.btnHP15.UseVisualStyleBackColor = False
        '
        'btnCall14
        '
        Me.btnCall14.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall14.Enabled = False
        Me.btnCall14.ForeColor = System.Drawing.Color.Black
        Me.btnCall14.Location = New System.Drawing.Point(162, 323)
        Me.btnCall14.Name = "btnCall14"
        Me.btnCall14.Size = New System.Drawing.Size(23, 21)
        Me.btnCall14.TabIndex = 231
        Me.btnCall14.Text = "Call"
        Me.btnCall14.UseVisualStyleBackColor = False
        '
        'btnHP14
        '
        Me.btnHP14.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP14.Enabled = False
        Me.btnHP14.ForeColor = System.Drawing.Color.Black
        Me.btnHP14.Location = New System.Drawing.Point(192, 323)
        Me.btnHP14.Name = "btnHP14"
        Me.btnHP14.Size = New System.Drawing.Size(23, 21)
        Me.btnHP14.TabIndex = 232
        Me.btnHP14.Text = "End"
        Me.btnHP14.UseVisualStyleBackColor = False
        '
        'btnCall13
        '
        Me.btnCall13.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall13.Enabled = False
        Me.btnCall13.ForeColor = System.Drawing.Color.Black
        Me.btnCall13.Location = New System.Drawing.Point(162, 267)
        Me.btnCall13.Name = "btnCall13"
        Me.btnCall13.Size = New System.Drawing.Size(23, 21)
        Me.btnCall13.TabIndex = 229
        Me.btnCall13.Text = "Call"
        Me.btnCall13.UseVisualStyleBackColor = False
        '
        'btnHP13
        '
        Me.btnHP13.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP13.Enabled = False
        Me.btnHP13.ForeColor = System.Drawing.Color.Black
        Me.btnHP13.Location = New System.Drawing.Point(192, 267)
        Me.btnHP13.Name = "btnHP13"
        Me.btnHP13.Size = New System.Drawing.Size(23, 21)
        Me.btnHP13.TabIndex = 230
        Me.btnHP13.Text = "End"
        Me.btnHP13.UseVisualStyleBackColor = False
        '
        'btnCall12
        '
        Me.btnCall12.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall12.Enabled = False
        Me.btnCall12.ForeColor = System.Drawing.Color.Black
        Me.btnCall12.Location = New System.Drawing.Point(162, 210)
        Me.btnCall12.Name = "btnCall12"
        Me.btnCall12.Size = New System.Drawing.Size(23, 21)
        Me.btnCall12.TabIndex = 227
        Me.btnCall12.Text = "Call"
        Me.btnCall12.UseVisualStyleBackColor = False
        '
        'btnHP12
        '
        Me.btnHP12.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP12.Enabled = False
        Me.btnHP12.ForeColor = System.Drawing.Color.Black
        Me.btnHP12.Location = New System.Drawing.Point(192, 210)
        Me.btnHP12.Name = "btnHP12"
        Me.btnHP12.Size = New System.Drawing.Size(23, 21)
        Me.btnHP12.TabIndex = 228
        Me.btnHP12.Text = "End"
        Me.btnHP12.UseVisualStyleBackColor = False
        '
        'btnCall11
        '
        Me.btnCall11.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall11.Enabled = False
        Me.btnCall11.ForeColor = System.Drawing.Color.Black
        Me.btnCall11.Location = New System.Drawing.Point(162, 151)
        Me.btnCall11.Name = "btnCall11"
        Me.btnCall11.Size = New System.Drawing.Size(23, 21)
        Me.btnCall11.TabIndex = 225
        Me.btnCall11.Text = "Call"
        Me.btnCall11.UseVisualStyleBackColor = False
        '
        'btnHP11
        '
        Me.btnHP11.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP11.Enabled = False
        Me.btnHP11.ForeColor = System.Drawing.Color.Black
        Me.btnHP11.Location = New System.Drawing.Point(192, 151)
        Me.btnHP11.Name = "btnHP11"
        Me.btnHP11.Size = New System.Drawing.Size(23, 21)
        Me.btnHP11.TabIndex = 226
        Me.btnHP11.Text = "End"
        Me.btnHP11.UseVisualStyleBackColor = False
        '
        'btnCall10
        '
        Me.btnCall10.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall10.Enabled = False
        Me.btnCall10.ForeColor = System.Drawing.Color.Black
        Me.btnCall10.Location = New System.Drawing.Point(162, 93)
        Me.btnCall10.Name = "btnCall10"
        Me.btnCall10.Size = New System.Drawing.Size(23, 21)
        Me.btnCall10.TabIndex = 223
        Me.btnCall10.Text = "Call"
        Me.btnCall10.UseVisualStyleBackColor = False
        '
        'btnHP10
        '
        Me.btnHP10.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP10.Enabled = False
        Me.btnHP10.ForeColor = System.Drawing.Color.Black
        Me.btnHP10.Location = New System.Drawing.Point(192, 93)
        Me.btnHP10.Name = "btnHP10"
        Me.btnHP10.Size = New System.Drawing.Size(23, 21)
        Me.btnHP10.TabIndex = 224
        Me.btnHP10.Text = "End"
        Me.btnHP10.UseVisualStyleBackColor = False
        '
        'btnCall9
        '
        Me.btnCall9.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall9.Enabled = False
        Me.btnCall9.ForeColor = System.Drawing.Color.Black
        Me.btnCall9.Location = New System.Drawing.Point(162, 35)
        Me.btnCall9.Name = "btnCall9"
        Me.btnCall9.Size = New System.Drawing.Size(23, 21)
        Me.btnCall9.TabIndex = 221
        Me.btnCall9.Text = "Call"
        Me.btnCall9.UseVisualStyleBackColor = False
        '
        'btnHP9
        '
        Me.btnHP9.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP9.Enabled = False
        Me.btnHP9.ForeColor = System.Drawing.Color.Black
        Me.btnHP9.Location = New System.Drawing.Point(192, 35)
        Me.btnHP9.Name = "btnHP9"
        Me.btnHP9.Size = New System.Drawing.Size(23, 21)
        Me.btnHP9.TabIndex = 222
        Me.btnHP9.Text = "End"
        Me.btnHP9.UseVisualStyleBackColor = False
        '
        'btnCall8
        '
        Me.btnCall8.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall8.Enabled = False
        Me.btnCall8.ForeColor = System.Drawing.Color.Black
        Me.btnCall8.Location = New System.Drawing.Point(2, 437)
        Me.btnCall8.Name = "btnCall8"
        Me.btnCall8.Size = New System.Drawing.Size(23, 21)
        Me.btnCall8.TabIndex = 219
        Me.btnCall8.Text = "Call"
        Me.btnCall8.UseVisualStyleBackColor = False
        '
        'btnHP8
        '
        Me.btnHP8.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP8.Enabled = False
        Me.btnHP8.ForeColor = System.Drawing.Color.Black
        Me.btnHP8.Location = New System.Drawing.Point(32, 437)
        Me.btnHP8.Name = "btnHP8"
        Me.btnHP8.Size = New System.Drawing.Size(23, 21)
        Me.btnHP8.TabIndex = 220
        Me.btnHP8.Text = "End"
        Me.btnHP8.UseVisualStyleBackColor = False
        '
        'btnCall7
        '
        Me.btnCall7.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall7.Enabled = False
        Me.btnCall7.ForeColor = System.Drawing.Color.Black
        Me.btnCall7.Location = New System.Drawing.Point(2, 380)
        Me.btnCall7.Name = "btnCall7"
        Me.btnCall7.Size = New System.Drawing.Size(23, 21)
        Me.btnCall7.TabIndex = 217
        Me.btnCall7.Text = "Call"
        Me.btnCall7.UseVisualStyleBackColor = False
        '
        'btnHP7
        '
        Me.btnHP7.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP7.Enabled = False
        Me.btnHP7.ForeColor = System.Drawing.Color.Black
        Me.btnHP7.Location = New System.Drawing.Point(32, 380)
        Me.btnHP7.Name = "btnHP7"
        Me.btnHP7.Size = New System.Drawing.Size(23, 21)
        Me.btnHP7.TabIndex = 218
        Me.btnHP7.Text = "End"
        Me.btnHP7.UseVisualStyleBackColor = False
        '
        'btnCall6
        '
        Me.btnCall6.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall6.Enabled = False
        Me.btnCall6.ForeColor = System.Drawing.Color.Black
        Me.btnCall6.Location = New System.Drawing.Point(2, 323)
        Me.btnCall6.Name = "btnCall6"
        Me.btnCall6.Size = New System.Drawing.Size(23, 21)
        Me.btnCall6.TabIndex = 215
        Me.btnCall6.Text = "Call"
        Me.btnCall6.UseVisualStyleBackColor = False
        '
        'btnHP6
        '
        Me.btnHP6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP6.Enabled = False
        Me.btnHP6.ForeColor = System.Drawing.Color.Black
        Me.btnHP6.Location = New System.Drawing.Point(32, 323)
        Me.btnHP6.Name = "btnHP6"
        Me.btnHP6.Size = New System.Drawing.Size(23, 21)
        Me.btnHP6.TabIndex = 216
        Me.btnHP6.Text = "End"
        Me.btnHP6.UseVisualStyleBackColor = False
        '
        'btnCall5
        '
        Me.btnCall5.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall5.Enabled = False
        Me.btnCall5.ForeColor = System.Drawing.Color.Black
        Me.btnCall5.Location = New System.Drawing.Point(2, 267)
        Me.btnCall5.Name = "btnCall5"
        Me.btnCall5.Size = New System.Drawing.Size(23, 21)
        Me.btnCall5.TabIndex = 213
        Me.btnCall5.Text = "Call"
        Me.btnCall5.UseVisualStyleBackColor = False
        '
        'btnHP5
        '
        Me.btnHP5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP5.Enabled = False
        Me.btnHP5.ForeColor = System.Drawing.Color.Black
        Me.btnHP5.Location = New System.Drawing.Point(32, 267)
        Me.btnHP5.Name = "btnHP5"
        Me.btnHP5.Size = New System.Drawing.Size(23, 21)
        Me.btnHP5.TabIndex = 214
        Me.btnHP5.Text = "End"
        Me.btnHP5.UseVisualStyleBackColor = False
        '
        'btnCall4
        '
        Me.btnCall4.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall4.Enabled = False
        Me.btnCall4.ForeColor = System.Drawing.Color.Black
        Me.btnCall4.Location = New System.Drawing.Point(2, 210)
        Me.btnCall4.Name = "btnCall4"
        Me.btnCall4.Size = New System.Drawing.Size(23, 21)
        Me.btnCall4.TabIndex = 211
        Me.btnCall4.Text = "Call"
        Me.btnCall4.UseVisualStyleBackColor = False
        '
        'btnHP4
        '
        Me.btnHP4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP4.Enabled = False
        Me.btnHP4.ForeColor = System.Drawing.Color.Black
        Me.btnHP4.Location = New System.Drawing.Point(32, 210)
        Me.btnHP4.Name = "btnHP4"
        Me.btnHP4.Size = New System.Drawing.Size(23, 21)
        Me.btnHP4.TabIndex = 212
        Me.btnHP4.Text = "End"
        Me.btnHP4.UseVisualStyleBackColor = False
        '
        'btnCall3
        '
        Me.btnCall3.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall3.Enabled = False
        Me.btnCall3.ForeColor = System.Drawing.Color.Black
        Me.btnCall3.Location = New System.Drawing.Point(2, 151)
        Me.btnCall3.Name = "btnCall3"
        Me.btnCall3.Size = New System.Drawing.Size(23, 21)
        Me.btnCall3.TabIndex = 209
        Me.btnCall3.Text = "Call"
        Me.btnCall3.UseVisualStyleBackColor = False
        '
        'btnHP3
        '
        Me.btnHP3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP3.Enabled = False
        Me.btnHP3.ForeColor = System.Drawing.Color.Black
        Me.btnHP3.Location = New System.Drawing.Point(32, 151)
        Me.btnHP3.Name = "btnHP3"
        Me.btnHP3.Size = New System.Drawing.Size(23, 21)
        Me.btnHP3.TabIndex = 210
        Me.btnHP3.Text = "End"
        Me.btnHP3.UseVisualStyleBackColor = False
        '
        'btnCall2
        '
        Me.btnCall2.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall2.Enabled = False
        Me.btnCall2.ForeColor = System.Drawing.Color.Black
        Me.btnCall2.Location = New System.Drawing.Point(2, 93)
        Me.btnCall2.Name = "btnCall2"
        Me.btnCall2.Size = New System.Drawing.Size(23, 21)
        Me.btnCall2.TabIndex = 207
        Me.btnCall2.Text = "Call"
        Me.btnCall2.UseVisualStyleBackColor = False
        '
        'btnHP2
        '
        Me.btnHP2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP2.Enabled = False
        Me.btnHP2.ForeColor = System.Drawing.Color.Black
        Me.btnHP2.Location = New System.Drawing.Point(32, 93)
        Me.btnHP2.Name = "btnHP2"
        Me.btnHP2.Size = New System.Drawing.Size(23, 21)
        Me.btnHP2.TabIndex = 208
        Me.btnHP2.Text = "End"
        Me.btnHP2.UseVisualStyleBackColor = False
        '
        'btnCall1
        '
        Me.btnCall1.BackColor = System.Drawing.Color.LightGreen
        Me.btnCall1.Enabled = False
        Me.btnCall1.ForeColor = System.Drawing.Color.Black
        Me.btnCall1.Location = New System.Drawing.Point(2, 35)
        Me.btnCall1.Name = "btnCall1"
        Me.btnCall1.Size = New System.Drawing.Size(23, 20)
        Me.btnCall1.TabIndex = 205
        Me.btnCall1.Text = "Call"
        Me.btnCall1.UseVisualStyleBackColor = False
        '
        'btnHP1
        '
        Me.btnHP1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(123, Byte), Integer), CType(CType(95, Byte), Integer))
        Me.btnHP1.Enabled = False
        Me.btnHP1.ForeColor = System.Drawing.Color.Black
        Me.btnHP1.Location = New System.Drawing.Point(31, 35)
        Me.btnHP1.Name = "btnHP1"
        Me.btnHP1.Size = New System.Drawing.Size(23, 20)
        Me.btnHP1.TabIndex = 206
        Me.btnHP1.Text = "End"
        Me.btnHP1.UseVisualStyleBackColor = False
        '
        'pbCalling16
        '
        Me.pbCalling16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling16.Enabled = False
        Me.pbCalling16.Image = My.Resources.Resources.telefon96
        Me.pbCalling16.Location = New System.Drawing.Point(227, 415)
        Me.pbCalling16.Name = "pbCalling16"
        Me.pbCalling16.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling16.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling16.TabIndex = 202
        Me.pbCalling16.TabStop = False
        '
        'pbCalling15
        '
        Me.pbCalling15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling15.Enabled = False
        Me.pbCalling15.Image = My.Resources.Resources.telefon96
        Me.pbCalling15.Location = New System.Drawing.Point(227, 358)
        Me.pbCalling15.Name = "pbCalling15"
        Me.pbCalling15.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling15.TabIndex = 201
        Me.pbCalling15.TabStop = False
        '
        'pbCalling14
        '
        Me.pbCalling14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling14.Enabled = False
        Me.pbCalling14.Image = My.Resources.Resources.telefon96
        Me.pbCalling14.Location = New System.Drawing.Point(227, 301)
        Me.pbCalling14.Name = "pbCalling14"
        Me.pbCalling14.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling14.TabIndex = 200
        Me.pbCalling14.TabStop = False
        '
        'pbCalling13
        '
        Me.pbCalling13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling13.Enabled = False
        Me.pbCalling13.Image = My.Resources.Resources.telefon96
        Me.pbCalling13.Location = New System.Drawing.Point(227, 245)
        Me.pbCalling13.Name = "pbCalling13"
        Me.pbCalling13.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling13.TabIndex = 199
        Me.pbCalling13.TabStop = False
        '
        'pbCalling12
        '
        Me.pbCalling12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling12.Enabled = False
        Me.pbCalling12.Image = My.Resources.Resources.telefon96
        Me.pbCalling12.Location = New System.Drawing.Point(227, 188)
        Me.pbCalling12.Name = "pbCalling12"
        Me.pbCalling12.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling12.TabIndex = 198
        Me.pbCalling12.TabStop = False
        '
        'pbCalling11
        '
        Me.pbCalling11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling11.Enabled = False
        Me.pbCalling11.Image = My.Resources.Resources.telefon96
        Me.pbCalling11.Location = New System.Drawing.Point(227, 130)
        Me.pbCalling11.Name = "pbCalling11"
        Me.pbCalling11.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling11.TabIndex = 197
        Me.pbCalling11.TabStop = False
        '
        'pbCalling10
        '
        Me.pbCalling10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling10.Enabled = False
        Me.pbCalling10.Image = My.Resources.Resources.telefon96
        Me.pbCalling10.Location = New System.Drawing.Point(227, 72)
        Me.pbCalling10.Name = "pbCalling10"
        Me.pbCalling10.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling10.TabIndex = 196
        Me.pbCalling10.TabStop = False
        '
        'pbCalling9
        '
        Me.pbCalling9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling9.Enabled = False
        Me.pbCalling9.Image = My.Resources.Resources.telefon96
        Me.pbCalling9.Location = New System.Drawing.Point(227, 12)
        Me.pbCalling9.Name = "pbCalling9"
        Me.pbCalling9.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling9.TabIndex = 195
        Me.pbCalling9.TabStop = False
        '
        'pbCalling8
        '
        Me.pbCalling8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling8.Enabled = False
        Me.pbCalling8.Image = My.Resources.Resources.telefon96
        Me.pbCalling8.Location = New System.Drawing.Point(63, 415)
        Me.pbCalling8.Name = "pbCalling8"
        Me.pbCalling8.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling8.TabIndex = 194
        Me.pbCalling8.TabStop = False
        '
        'pbCalling7
        '
        Me.pbCalling7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling7.Enabled = False
        Me.pbCalling7.Image = My.Resources.Resources.telefon96
        Me.pbCalling7.Location = New System.Drawing.Point(63, 358)
        Me.pbCalling7.Name = "pbCalling7"
        Me.pbCalling7.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling7.TabIndex = 193
        Me.pbCalling7.TabStop = False
        '
        'pbCalling6
        '
        Me.pbCalling6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling6.Enabled = False
        Me.pbCalling6.Image = My.Resources.Resources.telefon96
        Me.pbCalling6.Location = New System.Drawing.Point(63, 301)
        Me.pbCalling6.Name = "pbCalling6"
        Me.pbCalling6.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling6.TabIndex = 192
        Me.pbCalling6.TabStop = False
        '
        'pbCalling5
        '
        Me.pbCalling5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling5.Enabled = False
        Me.pbCalling5.Image = My.Resources.Resources.telefon96
        Me.pbCalling5.Location = New System.Drawing.Point(63, 245)
        Me.pbCalling5.Name = "pbCalling5"
        Me.pbCalling5.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling5.TabIndex = 191
        Me.pbCalling5.TabStop = False
        '
        'pbCalling4
        '
        Me.pbCalling4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling4.Enabled = False
        Me.pbCalling4.Image = My.Resources.Resources.telefon96
        Me.pbCalling4.Location = New System.Drawing.Point(63, 188)
        Me.pbCalling4.Name = "pbCalling4"
        Me.pbCalling4.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling4.TabIndex = 190
        Me.pbCalling4.TabStop = False
        '
        'pbCalling3
        '
        Me.pbCalling3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling3.Enabled = False
        Me.pbCalling3.Image = My.Resources.Resources.telefon96
        Me.pbCalling3.Location = New System.Drawing.Point(63, 129)
        Me.pbCalling3.Name = "pbCalling3"
        Me.pbCalling3.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling3.TabIndex = 189
        Me.pbCalling3.TabStop = False
        '
        'pbCalling2
        '
        Me.pbCalling2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling2.Enabled = False
        Me.pbCalling2.Image = My.Resources.Resources.telefon96
        Me.pbCalling2.Location = New System.Drawing.Point(63, 71)
        Me.pbCalling2.Name = "pbCalling2"
        Me.pbCalling2.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling2.TabIndex = 188
        Me.pbCalling2.TabStop = False
        '
        'pbCalling1
        '
        Me.pbCalling1.BackColor = System.Drawing.Color.Transparent
        Me.pbCalling1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbCalling1.Enabled = False
        Me.pbCalling1.Image = My.Resources.Resources.telefon96
        Me.pbCalling1.Location = New System.Drawing.Point(63, 12)
        Me.pbCalling1.Name = "pbCalling1"
        Me.pbCalling1.Size = New System.Drawing.Size(37, 36)
        Me.pbCalling1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbCalling1.TabIndex = 187
        Me.pbCalling1.TabStop = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.Transparent
        Me.Frame3.Controls.Add(Me.BtnClearLog)
        Me.Frame3.Controls.Add(Me.ListStatusLog)
        Me.Frame3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(311, 12)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(256, 10)
        Me.Frame3.TabIndex = 186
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
        Me.ListStatusLog.Location = New System.Drawing.Point(6, 17)
        Me.ListStatusLog.Name = "ListStatusLog"
        Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListStatusLog.Size = New System.Drawing.Size(244, 498)
        Me.ListStatusLog.TabIndex = 45
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(308, 32)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(71, 13)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Line Status"
        Me.Label1.Visible = False
        '
        'chkUser16
        '
        Me.chkUser16.AutoSize = True
        Me.chkUser16.Enabled = False
        Me.chkUser16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser16.ForeColor = System.Drawing.Color.Black
        Me.chkUser16.Location = New System.Drawing.Point(163, 415)
        Me.chkUser16.Name = "chkUser16"
        Me.chkUser16.Size = New System.Drawing.Size(68, 17)
        Me.chkUser16.TabIndex = 184
        Me.chkUser16.Text = "Line 16"
        Me.chkUser16.UseVisualStyleBackColor = True
        '
        'chkUser15
        '
        Me.chkUser15.AutoSize = True
        Me.chkUser15.Enabled = False
        Me.chkUser15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser15.ForeColor = System.Drawing.Color.Black
        Me.chkUser15.Location = New System.Drawing.Point(163, 358)
        Me.chkUser15.Name = "chkUser15"
        Me.chkUser15.Size = New System.Drawing.Size(68, 17)
        Me.chkUser15.TabIndex = 183
        Me.chkUser15.Text = "Line 15"
        Me.chkUser15.UseVisualStyleBackColor = True
        '
        'chkUser14
        '
        Me.chkUser14.AutoSize = True
        Me.chkUser14.Enabled = False
        Me.chkUser14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser14.ForeColor = System.Drawing.Color.Black
        Me.chkUser14.Location = New System.Drawing.Point(162, 301)
        Me.chkUser14.Name = "chkUser14"
        Me.chkUser14.Size = New System.Drawing.Size(68, 17)
        Me.chkUser14.TabIndex = 182
        Me.chkUser14.Text = "Line 14"
        Me.chkUser14.UseVisualStyleBackColor = True
        '
        'chkUser13
        '
        Me.chkUser13.AutoSize = True
        Me.chkUser13.Enabled = False
        Me.chkUser13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser13.ForeColor = System.Drawing.Color.Black
        Me.chkUser13.Location = New System.Drawing.Point(162, 245)
        Me.chkUser13.Name = "chkUser13"
        Me.chkUser13.Size = New System.Drawing.Size(68, 17)
        Me.chkUser13.TabIndex = 181
        Me.chkUser13.Text = "Line 13"
        Me.chkUser13.UseVisualStyleBackColor = True
        '
        'chkUser12
        '
        Me.chkUser12.AutoSize = True
        Me.chkUser12.Enabled = False
        Me.chkUser12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser12.ForeColor = System.Drawing.Color.Black
        Me.chkUser12.Location = New System.Drawing.Point(162, 188)
        Me.chkUser12.Name = "chkUser12"
        Me.chkUser12.Size = New System.Drawing.Size(68, 17)
        Me.chkUser12.TabIndex = 180
        Me.chkUser12.Text = "Line 12"
        Me.chkUser12.UseVisualStyleBackColor = True
        '
        'chkUser11
        '
        Me.chkUser11.AutoSize = True
        Me.chkUser11.Enabled = False
        Me.chkUser11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser11.ForeColor = System.Drawing.Color.Black
        Me.chkUser11.Location = New System.Drawing.Point(162, 129)
        Me.chkUser11.Name = "chkUser11"
        Me.chkUser11.Size = New System.Drawing.Size(68, 17)
        Me.chkUser11.TabIndex = 179
        Me.chkUser11.Text = "Line 11"
        Me.chkUser11.UseVisualStyleBackColor = True
        '
        'chkUser10
        '
        Me.chkUser10.AutoSize = True
        Me.chkUser10.Enabled = False
        Me.chkUser10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser10.ForeColor = System.Drawing.Color.Black
        Me.chkUser10.Location = New System.Drawing.Point(162, 72)
        Me.chkUser10.Name = "chkUser10"
        Me.chkUser10.Size = New System.Drawing.Size(68, 17)
        Me.chkUser10.TabIndex = 178
        Me.chkUser10.Text = "Line 10"
        Me.chkUser10.UseVisualStyleBackColor = True
        '
        'chkUser9
        '
        Me.chkUser9.AutoSize = True
        Me.chkUser9.Enabled = False
        Me.chkUser9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser9.ForeColor = System.Drawing.Color.Black
        Me.chkUser9.Location = New System.Drawing.Point(162, 12)
        Me.chkUser9.Name = "chkUser9"
        Me.chkUser9.Size = New System.Drawing.Size(61, 17)
        Me.chkUser9.TabIndex = 177
        Me.chkUser9.Text = "Line 9"
        Me.chkUser9.UseVisualStyleBackColor = True
        '
        'ListViewLineStatus1
        '
        Me.ListViewLineStatus1.BackColor = System.Drawing.Color.White
        Me.ListViewLineStatus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewLineStatus1.ForeColor = System.Drawing.Color.Black
        Me.ListViewLineStatus1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewLineStatus1.Location = New System.Drawing.Point(311, 51)
        Me.ListViewLineStatus1.Name = "ListViewLineStatus1"
        Me.ListViewLineStatus1.Size = New System.Drawing.Size(247, 13)
        Me.ListViewLineStatus1.TabIndex = 117
        Me.ListViewLineStatus1.UseCompatibleStateImageBehavior = False
        Me.ListViewLineStatus1.View = System.Windows.Forms.View.Details
        Me.ListViewLineStatus1.Visible = False
        '
        'chkUser8
        '
        Me.chkUser8.AutoSize = True
        Me.chkUser8.Enabled = False
        Me.chkUser8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser8.ForeColor = System.Drawing.Color.Black
        Me.chkUser8.Location = New System.Drawing.Point(4, 415)
        Me.chkUser8.Name = "chkUser8"
        Me.chkUser8.Size = New System.Drawing.Size(61, 17)
        Me.chkUser8.TabIndex = 176
        Me.chkUser8.Text = "Line 8"
        Me.chkUser8.UseVisualStyleBackColor = True
        '
        'chkUser7
        '
        Me.chkUser7.AutoSize = True
        Me.chkUser7.Enabled = False
        Me.chkUser7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser7.ForeColor = System.Drawing.Color.Black
        Me.chkUser7.Location = New System.Drawing.Point(4, 358)
        Me.chkUser7.Name = "chkUser7"
        Me.chkUser7.Size = New System.Drawing.Size(61, 17)
        Me.chkUser7.TabIndex = 175
        Me.chkUser7.Text = "Line 7"
        Me.chkUser7.UseVisualStyleBackColor = True
        '
        'chkUser6
        '
        Me.chkUser6.AutoSize = True
        Me.chkUser6.Enabled = False
        Me.chkUser6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser6.ForeColor = System.Drawing.Color.Black
        Me.chkUser6.Location = New System.Drawing.Point(4, 301)
        Me.chkUser6.Name = "chkUser6"
        Me.chkUser6.Size = New System.Drawing.Size(61, 17)
        Me.chkUser6.TabIndex = 174
        Me.chkUser6.Text = "Line 6"
        Me.chkUser6.UseVisualStyleBackColor = True
        '
        'chkUser5
        '
        Me.chkUser5.AutoSize = True
        Me.chkUser5.Enabled = False
        Me.chkUser5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser5.ForeColor = System.Drawing.Color.Black
        Me.chkUser5.Location = New System.Drawing.Point(4, 245)
        Me.chkUser5.Name = "chkUser5"
        Me.chkUser5.Size = New System.Drawing.Size(61, 17)
        Me.chkUser5.TabIndex = 173
        Me.chkUser5.Text = "Line 5"
        Me.chkUser5.UseVisualStyleBackColor = True
        '
        'chkUser4
        '
        Me.chkUser4.AutoSize = True
        Me.chkUser4.Enabled = False
        Me.chkUser4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser4.ForeColor = System.Drawing.Color.Black
        Me.chkUser4.Location = New System.Drawing.Point(4, 188)
        Me.chkUser4.Name = "chkUser4"
        Me.chkUser4.Size = New System.Drawing.Size(61, 17)
        Me.chkUser4.TabIndex = 172
        Me.chkUser4.Text = "Line 4"
        Me.chkUser4.UseVisualStyleBackColor = True
        '
        'chkUser3
        '
        Me.chkUser3.AutoSize = True
        Me.chkUser3.Enabled = False
        Me.chkUser3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser3.ForeColor = System.Drawing.Color.Black
        Me.chkUser3.Location = New System.Drawing.Point(4, 129)
        Me.chkUser3.Name = "chkUser3"
        Me.chkUser3.Size = New System.Drawing.Size(61, 17)
        Me.chkUser3.TabIndex = 171
        Me.chkUser3.Text = "Line 3"
        Me.chkUser3.UseVisualStyleBackColor = True
        '
        'chkUser2
        '
        Me.chkUser2.AutoSize = True
        Me.chkUser2.Enabled = False
        Me.chkUser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser2.ForeColor = System.Drawing.Color.Black
        Me.chkUser2.Location = New System.Drawing.Point(4, 71)
        Me.chkUser2.Name = "chkUser2"
        Me.chkUser2.Size = New System.Drawing.Size(61, 17)
        Me.chkUser2.TabIndex = 170
        Me.chkUser2.Text = "Line 2"
        Me.chkUser2.UseVisualStyleBackColor = True
        '
        'chkUser1
        '
        Me.chkUser1.AutoSize = True
        Me.chkUser1.Enabled = False
        Me.chkUser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chkUser1.ForeColor = System.Drawing.Color.Black
        Me.chkUser1.Location = New System.Drawing.Point(4, 12)
        Me.chkUser1.Name = "chkUser1"
        Me.chkUser1.Size = New System.Drawing.Size(61, 17)
        Me.chkUser1.TabIndex = 169
        Me.chkUser1.Text = "Line 1"
        Me.chkUser1.UseVisualStyleBackColor = True
        '
        'TimerTick
        '
        Me.TimerTick.Interval = 1000
        '
        'ProgressTimer
        '
        Me.ProgressTimer.Interval = 20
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
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(12, 2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(416, 10)
        Me.Frame1.TabIndex = 172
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
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(163, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "SIP Proxy"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(85, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(69, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Password"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(8, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(58, 17)
        Me.Label6.TabIndex = 1
        Me.Label6.Text = "Login"
        '
        'VaxSIPUserAgentOCX
        '
        Me.VaxSIPUserAgentOCX.Enabled = True
        Me.VaxSIPUserAgentOCX.Location = New System.Drawing.Point(0, 0)
        Me.VaxSIPUserAgentOCX.Name = "VaxSIPUserAgentOCX"
        Me.VaxSIPUserAgentOCX.OcxState = CType(resources.GetObject("VaxSIPUserAgentOCX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VaxSIPUserAgentOCX.Size = New System.Drawing.Size(100, 50)
        Me.VaxSIPUserAgentOCX.TabIndex = 0
        '
        'frmSessionSetup
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(288, 568)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.Frame1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "frmSessionSetup"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Session Setup"
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.pbCalling16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCalling1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame3.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
