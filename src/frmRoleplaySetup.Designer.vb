Partial Class frmRoleplaySetup
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmRoleplaySetup))
		Me.grbRP = New System.Windows.Forms.GroupBox()
		Me.lblTim = New System.Windows.Forms.Label()
		Me.BtnHelp1 = New VoiceTalk.btnHelp()
		Me.btnRecord = New System.Windows.Forms.Button()
		Me.btnComments = New System.Windows.Forms.Button()
		Me.btnSpeech = New System.Windows.Forms.Button()
		Me.BtnSaveToWaveFile = New System.Windows.Forms.Button()
		Me.chkInstructor = New System.Windows.Forms.CheckBox()
		Me.EditSaveFileName = New System.Windows.Forms.TextBox()
		Me.btnHangUpCall = New System.Windows.Forms.Button()
		Me.Label17 = New System.Windows.Forms.Label()
		Me.btnVolume = New System.Windows.Forms.Button()
		Me.Frame2 = New System.Windows.Forms.GroupBox()
		Me.VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX()
		Me.CheckPlayRingTone = New System.Windows.Forms.CheckBox()
		Me.ComboIncomingCall = New System.Windows.Forms.ComboBox()
		Me.ListIncomingCallIds = New System.Windows.Forms.ListBox()
		Me.ListIncomingCall = New System.Windows.Forms.ListBox()
		Me.BtnReject = New System.Windows.Forms.Button()
		Me.BtnAccept = New System.Windows.Forms.Button()
		Me.Label15 = New System.Windows.Forms.Label()
		Me.Label8 = New System.Windows.Forms.Label()
		Me.Label7 = New System.Windows.Forms.Label()
		Me.MicProgBar = New System.Windows.Forms.ProgressBar()
		Me.SpkProgBar = New System.Windows.Forms.ProgressBar()
		Me.GroupBox1 = New System.Windows.Forms.GroupBox()
		Me.btnDialCall = New System.Windows.Forms.Button()
		Me.Frame3 = New System.Windows.Forms.GroupBox()
		Me.BtnClearLog = New System.Windows.Forms.Button()
		Me.ListStatusLog = New System.Windows.Forms.ListBox()
		Me.Label1 = New System.Windows.Forms.Label()
		Me.chkUser16 = New System.Windows.Forms.CheckBox()
		Me.chkUser15 = New System.Windows.Forms.CheckBox()
		Me.chkUser14 = New System.Windows.Forms.CheckBox()
		Me.chkUser13 = New System.Windows.Forms.CheckBox()
		Me.chkUser12 = New System.Windows.Forms.CheckBox()
		Me.chkUser11 = New System.Windows.Forms.CheckBox()
		Me.chkUser10 = New System.Windows.Forms.CheckBox()
		Me.chkUser9 = New System.Windows.Forms.CheckBox()
		Me.ListViewLineStatus1 = New System.Windows.Forms.ListView()
		Me.chkUser8 = New System.Windows.Forms.CheckBox()
		Me.chkUser7 = New System.Windows.Forms.CheckBox()
		Me.chkUser6 = New System.Windows.Forms.CheckBox()
		Me.chkUser5 = New System.Windows.Forms.CheckBox()
		Me.chkUser4 = New System.Windows.Forms.CheckBox()
		Me.chkUser3 = New System.Windows.Forms.CheckBox()
		Me.chkUser2 = New System.Windows.Forms.CheckBox()
		Me.chkUser1 = New System.Windows.Forms.CheckBox()
		Me.grp1 = New System.Windows.Forms.GroupBox()
		Me.CheckkStartRecording = New System.Windows.Forms.CheckBox()
		Me.BtnResetRecordingBuffer = New System.Windows.Forms.Button()
		Me.TimerTick = New System.Windows.Forms.Timer(Me.components)
		Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
		Me.timCounter = New System.Windows.Forms.Timer(Me.components)
		Me.grbRP.SuspendLayout()
		Me.Frame2.SuspendLayout()
		CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).BeginInit()
		Me.GroupBox1.SuspendLayout()
		Me.Frame3.SuspendLayout()
		Me.grp1.SuspendLayout()
		Me.SuspendLayout()
		'
		'grbRP
		'
		Me.grbRP.BackColor = System.Drawing.Color.LightSteelBlue
		Me.grbRP.Controls.Add(Me.lblTim)
		Me.grbRP.Controls.Add(Me.BtnHelp1)
		Me.grbRP.Controls.Add(Me.btnRecord)
		Me.grbRP.Controls.Add(Me.btnComments)
		Me.grbRP.Controls.Add(Me.btnSpeech)
		Me.grbRP.Controls.Add(Me.BtnSaveToWaveFile)
		Me.grbRP.Controls.Add(Me.chkInstructor)
		Me.grbRP.Controls.Add(Me.EditSaveFileName)
		Me.grbRP.Controls.Add(Me.btnHangUpCall)
		Me.grbRP.Controls.Add(Me.Label17)
		Me.grbRP.Controls.Add(Me.btnVolume)
		Me.grbRP.Controls.Add(Me.Frame2)
		Me.grbRP.Controls.Add(Me.Label8)
		Me.grbRP.Controls.Add(Me.Label7)
		Me.grbRP.Controls.Add(Me.MicProgBar)
		Me.grbRP.Controls.Add(Me.SpkProgBar)
		Me.grbRP.Controls.Add(Me.GroupBox1)
		Me.grbRP.Controls.Add(Me.Frame3)
		Me.grbRP.Controls.Add(Me.Label1)
		Me.grbRP.Controls.Add(Me.chkUser16)
		Me.grbRP.Controls.Add(Me.chkUser15)
		Me.grbRP.Controls.Add(Me.chkUser14)
		Me.grbRP.Controls.Add(Me.chkUser13)
		Me.grbRP.Controls.Add(Me.chkUser12)
		Me.grbRP.Controls.Add(Me.chkUser11)
		Me.grbRP.Controls.Add(Me.chkUser10)
		Me.grbRP.Controls.Add(Me.chkUser9)
		Me.grbRP.Controls.Add(Me.ListViewLineStatus1)
		Me.grbRP.Controls.Add(Me.chkUser8)
		Me.grbRP.Controls.Add(Me.chkUser7)
		Me.grbRP.Controls.Add(Me.chkUser6)
		Me.grbRP.Controls.Add(Me.chkUser5)
		Me.grbRP.Controls.Add(Me.chkUser4)
		Me.grbRP.Controls.Add(Me.chkUser3)
		Me.grbRP.Controls.Add(Me.chkUser2)
		Me.grbRP.Controls.Add(Me.chkUser1)
		Me.grbRP.Controls.Add(Me.grp1)
		Me.grbRP.Dock = System.Windows.Forms.DockStyle.Fill
		Me.grbRP.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grbRP.ForeColor = System.Drawing.Color.Red
		Me.grbRP.Location = New System.Drawing.Point(0, 0)
		Me.grbRP.Name = "grbRP"
		Me.grbRP.Size = New System.Drawing.Size(761, 82)
		Me.grbRP.TabIndex = 172
		Me.grbRP.TabStop = False
		'
		'lblTim
		'
		Me.lblTim.BackColor = System.Drawing.Color.White
		Me.lblTim.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.lblTim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
		Me.lblTim.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.lblTim.Location = New System.Drawing.Point(560, 15)
		Me.lblTim.Name = "lblTim"
		Me.lblTim.Size = New System.Drawing.Size(73, 22)
		Me.lblTim.TabIndex = 251
		Me.lblTim.Text = "0"
		Me.lblTim.TextAlign = System.Drawing.ContentAlignment.MiddleRight
		'
		'BtnHelp1
		'
		Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
		Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
		Me.BtnHelp1.Location = New System.Drawing.Point(739, 0)
		Me.BtnHelp1.Name = "BtnHelp1"
		Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
		Me.BtnHelp1.TabIndex = 248
		'
		'btnRecord
		'
		Me.btnRecord.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnRecord.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnRecord.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnRecord.ForeColor = System.Drawing.Color.Black
		Me.btnRecord.Location = New System.Drawing.Point(639, 14)
		Me.btnRecord.Name = "btnRecord"
		Me.btnRecord.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnRecord.Size = New System.Drawing.Size(55, 22)
		Me.btnRecord.TabIndex = 40
		Me.btnRecord.Text = "Record"
		Me.btnRecord.UseVisualStyleBackColor = False
		'
		'btnComments
		'
		Me.btnComments.BackColor = System.Drawing.Color.LightSteelBlue
		Me.btnComments.Cursor = System.Windows.Forms.Cursors.Default
		Me.btnComments.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnComments.ForeColor = System.Drawing.Color.Black
		Me.btnComments.Location = New System.Drawing.Point(639, 36)
		Me.btnComments.Name = "btnComments"
		Me.btnComments.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.btnComments.Size = New System.Drawing.Size(113, 21)
		Me.btnComments.TabIndex = 250
		Me.btnComments.Text = "Comments"
		Me.btnComments.UseVisualStyleBackColor = False
		'
		'btnSpeech
		'
		Me.btnSpeech.BackColor = System.Drawing.Color.Black
		Me.btnSpeech.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnSpeech.ForeColor = System.Drawing.Color.DarkTurquoise
		Me.btnSpeech.Location = New System.Drawing.Point(694, 57)
		Me.btnSpeech.Name = "btnSpeech"
		Me.btnSpeech.Size = New System.Drawing.Size(58, 25)
		Me.btnSpeech.TabIndex = 168
		Me.btnSpeech.Text = "Speech"
		Me.btnSpeech.UseVisualStyleBackColor = False
		'
		'BtnSaveToWaveFile
		'
		Me.BtnSaveToWaveFile.BackColor = System.Drawing.Color.LightSteelBlue
		Me.BtnSaveToWaveFile.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnSaveToWaveFile.Enabled = False
		Me.BtnSaveToWaveFile.Font = New System.Drawing.Font("Verdana", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnSaveToWaveFile.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnSaveToWaveFile.Location = New System.Drawing.Point(694, 14)
		Me.BtnSaveToWaveFile.Name = "BtnSaveToWaveFile"
		Me.BtnSaveToWaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnSaveToWaveFile.Size = New System.Drawing.Size(58, 22)
		Me.BtnSaveToWaveFile.TabIndex = 35
		Me.BtnSaveToWaveFile.Text = "Save"
		Me.BtnSaveToWaveFile.UseVisualStyleBackColor = False
		'
		'chkInstructor
		'
		Me.chkInstructor.AutoSize = True
		Me.chkInstructor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkInstructor.ForeColor = System.Drawing.Color.Navy
		Me.chkInstructor.Location = New System.Drawing.Point(4, 20)
		Me.chkInstructor.Name = "chkInstructor"
		Me.chkInstructor.Size = New System.Drawing.Size(107, 17)
		Me.chkInstructor.TabIndex = 243
		Me.chkInstructor.Text = "INSTRUCTOR"
		Me.chkInstructor.UseVisualStyleBackColor = True
		'
		'EditSaveFileName
		'
		Me.EditSaveFileName.AcceptsReturn = True
		Me.EditSaveFileName.BackColor = System.Drawing.SystemColors.Window
		Me.EditSaveFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.EditSaveFileName.Cursor = System.Windows.Forms.Cursors.IBeam
		Me.EditSaveFileName.Enabled = False
		Me.EditSaveFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.EditSaveFileName.ForeColor = System.Drawing.SystemColors.WindowText
		Me.EditSaveFileName.Location = New System.Drawing.Point(249, 15)
		Me.EditSaveFileName.MaxLength = 0
		Me.EditSaveFileName.Name = "EditSaveFileName"
		Me.EditSaveFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.EditSaveFileName.Size = New System.Drawing.Size(305, 21)
		Me.EditSaveFileName.TabIndex = 36
		'
		'btnHangUpCall
		'
		Me.btnHangUpCall.BackColor = System.Drawing.Color.Black
		Me.btnHangUpCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnHangUpCall.ForeColor = System.Drawing.Color.Red
		Me.btnHangUpCall.Location = New System.Drawing.Point(639, 57)
		Me.btnHangUpCall.Name = "btnHangUpCall"
		Me.btnHangUpCall.Size = New System.Drawing.Size(55, 25)
		Me.btnHangUpCall.TabIndex = 167
		Me.btnHangUpCall.Text = "End"
		Me.btnHangUpCall.UseVisualStyleBackColor = False
		'
		'Label17
		'
		Me.Label17.BackColor = System.Drawing.Color.Transparent
		Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label17.ForeColor = System.Drawing.Color.Black
		Me.Label17.Location = New System.Drawing.Point(126, 20)
		Me.Label17.Name = "Label17"
		Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label17.Size = New System.Drawing.Size(126, 19)
		Me.Label17.TabIndex = 39
		Me.Label17.Text = "Recording File Name"
		'
		'btnVolume
		'
		Me.btnVolume.Location = New System.Drawing.Point(518, 376)
		Me.btnVolume.Name = "btnVolume"
		Me.btnVolume.Size = New System.Drawing.Size(55, 22)
		Me.btnVolume.TabIndex = 168
		Me.btnVolume.Text = "Volume"
		Me.btnVolume.UseVisualStyleBackColor = True
		Me.btnVolume.Visible = False
		'
		'Frame2
		'
		Me.Frame2.BackColor = System.Drawing.SystemColors.Control
		Me.Frame2.Controls.Add(Me.VaxSIPUserAgentOCX)
		Me.Frame2.Controls.Add(Me.CheckPlayRingTone)
		Me.Frame2.Controls.Add(Me.ComboIncomingCall)
		Me.Frame2.Controls.Add(Me.ListIncomingCallIds)
		Me.Frame2.Controls.Add(Me.ListIncomingCall)
		Me.Frame2.Controls.Add(Me.BtnReject)
		Me.Frame2.Controls.Add(Me.BtnAccept)
		Me.Frame2.Controls.Add(Me.Label15)
		Me.Frame2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame2.Location = New System.Drawing.Point(423, 379)
		Me.Frame2.Name = "Frame2"
		Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame2.Size = New System.Drawing.Size(78, 19)
		Me.Frame2.TabIndex = 242
		Me.Frame2.TabStop = False
		Me.Frame2.Text = " Incoming Call(s) "
		Me.Frame2.Visible = False
		'
		'VaxSIPUserAgentOCX
		'
		Me.VaxSIPUserAgentOCX.Enabled = True
		Me.VaxSIPUserAgentOCX.Location = New System.Drawing.Point(8, 268)
		Me.VaxSIPUserAgentOCX.Name = "VaxSIPUserAgentOCX"
		Me.VaxSIPUserAgentOCX.OcxState = CType(resources.GetObject("VaxSIPUserAgentOCX.OcxState"), System.Windows.Forms.AxHost.State)
		Me.VaxSIPUserAgentOCX.Size = New System.Drawing.Size(81, 51)
		Me.VaxSIPUserAgentOCX.TabIndex = 94
		Me.VaxSIPUserAgentOCX.Visible = False
		'
		'CheckPlayRingTone
		'
		Me.CheckPlayRingTone.BackColor = System.Drawing.SystemColors.Control
		Me.CheckPlayRingTone.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckPlayRingTone.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckPlayRingTone.ForeColor = System.Drawing.SystemColors.ControlText
		Me.CheckPlayRingTone.Location = New System.Drawing.Point(85, 181)
		Me.CheckPlayRingTone.Name = "CheckPlayRingTone"
		Me.CheckPlayRingTone.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckPlayRingTone.Size = New System.Drawing.Size(101, 17)
		Me.CheckPlayRingTone.TabIndex = 93
		Me.CheckPlayRingTone.Text = "Play ringtone"
		Me.CheckPlayRingTone.UseVisualStyleBackColor = False
		'
		'ComboIncomingCall
		'
		Me.ComboIncomingCall.BackColor = System.Drawing.SystemColors.Window
		Me.ComboIncomingCall.Cursor = System.Windows.Forms.Cursors.Default
		Me.ComboIncomingCall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.ComboIncomingCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ComboIncomingCall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ComboIncomingCall.Location = New System.Drawing.Point(85, 200)
		Me.ComboIncomingCall.Name = "ComboIncomingCall"
		Me.ComboIncomingCall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ComboIncomingCall.Size = New System.Drawing.Size(116, 21)
		Me.ComboIncomingCall.TabIndex = 91
		'
		'ListIncomingCallIds
		'
		Me.ListIncomingCallIds.BackColor = System.Drawing.SystemColors.Window
		Me.ListIncomingCallIds.Cursor = System.Windows.Forms.Cursors.Default
		Me.ListIncomingCallIds.Enabled = False
		Me.ListIncomingCallIds.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ListIncomingCallIds.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ListIncomingCallIds.Location = New System.Drawing.Point(95, 224)
		Me.ListIncomingCallIds.Name = "ListIncomingCallIds"
		Me.ListIncomingCallIds.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ListIncomingCallIds.Size = New System.Drawing.Size(25, 17)
		Me.ListIncomingCallIds.TabIndex = 90
		Me.ListIncomingCallIds.Visible = False
		'
		'ListIncomingCall
		'
		Me.ListIncomingCall.BackColor = System.Drawing.SystemColors.Window
		Me.ListIncomingCall.Cursor = System.Windows.Forms.Cursors.Default
		Me.ListIncomingCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ListIncomingCall.ForeColor = System.Drawing.SystemColors.WindowText
		Me.ListIncomingCall.Location = New System.Drawing.Point(8, 16)
		Me.ListIncomingCall.Name = "ListIncomingCall"
		Me.ListIncomingCall.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ListIncomingCall.Size = New System.Drawing.Size(193, 160)
		Me.ListIncomingCall.TabIndex = 89
		'
		'BtnReject
		'
		Me.BtnReject.BackColor = System.Drawing.SystemColors.Control
		Me.BtnReject.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnReject.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnReject.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnReject.Location = New System.Drawing.Point(120, 224)
		Me.BtnReject.Name = "BtnReject"
		Me.BtnReject.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnReject.Size = New System.Drawing.Size(81, 32)
		Me.BtnReject.TabIndex = 44
		Me.BtnReject.Text = "Reject Call"
		Me.BtnReject.UseVisualStyleBackColor = False
		'
		'BtnAccept
		'
		Me.BtnAccept.BackColor = System.Drawing.SystemColors.Control
		Me.BtnAccept.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnAccept.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnAccept.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnAccept.Location = New System.Drawing.Point(8, 224)
		Me.BtnAccept.Name = "BtnAccept"
		Me.BtnAccept.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnAccept.Size = New System.Drawing.Size(81, 32)
		Me.BtnAccept.TabIndex = 43
		Me.BtnAccept.Text = "Accept Call"
		Me.BtnAccept.UseVisualStyleBackColor = False
		'
		'Label15
		'
		Me.Label15.BackColor = System.Drawing.SystemColors.Control
		Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
		Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Label15.Location = New System.Drawing.Point(8, 202)
		Me.Label15.Name = "Label15"
		Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Label15.Size = New System.Drawing.Size(74, 17)
		Me.Label15.TabIndex = 92
		Me.Label15.Text = "Select Line:"
		'
		'Label8
		'
		Me.Label8.AutoSize = True
		Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label8.Location = New System.Drawing.Point(504, 320)
		Me.Label8.Name = "Label8"
		Me.Label8.Size = New System.Drawing.Size(54, 13)
		Me.Label8.TabIndex = 241
		Me.Label8.Text = "Speaker"
		'
		'Label7
		'
		Me.Label7.AutoSize = True
		Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label7.Location = New System.Drawing.Point(506, 351)
		Me.Label7.Name = "Label7"
		Me.Label7.Size = New System.Drawing.Size(31, 13)
		Me.Label7.TabIndex = 240
		Me.Label7.Text = "Mic."
		'
		'MicProgBar
		'
		Me.MicProgBar.Location = New System.Drawing.Point(543, 351)
		Me.MicProgBar.Name = "MicProgBar"
		Me.MicProgBar.Size = New System.Drawing.Size(108, 19)
		Me.MicProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.MicProgBar.TabIndex = 239
		'
		'SpkProgBar
		'
		Me.SpkProgBar.Location = New System.Drawing.Point(564, 320)
		Me.SpkProgBar.Name = "SpkProgBar"
		Me.SpkProgBar.Size = New System.Drawing.Size(108, 19)
		Me.SpkProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
		Me.SpkProgBar.TabIndex = 238
		'
		'GroupBox1
		'
		Me.GroupBox1.Controls.Add(Me.btnDialCall)
		Me.GroupBox1.Location = New System.Drawing.Point(167, 343)
		Me.GroupBox1.Name = "GroupBox1"
		Me.GroupBox1.Size = New System.Drawing.Size(223, 45)
		Me.GroupBox1.TabIndex = 237
		Me.GroupBox1.TabStop = False
		'
		'btnDialCall
		'
		Me.btnDialCall.BackColor = System.Drawing.Color.LightGreen
		Me.btnDialCall.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.btnDialCall.ForeColor = System.Drawing.Color.Black
		Me.btnDialCall.Location = New System.Drawing.Point(9, 10)
		Me.btnDialCall.Name = "btnDialCall"
		Me.btnDialCall.Size = New System.Drawing.Size(61, 25)
		Me.btnDialCall.TabIndex = 166
		Me.btnDialCall.Text = "Call"
		Me.btnDialCall.UseVisualStyleBackColor = False
		'
		'Frame3
		'
		Me.Frame3.BackColor = System.Drawing.Color.Transparent
		Me.Frame3.Controls.Add(Me.BtnClearLog)
		Me.Frame3.Controls.Add(Me.ListStatusLog)
		Me.Frame3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
		Me.Frame3.Location = New System.Drawing.Point(417, 320)
		Me.Frame3.Name = "Frame3"
		Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Frame3.Size = New System.Drawing.Size(71, 20)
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
		Me.ListStatusLog.Location = New System.Drawing.Point(6, 316)
		Me.ListStatusLog.Name = "ListStatusLog"
		Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.ListStatusLog.Size = New System.Drawing.Size(244, 199)
		Me.ListStatusLog.TabIndex = 45
		'
		'Label1
		'
		Me.Label1.AutoSize = True
		Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(420, 343)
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
		Me.chkUser16.Location = New System.Drawing.Point(553, 63)
		Me.chkUser16.Name = "chkUser16"
		Me.chkUser16.Size = New System.Drawing.Size(80, 17)
		Me.chkUser16.TabIndex = 184
		Me.chkUser16.Text = "Phone 16"
		Me.chkUser16.UseVisualStyleBackColor = True
		'
		'chkUser15
		'
		Me.chkUser15.AutoSize = True
		Me.chkUser15.Enabled = False
		Me.chkUser15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser15.ForeColor = System.Drawing.Color.Black
		Me.chkUser15.Location = New System.Drawing.Point(474, 64)
		Me.chkUser15.Name = "chkUser15"
		Me.chkUser15.Size = New System.Drawing.Size(80, 17)
		Me.chkUser15.TabIndex = 183
		Me.chkUser15.Text = "Phone 15"
		Me.chkUser15.UseVisualStyleBackColor = True
		'
		'chkUser14
		'
		Me.chkUser14.AutoSize = True
		Me.chkUser14.Enabled = False
		Me.chkUser14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser14.ForeColor = System.Drawing.Color.Black
		Me.chkUser14.Location = New System.Drawing.Point(395, 64)
		Me.chkUser14.Name = "chkUser14"
		Me.chkUser14.Size = New System.Drawing.Size(80, 17)
		Me.chkUser14.TabIndex = 182
		Me.chkUser14.Text = "Phone 14"
		Me.chkUser14.UseVisualStyleBackColor = True
		'
		'chkUser13
		'
		Me.chkUser13.AutoSize = True
		Me.chkUser13.Enabled = False
		Me.chkUser13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser13.ForeColor = System.Drawing.Color.Black
		Me.chkUser13.Location = New System.Drawing.Point(316, 64)
		Me.chkUser13.Name = "chkUser13"
		Me.chkUser13.Size = New System.Drawing.Size(80, 17)
		Me.chkUser13.TabIndex = 181
		Me.chkUser13.Text = "Phone 13"
		Me.chkUser13.UseVisualStyleBackColor = True
		'
		'chkUser12
		'
		Me.chkUser12.AutoSize = True
		Me.chkUser12.Enabled = False
		Me.chkUser12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser12.ForeColor = System.Drawing.Color.Black
		Me.chkUser12.Location = New System.Drawing.Point(237, 64)
		Me.chkUser12.Name = "chkUser12"
		Me.chkUser12.Size = New System.Drawing.Size(80, 17)
		Me.chkUser12.TabIndex = 180
		Me.chkUser12.Text = "Phone 12"
		Me.chkUser12.UseVisualStyleBackColor = True
		'
		'chkUser11
		'
		Me.chkUser11.AutoSize = True
		Me.chkUser11.Enabled = False
		Me.chkUser11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser11.ForeColor = System.Drawing.Color.Black
		Me.chkUser11.Location = New System.Drawing.Point(158, 63)
		Me.chkUser11.Name = "chkUser11"
		Me.chkUser11.Size = New System.Drawing.Size(80, 17)
		Me.chkUser11.TabIndex = 179
		Me.chkUser11.Text = "Phone 11"
		Me.chkUser11.UseVisualStyleBackColor = True
		'
		'chkUser10
		'
		Me.chkUser10.AutoSize = True
		Me.chkUser10.Enabled = False
		Me.chkUser10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser10.ForeColor = System.Drawing.Color.Black
		Me.chkUser10.Location = New System.Drawing.Point(79, 63)
		Me.chkUser10.Name = "chkUser10"
		Me.chkUser10.Size = New System.Drawing.Size(80, 17)
		Me.chkUser10.TabIndex = 178
		Me.chkUser10.Text = "Phone 10"
		Me.chkUser10.UseVisualStyleBackColor = True
		'
		'chkUser9
		'
		Me.chkUser9.AutoSize = True
		Me.chkUser9.Enabled = False
		Me.chkUser9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser9.ForeColor = System.Drawing.Color.Black
		Me.chkUser9.Location = New System.Drawing.Point(4, 63)
		Me.chkUser9.Name = "chkUser9"
		Me.chkUser9.Size = New System.Drawing.Size(73, 17)
		Me.chkUser9.TabIndex = 177
		Me.chkUser9.Text = "Phone 9"
		Me.chkUser9.UseVisualStyleBackColor = True
		'
		'ListViewLineStatus1
		'
		Me.ListViewLineStatus1.BackColor = System.Drawing.Color.White
		Me.ListViewLineStatus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.ListViewLineStatus1.ForeColor = System.Drawing.Color.Black
		Me.ListViewLineStatus1.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
		Me.ListViewLineStatus1.Location = New System.Drawing.Point(423, 360)
		Me.ListViewLineStatus1.Name = "ListViewLineStatus1"
		Me.ListViewLineStatus1.Size = New System.Drawing.Size(56, 13)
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
		Me.chkUser8.Location = New System.Drawing.Point(553, 40)
		Me.chkUser8.Name = "chkUser8"
		Me.chkUser8.Size = New System.Drawing.Size(73, 17)
		Me.chkUser8.TabIndex = 176
		Me.chkUser8.Text = "Phone 8"
		Me.chkUser8.UseVisualStyleBackColor = True
		'
		'chkUser7
		'
		Me.chkUser7.AutoSize = True
		Me.chkUser7.Enabled = False
		Me.chkUser7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser7.ForeColor = System.Drawing.Color.Black
		Me.chkUser7.Location = New System.Drawing.Point(474, 40)
		Me.chkUser7.Name = "chkUser7"
		Me.chkUser7.Size = New System.Drawing.Size(73, 17)
		Me.chkUser7.TabIndex = 175
		Me.chkUser7.Text = "Phone 7"
		Me.chkUser7.UseVisualStyleBackColor = True
		'
		'chkUser6
		'
		Me.chkUser6.AutoSize = True
		Me.chkUser6.Enabled = False
		Me.chkUser6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser6.ForeColor = System.Drawing.Color.Black
		Me.chkUser6.Location = New System.Drawing.Point(395, 41)
		Me.chkUser6.Name = "chkUser6"
		Me.chkUser6.Size = New System.Drawing.Size(73, 17)
		Me.chkUser6.TabIndex = 174
		Me.chkUser6.Text = "Phone 6"
		Me.chkUser6.UseVisualStyleBackColor = True
		'
		'chkUser5
		'
		Me.chkUser5.AutoSize = True
		Me.chkUser5.Enabled = False
		Me.chkUser5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser5.ForeColor = System.Drawing.Color.Black
		Me.chkUser5.Location = New System.Drawing.Point(316, 41)
		Me.chkUser5.Name = "chkUser5"
		Me.chkUser5.Size = New System.Drawing.Size(73, 17)
		Me.chkUser5.TabIndex = 173
		Me.chkUser5.Text = "Phone 5"
		Me.chkUser5.UseVisualStyleBackColor = True
		'
		'chkUser4
		'
		Me.chkUser4.AutoSize = True
		Me.chkUser4.Enabled = False
		Me.chkUser4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser4.ForeColor = System.Drawing.Color.Black
		Me.chkUser4.Location = New System.Drawing.Point(237, 41)
		Me.chkUser4.Name = "chkUser4"
		Me.chkUser4.Size = New System.Drawing.Size(73, 17)
		Me.chkUser4.TabIndex = 172
		Me.chkUser4.Text = "Phone 4"
		Me.chkUser4.UseVisualStyleBackColor = True
		'
		'chkUser3
		'
		Me.chkUser3.AutoSize = True
		Me.chkUser3.Enabled = False
		Me.chkUser3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser3.ForeColor = System.Drawing.Color.Black
		Me.chkUser3.Location = New System.Drawing.Point(158, 40)
		Me.chkUser3.Name = "chkUser3"
		Me.chkUser3.Size = New System.Drawing.Size(73, 17)
		Me.chkUser3.TabIndex = 171
		Me.chkUser3.Text = "Phone 3"
		Me.chkUser3.UseVisualStyleBackColor = True
		'
		'chkUser2
		'
		Me.chkUser2.AutoSize = True
		Me.chkUser2.Enabled = False
		Me.chkUser2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser2.ForeColor = System.Drawing.Color.Black
		Me.chkUser2.Location = New System.Drawing.Point(79, 40)
		Me.chkUser2.Name = "chkUser2"
		Me.chkUser2.Size = New System.Drawing.Size(73, 17)
		Me.chkUser2.TabIndex = 170
		Me.chkUser2.Text = "Phone 2"
		Me.chkUser2.UseVisualStyleBackColor = True
		'
		'chkUser1
		'
		Me.chkUser1.AutoSize = True
		Me.chkUser1.Enabled = False
		Me.chkUser1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.chkUser1.ForeColor = System.Drawing.Color.Black
		Me.chkUser1.Location = New System.Drawing.Point(4, 40)
		Me.chkUser1.Name = "chkUser1"
		Me.chkUser1.Size = New System.Drawing.Size(73, 17)
		Me.chkUser1.TabIndex = 169
		Me.chkUser1.Text = "Phone 1"
		Me.chkUser1.UseVisualStyleBackColor = True
		'
		'grp1
		'
		Me.grp1.BackColor = System.Drawing.Color.Transparent
		Me.grp1.Controls.Add(Me.CheckkStartRecording)
		Me.grp1.Controls.Add(Me.BtnResetRecordingBuffer)
		Me.grp1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.grp1.ForeColor = System.Drawing.Color.Navy
		Me.grp1.Location = New System.Drawing.Point(12, 157)
		Me.grp1.Name = "grp1"
		Me.grp1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.grp1.Size = New System.Drawing.Size(103, 20)
		Me.grp1.TabIndex = 249
		Me.grp1.TabStop = False
		Me.grp1.Visible = False
		'
		'CheckkStartRecording
		'
		Me.CheckkStartRecording.BackColor = System.Drawing.Color.Transparent
		Me.CheckkStartRecording.Cursor = System.Windows.Forms.Cursors.Default
		Me.CheckkStartRecording.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.CheckkStartRecording.ForeColor = System.Drawing.Color.Black
		Me.CheckkStartRecording.Location = New System.Drawing.Point(10, 38)
		Me.CheckkStartRecording.Name = "CheckkStartRecording"
		Me.CheckkStartRecording.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.CheckkStartRecording.Size = New System.Drawing.Size(13, 27)
		Me.CheckkStartRecording.TabIndex = 38
		Me.CheckkStartRecording.Text = "Start Record"
		Me.CheckkStartRecording.UseVisualStyleBackColor = False
		Me.CheckkStartRecording.Visible = False
		'
		'BtnResetRecordingBuffer
		'
		Me.BtnResetRecordingBuffer.BackColor = System.Drawing.SystemColors.Control
		Me.BtnResetRecordingBuffer.Cursor = System.Windows.Forms.Cursors.Default
		Me.BtnResetRecordingBuffer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.BtnResetRecordingBuffer.ForeColor = System.Drawing.SystemColors.ControlText
		Me.BtnResetRecordingBuffer.Location = New System.Drawing.Point(38, 40)
		Me.BtnResetRecordingBuffer.Name = "BtnResetRecordingBuffer"
		Me.BtnResetRecordingBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.BtnResetRecordingBuffer.Size = New System.Drawing.Size(10, 25)
		Me.BtnResetRecordingBuffer.TabIndex = 37
		Me.BtnResetRecordingBuffer.Text = "Reset"
		Me.BtnResetRecordingBuffer.UseVisualStyleBackColor = False
		Me.BtnResetRecordingBuffer.Visible = False
		'
		'TimerTick
		'
		Me.TimerTick.Interval = 1000
		'
		'ProgressTimer
		'
		Me.ProgressTimer.Interval = 20
		'
		'timCounter
		'
		Me.timCounter.Interval = 1000
		'
		'frmRoleplaySetup
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.BackColor = System.Drawing.Color.LightSteelBlue
		Me.ClientSize = New System.Drawing.Size(761, 82)
		Me.Controls.Add(Me.grbRP)
		Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
		Me.MaximizeBox = False
		Me.Name = "frmRoleplaySetup"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
		Me.Text = "Roleplay (QuaveTro – All Rights Reserved)"
		Me.grbRP.ResumeLayout(False)
		Me.grbRP.PerformLayout()
		Me.Frame2.ResumeLayout(False)
		CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).EndInit()
		Me.GroupBox1.ResumeLayout(False)
		Me.Frame3.ResumeLayout(False)
		Me.grp1.ResumeLayout(False)
		Me.ResumeLayout(False)

	End Sub
#End Region 
End Class
