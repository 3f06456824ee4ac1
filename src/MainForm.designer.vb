Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.BtnDialPad7 = New System.Windows.Forms.Button()
        Me.BtnDialPad6 = New System.Windows.Forms.Button()
        Me.BtnDialPad5 = New System.Windows.Forms.Button()
        Me.BtnDialPad4 = New System.Windows.Forms.Button()
        Me.BtnDialPad3 = New System.Windows.Forms.Button()
        Me.BtnDialPad2 = New System.Windows.Forms.Button()
        Me.BtnDialPad1 = New System.Windows.Forms.Button()
        Me.BtnDialPad8 = New System.Windows.Forms.Button()
        Me.BtnHangUp = New System.Windows.Forms.Button()
        Me.BtnDial = New System.Windows.Forms.Button()
        Me.BtnDialPadNo = New System.Windows.Forms.Button()
        Me.ComboIncomingCall = New System.Windows.Forms.ComboBox()
        Me.BtnDialPad0 = New System.Windows.Forms.Button()
        Me.BtnDialPadStar = New System.Windows.Forms.Button()
        Me.BtnDialPad9 = New System.Windows.Forms.Button()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.BtnClearLog = New System.Windows.Forms.Button()
        Me.ListStatusLog = New System.Windows.Forms.ListBox()
        Me.CheckSpkMute = New System.Windows.Forms.CheckBox()
        Me.CheckMuteMic = New System.Windows.Forms.CheckBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Frame8 = New System.Windows.Forms.GroupBox()
        Me.SliderMicVol = New System.Windows.Forms.TrackBar()
        Me.SliderSpkVol = New System.Windows.Forms.TrackBar()
        Me.MicProgBar = New System.Windows.Forms.ProgressBar()
        Me.LabelSpeakerVol = New System.Windows.Forms.Label()
        Me.SpkProgBar = New System.Windows.Forms.ProgressBar()
        Me.LabelMicVol = New System.Windows.Forms.Label()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.CheckPlayRingTone = New System.Windows.Forms.CheckBox()
        Me.ListIncomingCallIds = New System.Windows.Forms.ListBox()
        Me.ListIncomingCall = New System.Windows.Forms.ListBox()
        Me.BtnReject = New System.Windows.Forms.Button()
        Me.BtnAccept = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.EditPhoneNo = New System.Windows.Forms.TextBox()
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
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnSaveToWaveFile = New System.Windows.Forms.Button()
        Me.BtnPlayStop = New System.Windows.Forms.Button()
        Me.BtnPlayPause = New System.Windows.Forms.Button()
        Me.BtnPlayForward = New System.Windows.Forms.Button()
        Me.BtnPlayRewind = New System.Windows.Forms.Button()
        Me.BtnStartPlay = New System.Windows.Forms.Button()
        Me.EditPlayFileName = New System.Windows.Forms.TextBox()
        Me.ComboDial = New System.Windows.Forms.ComboBox()
        Me.BtnSetPlayFile = New System.Windows.Forms.Button()
        Me.CheckPlayListen = New System.Windows.Forms.CheckBox()
        Me.ComboPlayWave = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Frame9 = New System.Windows.Forms.GroupBox()
        Me.BtnTransferCall = New System.Windows.Forms.Button()
        Me.ComboRecord = New System.Windows.Forms.ComboBox()
        Me.CheckkStartRecording = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer = New System.Windows.Forms.Button()
        Me.EditTransferPhoneNo = New System.Windows.Forms.TextBox()
        Me.ComboTransferCall = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.ListViewLineStatus = New System.Windows.Forms.ListView()
        Me.Frame10 = New System.Windows.Forms.GroupBox()
        Me.CheckG711U = New System.Windows.Forms.CheckBox()
        Me.CheckG711A = New System.Windows.Forms.CheckBox()
        Me.CheckiLBC = New System.Windows.Forms.CheckBox()
        Me.CheckGSM610 = New System.Windows.Forms.CheckBox()
        Me.CheckAGC = New System.Windows.Forms.CheckBox()
        Me.EditSaveFileName = New System.Windows.Forms.TextBox()
        Me.CheckDisturb = New System.Windows.Forms.CheckBox()
        Me.CheckMicBoost = New System.Windows.Forms.CheckBox()
        Me.CheckEchoCancel = New System.Windows.Forms.CheckBox()
        Me.BtnHold = New System.Windows.Forms.Button()
        Me.BtnHelpMore = New System.Windows.Forms.Button()
        Me.BtnUnHold = New System.Windows.Forms.Button()
        Me.Frame7 = New System.Windows.Forms.GroupBox()
        Me.label19 = New System.Windows.Forms.Label()
        Me.label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Frame6 = New System.Windows.Forms.GroupBox()
        Me.VaxSIPUserAgentOCX = New AxVAXSIPUSERAGENTOCXLib.AxVaxSIPUserAgentOCX()
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.Frame5 = New System.Windows.Forms.GroupBox()
        Me.TimerTick = New System.Windows.Forms.Timer(Me.components)
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListAudioOut = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ListAudioIn = New System.Windows.Forms.ListBox()
        Me.btnLogin = New System.Windows.Forms.Button()
        Me.btnDialCall = New System.Windows.Forms.Button()
        Me.btnHangUpCall = New System.Windows.Forms.Button()
        Me.btnEndSession = New System.Windows.Forms.Button()
        Me.chkUser1 = New System.Windows.Forms.CheckBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.chkUser8 = New System.Windows.Forms.CheckBox()
        Me.chkUser7 = New System.Windows.Forms.CheckBox()
        Me.chkUser6 = New System.Windows.Forms.CheckBox()
        Me.chkUser5 = New System.Windows.Forms.CheckBox()
        Me.chkUser4 = New System.Windows.Forms.CheckBox()
        Me.chkUser3 = New System.Windows.Forms.CheckBox()
        Me.chkUser2 = New System.Windows.Forms.CheckBox()
        Me.btnShowSpectrum = New System.Windows.Forms.Button()
        Me.Frame3.SuspendLayout()
        Me.Frame8.SuspendLayout()
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame9.SuspendLayout()
        Me.Frame10.SuspendLayout()
        Me.Frame7.SuspendLayout()
        Me.Frame6.SuspendLayout()
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        'BtnDialPad7
        Me.BtnDialPad7.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad7.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad7.Location = New System.Drawing.Point(9, 247)
        Me.BtnDialPad7.Name = "BtnDialPad7"
        Me.BtnDialPad7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad7.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad7.TabIndex = 95
        Me.BtnDialPad7.Text = "7"
        Me.BtnDialPad7.UseVisualStyleBackColor = False
        'BtnDialPad6
        Me.BtnDialPad6.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad6.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad6.Location = New System.Drawing.Point(121, 215)
        Me.BtnDialPad6.Name = "BtnDialPad6"
        Me.BtnDialPad6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad6.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad6.TabIndex = 94
        Me.BtnDialPad6.Text = "6"
        Me.BtnDialPad6.UseVisualStyleBackColor = False
        'BtnDialPad5
        Me.BtnDialPad5.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad5.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad5.Location = New System.Drawing.Point(65, 215)
        Me.BtnDialPad5.Name = "BtnDialPad5"
        Me.BtnDialPad5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad5.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad5.TabIndex = 93
        Me.BtnDialPad5.Text = "5"
        Me.BtnDialPad5.UseVisualStyleBackColor = False
        'BtnDialPad4
        Me.BtnDialPad4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad4.Location = New System.Drawing.Point(9, 215)
        Me.BtnDialPad4.Name = "BtnDialPad4"
        Me.BtnDialPad4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad4.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad4.TabIndex = 92
        Me.BtnDialPad4.Text = "4"
        Me.BtnDialPad4.UseVisualStyleBackColor = False
        'BtnDialPad3
        Me.BtnDialPad3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad3.Location = New System.Drawing.Point(121, 183)
        Me.BtnDialPad3.Name = "BtnDialPad3"
        Me.BtnDialPad3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad3.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad3.TabIndex = 91
        Me.BtnDialPad3.Text = "3"
        Me.BtnDialPad3.UseVisualStyleBackColor = False
        'BtnDialPad2
        Me.BtnDialPad2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad2.Location = New System.Drawing.Point(65, 183)
        Me.BtnDialPad2.Name = "BtnDialPad2"
        Me.BtnDialPad2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad2.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad2.TabIndex = 90
        Me.BtnDialPad2.Text = "2"
        Me.BtnDialPad2.UseVisualStyleBackColor = False
        'BtnDialPad1
        Me.BtnDialPad1.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad1.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad1.Location = New System.Drawing.Point(9, 183)
        Me.BtnDialPad1.Name = "BtnDialPad1"
        Me.BtnDialPad1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad1.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad1.TabIndex = 89
        Me.BtnDialPad1.Text = "1"
        Me.BtnDialPad1.UseVisualStyleBackColor = False
        'BtnDialPad8
        Me.BtnDialPad8.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad8.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad8.Location = New System.Drawing.Point(65, 247)
        Me.BtnDialPad8.Name = "BtnDialPad8"
        Me.BtnDialPad8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad8.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad8.TabIndex = 96
        Me.BtnDialPad8.Text = "8"
        Me.BtnDialPad8.UseVisualStyleBackColor = False
        'BtnHangUp
        Me.BtnHangUp.BackColor = System.Drawing.SystemColors.Control
        Me.BtnHangUp.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHangUp.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHangUp.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnHangUp.Location = New System.Drawing.Point(97, 335)
        Me.BtnHangUp.Name = "BtnHangUp"
        Me.BtnHangUp.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHangUp.Size = New System.Drawing.Size(73, 32)
        Me.BtnHangUp.TabIndex = 102
        Me.BtnHangUp.Text = "HangUp"
        Me.BtnHangUp.UseVisualStyleBackColor = False
        'BtnDial
        Me.BtnDial.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDial.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDial.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDial.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDial.Location = New System.Drawing.Point(9, 335)
        Me.BtnDial.Name = "BtnDial"
        Me.BtnDial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDial.Size = New System.Drawing.Size(73, 32)
        Me.BtnDial.TabIndex = 101
        Me.BtnDial.Text = "Dial"
        Me.BtnDial.UseVisualStyleBackColor = False
        'BtnDialPadNo
        Me.BtnDialPadNo.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPadNo.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPadNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPadNo.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPadNo.Location = New System.Drawing.Point(121, 279)
        Me.BtnDialPadNo.Name = "BtnDialPadNo"
        Me.BtnDialPadNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPadNo.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPadNo.TabIndex = 100
        Me.BtnDialPadNo.Text = "#"
        Me.BtnDialPadNo.UseVisualStyleBackColor = False
        'ComboIncomingCall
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
        'BtnDialPad0
        Me.BtnDialPad0.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad0.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad0.Location = New System.Drawing.Point(65, 279)
        Me.BtnDialPad0.Name = "BtnDialPad0"
        Me.BtnDialPad0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad0.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad0.TabIndex = 99
        Me.BtnDialPad0.Text = "0"
        Me.BtnDialPad0.UseVisualStyleBackColor = False
        'BtnDialPadStar
        Me.BtnDialPadStar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPadStar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPadStar.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPadStar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPadStar.Location = New System.Drawing.Point(9, 279)
        Me.BtnDialPadStar.Name = "BtnDialPadStar"
        Me.BtnDialPadStar.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPadStar.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPadStar.TabIndex = 98
        Me.BtnDialPadStar.Text = "*"
        Me.BtnDialPadStar.UseVisualStyleBackColor = False
        'BtnDialPad9
        Me.BtnDialPad9.BackColor = System.Drawing.SystemColors.Control
        Me.BtnDialPad9.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnDialPad9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDialPad9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDialPad9.Location = New System.Drawing.Point(121, 247)
        Me.BtnDialPad9.Name = "BtnDialPad9"
        Me.BtnDialPad9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnDialPad9.Size = New System.Drawing.Size(49, 25)
        Me.BtnDialPad9.TabIndex = 97
        Me.BtnDialPad9.Text = "9"
        Me.BtnDialPad9.UseVisualStyleBackColor = False
        'Frame3
        Me.Frame3.BackColor = System.Drawing.Color.SlateGray
        Me.Frame3.Controls.Add(Me.BtnClearLog)
        Me.Frame3.Controls.Add(Me.ListStatusLog)
        Me.Frame3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(607, 18)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(232, 525)
        Me.Frame3.TabIndex = 104
        Me.Frame3.TabStop = False
        Me.Frame3.Text = " Status Log "
        'BtnClearLog
        Me.BtnClearLog.BackColor = System.Drawing.SystemColors.Control
        Me.BtnClearLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnClearLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClearLog.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnClearLog.Location = New System.Drawing.Point(153, 491)
        Me.BtnClearLog.Name = "BtnClearLog"
        Me.BtnClearLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnClearLog.Size = New System.Drawing.Size(73, 28)
        Me.BtnClearLog.TabIndex = 46
        Me.BtnClearLog.Text = "Clear"
        Me.BtnClearLog.UseVisualStyleBackColor = False
        'ListStatusLog
        Me.ListStatusLog.BackColor = System.Drawing.SystemColors.WindowText
        Me.ListStatusLog.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListStatusLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListStatusLog.ForeColor = System.Drawing.Color.Lime
        Me.ListStatusLog.Location = New System.Drawing.Point(6, 17)
        Me.ListStatusLog.Name = "ListStatusLog"
        Me.ListStatusLog.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListStatusLog.Size = New System.Drawing.Size(219, 472)
        Me.ListStatusLog.TabIndex = 45
        'CheckSpkMute
        Me.CheckSpkMute.BackColor = System.Drawing.Color.Transparent
        Me.CheckSpkMute.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckSpkMute.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckSpkMute.ForeColor = System.Drawing.Color.White
        Me.CheckSpkMute.Location = New System.Drawing.Point(147, 16)
        Me.CheckSpkMute.Name = "CheckSpkMute"
        Me.CheckSpkMute.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckSpkMute.Size = New System.Drawing.Size(53, 17)
        Me.CheckSpkMute.TabIndex = 29
        Me.CheckSpkMute.Text = "Mute"
        Me.CheckSpkMute.UseVisualStyleBackColor = False
        'CheckMuteMic
        Me.CheckMuteMic.BackColor = System.Drawing.Color.Transparent
        Me.CheckMuteMic.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMuteMic.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMuteMic.ForeColor = System.Drawing.Color.White
        Me.CheckMuteMic.Location = New System.Drawing.Point(145, 103)
        Me.CheckMuteMic.Name = "CheckMuteMic"
        Me.CheckMuteMic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMuteMic.Size = New System.Drawing.Size(53, 17)
        Me.CheckMuteMic.TabIndex = 28
        Me.CheckMuteMic.Text = "Mute"
        Me.CheckMuteMic.UseVisualStyleBackColor = False
        'Label7
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(4, 27)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(74, 17)
        Me.Label7.TabIndex = 62
        Me.Label7.Text = "Select Line:"
        'Label17
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.Location = New System.Drawing.Point(8, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(67, 17)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "File Name"
        'Frame8
        Me.Frame8.BackColor = System.Drawing.Color.Black
        Me.Frame8.Controls.Add(Me.SliderMicVol)
        Me.Frame8.Controls.Add(Me.SliderSpkVol)
        Me.Frame8.Controls.Add(Me.CheckSpkMute)
        Me.Frame8.Controls.Add(Me.MicProgBar)
        Me.Frame8.Controls.Add(Me.CheckMuteMic)
        Me.Frame8.Controls.Add(Me.LabelSpeakerVol)
        Me.Frame8.Controls.Add(Me.SpkProgBar)
        Me.Frame8.Controls.Add(Me.LabelMicVol)
        Me.Frame8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame8.ForeColor = System.Drawing.Color.White
        Me.Frame8.Location = New System.Drawing.Point(392, 12)
        Me.Frame8.Name = "Frame8"
        Me.Frame8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame8.Size = New System.Drawing.Size(209, 186)
        Me.Frame8.TabIndex = 105
        Me.Frame8.TabStop = False
        Me.Frame8.Text = " Volume Settings "
        'SliderMicVol
        Me.SliderMicVol.AutoSize = False
        Me.SliderMicVol.Location = New System.Drawing.Point(6, 127)
        Me.SliderMicVol.Name = "SliderMicVol"
        Me.SliderMicVol.Size = New System.Drawing.Size(194, 21)
        Me.SliderMicVol.TabIndex = 35
        Me.SliderMicVol.TickStyle = System.Windows.Forms.TickStyle.None
        'SliderSpkVol
        Me.SliderSpkVol.AutoSize = False
        Me.SliderSpkVol.Location = New System.Drawing.Point(6, 36)
        Me.SliderSpkVol.Name = "SliderSpkVol"
        Me.SliderSpkVol.Size = New System.Drawing.Size(197, 21)
        Me.SliderSpkVol.TabIndex = 34
        Me.SliderSpkVol.TickStyle = System.Windows.Forms.TickStyle.None
        'MicProgBar
        Me.MicProgBar.Location = New System.Drawing.Point(6, 151)
        Me.MicProgBar.Name = "MicProgBar"
        Me.MicProgBar.Size = New System.Drawing.Size(194, 19)
        Me.MicProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.MicProgBar.TabIndex = 153
        'LabelSpeakerVol
        Me.LabelSpeakerVol.BackColor = System.Drawing.Color.Transparent
        Me.LabelSpeakerVol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelSpeakerVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelSpeakerVol.ForeColor = System.Drawing.Color.White
        Me.LabelSpeakerVol.Location = New System.Drawing.Point(8, 16)
        Me.LabelSpeakerVol.Name = "LabelSpeakerVol"
        Me.LabelSpeakerVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelSpeakerVol.Size = New System.Drawing.Size(61, 17)
        Me.LabelSpeakerVol.TabIndex = 33
        Me.LabelSpeakerVol.Text = "Speaker:"
        'SpkProgBar
        Me.SpkProgBar.Location = New System.Drawing.Point(6, 63)
        Me.SpkProgBar.Name = "SpkProgBar"
        Me.SpkProgBar.Size = New System.Drawing.Size(194, 19)
        Me.SpkProgBar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.SpkProgBar.TabIndex = 151
        'LabelMicVol
        Me.LabelMicVol.BackColor = System.Drawing.Color.Transparent
        Me.LabelMicVol.Cursor = System.Windows.Forms.Cursors.Default
        Me.LabelMicVol.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelMicVol.ForeColor = System.Drawing.Color.White
        Me.LabelMicVol.Location = New System.Drawing.Point(4, 103)
        Me.LabelMicVol.Name = "LabelMicVol"
        Me.LabelMicVol.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LabelMicVol.Size = New System.Drawing.Size(81, 17)
        Me.LabelMicVol.TabIndex = 32
        Me.LabelMicVol.Text = "Microphone:"
        'Frame2
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.CheckPlayRingTone)
        Me.Frame2.Controls.Add(Me.ComboIncomingCall)
        Me.Frame2.Controls.Add(Me.ListIncomingCallIds)
        Me.Frame2.Controls.Add(Me.ListIncomingCall)
        Me.Frame2.Controls.Add(Me.BtnReject)
        Me.Frame2.Controls.Add(Me.BtnAccept)
        Me.Frame2.Controls.Add(Me.Label15)
        Me.Frame2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(181, 57)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(209, 345)
        Me.Frame2.TabIndex = 103
        Me.Frame2.TabStop = False
        Me.Frame2.Text = " Incoming Call(s) "
        Me.Frame2.Visible = False
        'CheckPlayRingTone
        Me.CheckPlayRingTone.BackColor = System.Drawing.SystemColors.Control
        Me.CheckPlayRingTone.Checked = True
        Me.CheckPlayRingTone.CheckState = System.Windows.Forms.CheckState.Checked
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
        'ListIncomingCallIds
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
        'ListIncomingCall
        Me.ListIncomingCall.BackColor = System.Drawing.SystemColors.Window
        Me.ListIncomingCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListIncomingCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListIncomingCall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ListIncomingCall.Location = New System.Drawing.Point(8, 16)
        Me.ListIncomingCall.Name = "ListIncomingCall"
        Me.ListIncomingCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListIncomingCall.Size = New System.Drawing.Size(193, 160)
        Me.ListIncomingCall.TabIndex = 89
        'BtnReject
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
        'BtnAccept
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
        'Label15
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
        'EditPhoneNo
        Me.EditPhoneNo.AcceptsReturn = True
        Me.EditPhoneNo.BackColor = System.Drawing.SystemColors.Window
        Me.EditPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditPhoneNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditPhoneNo.Location = New System.Drawing.Point(9, 151)
        Me.EditPhoneNo.MaxLength = 0
        Me.EditPhoneNo.Name = "EditPhoneNo"
        Me.EditPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditPhoneNo.Size = New System.Drawing.Size(161, 21)
        Me.EditPhoneNo.TabIndex = 88
        'Frame1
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
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(1, 2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(218, 22)
        Me.Frame1.TabIndex = 87
        Me.Frame1.TabStop = False
        Me.Frame1.Text = " SIP Proxy Settings "
        Me.Frame1.Visible = False
        'CheckRegisterToProxy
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
        'EditDisplayName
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
        'Label16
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
        'EditTotalLines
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
        Me.EditTotalLines.Text = "20"
        'CheckEnableSoundDevice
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
        'EditOutBoundProxy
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
        'BtnOnline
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
        'EditSIPProxy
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
        'EditLoginPwd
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
        'EditLoginId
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
        'Label5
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
        'Label4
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
        'Label3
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
        'Label2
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
        'Label1
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(8, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(58, 17)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Login"
        'Label6
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(9, 314)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(74, 17)
        Me.Label6.TabIndex = 113
        Me.Label6.Text = "Select Line:"
        'BtnSaveToWaveFile
        Me.BtnSaveToWaveFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile.Location = New System.Drawing.Point(112, 96)
        Me.BtnSaveToWaveFile.Name = "BtnSaveToWaveFile"
        Me.BtnSaveToWaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile.Size = New System.Drawing.Size(49, 25)
        Me.BtnSaveToWaveFile.TabIndex = 35
        Me.BtnSaveToWaveFile.Text = "Save"
        Me.BtnSaveToWaveFile.UseVisualStyleBackColor = False
        'BtnPlayStop
        Me.BtnPlayStop.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayStop.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayStop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayStop.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayStop.Location = New System.Drawing.Point(168, 96)
        Me.BtnPlayStop.Name = "BtnPlayStop"
        Me.BtnPlayStop.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayStop.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayStop.TabIndex = 74
        Me.BtnPlayStop.Text = "*"
        Me.BtnPlayStop.UseVisualStyleBackColor = False
        'BtnPlayPause
        Me.BtnPlayPause.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayPause.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayPause.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayPause.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayPause.Location = New System.Drawing.Point(128, 96)
        Me.BtnPlayPause.Name = "BtnPlayPause"
        Me.BtnPlayPause.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayPause.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayPause.TabIndex = 73
        Me.BtnPlayPause.Text = "||"
        Me.BtnPlayPause.UseVisualStyleBackColor = False
        'BtnPlayForward
        Me.BtnPlayForward.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayForward.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayForward.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayForward.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayForward.Location = New System.Drawing.Point(49, 96)
        Me.BtnPlayForward.Name = "BtnPlayForward"
        Me.BtnPlayForward.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayForward.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayForward.TabIndex = 72
        Me.BtnPlayForward.Text = ">>"
        Me.BtnPlayForward.UseVisualStyleBackColor = False
        'BtnPlayRewind
        Me.BtnPlayRewind.BackColor = System.Drawing.SystemColors.Control
        Me.BtnPlayRewind.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnPlayRewind.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPlayRewind.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnPlayRewind.Location = New System.Drawing.Point(9, 96)
        Me.BtnPlayRewind.Name = "BtnPlayRewind"
        Me.BtnPlayRewind.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnPlayRewind.Size = New System.Drawing.Size(33, 25)
        Me.BtnPlayRewind.TabIndex = 71
        Me.BtnPlayRewind.Text = "<<"
        Me.BtnPlayRewind.UseVisualStyleBackColor = False
        'BtnStartPlay
        Me.BtnStartPlay.BackColor = System.Drawing.SystemColors.Control
        Me.BtnStartPlay.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnStartPlay.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnStartPlay.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnStartPlay.Location = New System.Drawing.Point(88, 96)
        Me.BtnStartPlay.Name = "BtnStartPlay"
        Me.BtnStartPlay.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnStartPlay.Size = New System.Drawing.Size(33, 25)
        Me.BtnStartPlay.TabIndex = 70
        Me.BtnStartPlay.Text = ">"
        Me.BtnStartPlay.UseVisualStyleBackColor = False
        'EditPlayFileName
        Me.EditPlayFileName.AcceptsReturn = True
        Me.EditPlayFileName.BackColor = System.Drawing.SystemColors.Window
        Me.EditPlayFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditPlayFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditPlayFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditPlayFileName.Location = New System.Drawing.Point(8, 72)
        Me.EditPlayFileName.MaxLength = 0
        Me.EditPlayFileName.Name = "EditPlayFileName"
        Me.EditPlayFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditPlayFileName.Size = New System.Drawing.Size(137, 21)
        Me.EditPlayFileName.TabIndex = 67
        'ComboDial
        Me.ComboDial.BackColor = System.Drawing.SystemColors.Window
        Me.ComboDial.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboDial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboDial.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboDial.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboDial.Location = New System.Drawing.Point(86, 311)
        Me.ComboDial.Name = "ComboDial"
        Me.ComboDial.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboDial.Size = New System.Drawing.Size(84, 21)
        Me.ComboDial.TabIndex = 112
        'BtnSetPlayFile
        Me.BtnSetPlayFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSetPlayFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSetPlayFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetPlayFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSetPlayFile.Location = New System.Drawing.Point(152, 68)
        Me.BtnSetPlayFile.Name = "BtnSetPlayFile"
        Me.BtnSetPlayFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSetPlayFile.Size = New System.Drawing.Size(49, 25)
        Me.BtnSetPlayFile.TabIndex = 66
        Me.BtnSetPlayFile.Text = "Set"
        Me.BtnSetPlayFile.UseVisualStyleBackColor = False
        'CheckPlayListen
        Me.CheckPlayListen.BackColor = System.Drawing.Color.Transparent
        Me.CheckPlayListen.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckPlayListen.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckPlayListen.ForeColor = System.Drawing.Color.White
        Me.CheckPlayListen.Location = New System.Drawing.Point(80, 48)
        Me.CheckPlayListen.Name = "CheckPlayListen"
        Me.CheckPlayListen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckPlayListen.Size = New System.Drawing.Size(65, 17)
        Me.CheckPlayListen.TabIndex = 65
        Me.CheckPlayListen.Text = "Listen"
        Me.CheckPlayListen.UseVisualStyleBackColor = False
        'ComboPlayWave
        Me.ComboPlayWave.BackColor = System.Drawing.SystemColors.Window
        Me.ComboPlayWave.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboPlayWave.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboPlayWave.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboPlayWave.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboPlayWave.Location = New System.Drawing.Point(85, 24)
        Me.ComboPlayWave.Name = "ComboPlayWave"
        Me.ComboPlayWave.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboPlayWave.Size = New System.Drawing.Size(117, 21)
        Me.ComboPlayWave.TabIndex = 64
        'Label9
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(8, 56)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(67, 17)
        Me.Label9.TabIndex = 69
        Me.Label9.Text = "File Name"
        'Label8
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(8, 27)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(74, 17)
        Me.Label8.TabIndex = 68
        Me.Label8.Text = "Select Line:"
        'Frame9
        Me.Frame9.BackColor = System.Drawing.Color.SlateGray
        Me.Frame9.Controls.Add(Me.BtnPlayStop)
        Me.Frame9.Controls.Add(Me.BtnPlayPause)
        Me.Frame9.Controls.Add(Me.BtnPlayForward)
        Me.Frame9.Controls.Add(Me.BtnPlayRewind)
        Me.Frame9.Controls.Add(Me.BtnStartPlay)
        Me.Frame9.Controls.Add(Me.EditPlayFileName)
        Me.Frame9.Controls.Add(Me.BtnSetPlayFile)
        Me.Frame9.Controls.Add(Me.CheckPlayListen)
        Me.Frame9.Controls.Add(Me.ComboPlayWave)
        Me.Frame9.Controls.Add(Me.Label9)
        Me.Frame9.Controls.Add(Me.Label8)
        Me.Frame9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame9.ForeColor = System.Drawing.Color.White
        Me.Frame9.Location = New System.Drawing.Point(177, 415)
        Me.Frame9.Name = "Frame9"
        Me.Frame9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame9.Size = New System.Drawing.Size(209, 129)
        Me.Frame9.TabIndex = 114
        Me.Frame9.TabStop = False
        Me.Frame9.Text = "Play Recording"
        'BtnTransferCall
        Me.BtnTransferCall.BackColor = System.Drawing.SystemColors.Control
        Me.BtnTransferCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnTransferCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnTransferCall.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnTransferCall.Location = New System.Drawing.Point(104, 80)
        Me.BtnTransferCall.Name = "BtnTransferCall"
        Me.BtnTransferCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnTransferCall.Size = New System.Drawing.Size(97, 25)
        Me.BtnTransferCall.TabIndex = 83
        Me.BtnTransferCall.Text = "Transfer Call"
        Me.BtnTransferCall.UseVisualStyleBackColor = False
        'ComboRecord
        Me.ComboRecord.BackColor = System.Drawing.SystemColors.Window
        Me.ComboRecord.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboRecord.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboRecord.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboRecord.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboRecord.Location = New System.Drawing.Point(81, 24)
        Me.ComboRecord.Name = "ComboRecord"
        Me.ComboRecord.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboRecord.Size = New System.Drawing.Size(80, 21)
        Me.ComboRecord.TabIndex = 61
        'CheckkStartRecording
        Me.CheckkStartRecording.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording.ForeColor = System.Drawing.Color.White
        Me.CheckkStartRecording.Location = New System.Drawing.Point(11, 48)
        Me.CheckkStartRecording.Name = "CheckkStartRecording"
        Me.CheckkStartRecording.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording.TabIndex = 38
        Me.CheckkStartRecording.Text = "Start Record"
        Me.CheckkStartRecording.UseVisualStyleBackColor = False
        'BtnResetRecordingBuffer
        Me.BtnResetRecordingBuffer.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer.Location = New System.Drawing.Point(112, 64)
        Me.BtnResetRecordingBuffer.Name = "BtnResetRecordingBuffer"
        Me.BtnResetRecordingBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer.Size = New System.Drawing.Size(49, 25)
        Me.BtnResetRecordingBuffer.TabIndex = 37
        Me.BtnResetRecordingBuffer.Text = "Reset"
        Me.BtnResetRecordingBuffer.UseVisualStyleBackColor = False
        'EditTransferPhoneNo
        Me.EditTransferPhoneNo.AcceptsReturn = True
        Me.EditTransferPhoneNo.BackColor = System.Drawing.SystemColors.Window
        Me.EditTransferPhoneNo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditTransferPhoneNo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditTransferPhoneNo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditTransferPhoneNo.Location = New System.Drawing.Point(80, 56)
        Me.EditTransferPhoneNo.MaxLength = 0
        Me.EditTransferPhoneNo.Name = "EditTransferPhoneNo"
        Me.EditTransferPhoneNo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditTransferPhoneNo.Size = New System.Drawing.Size(121, 21)
        Me.EditTransferPhoneNo.TabIndex = 82
        'ComboTransferCall
        Me.ComboTransferCall.BackColor = System.Drawing.SystemColors.Window
        Me.ComboTransferCall.Cursor = System.Windows.Forms.Cursors.Default
        Me.ComboTransferCall.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboTransferCall.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ComboTransferCall.ForeColor = System.Drawing.SystemColors.WindowText
        Me.ComboTransferCall.Location = New System.Drawing.Point(80, 24)
        Me.ComboTransferCall.Name = "ComboTransferCall"
        Me.ComboTransferCall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboTransferCall.Size = New System.Drawing.Size(121, 21)
        Me.ComboTransferCall.TabIndex = 81
        'Label14
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(16, 59)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(66, 17)
        Me.Label14.TabIndex = 85
        Me.Label14.Text = "Phone No:"
        'Label13
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(8, 27)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(74, 17)
        Me.Label13.TabIndex = 84
        Me.Label13.Text = "Select Line:"
        'ListViewLineStatus
        Me.ListViewLineStatus.BackColor = System.Drawing.SystemColors.WindowText
        Me.ListViewLineStatus.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListViewLineStatus.ForeColor = System.Drawing.Color.Lime
        Me.ListViewLineStatus.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable
        Me.ListViewLineStatus.Location = New System.Drawing.Point(69, 14)
        Me.ListViewLineStatus.Name = "ListViewLineStatus"
        Me.ListViewLineStatus.Size = New System.Drawing.Size(293, 333)
        Me.ListViewLineStatus.TabIndex = 117
        Me.ListViewLineStatus.UseCompatibleStateImageBehavior = False
        Me.ListViewLineStatus.View = System.Windows.Forms.View.Details
        'Frame10
        Me.Frame10.BackColor = System.Drawing.SystemColors.Control
        Me.Frame10.Controls.Add(Me.BtnTransferCall)
        Me.Frame10.Controls.Add(Me.EditTransferPhoneNo)
        Me.Frame10.Controls.Add(Me.ComboTransferCall)
        Me.Frame10.Controls.Add(Me.Label14)
        Me.Frame10.Controls.Add(Me.Label13)
        Me.Frame10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame10.Location = New System.Drawing.Point(1, 30)
        Me.Frame10.Name = "Frame10"
        Me.Frame10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame10.Size = New System.Drawing.Size(209, 21)
        Me.Frame10.TabIndex = 115
        Me.Frame10.TabStop = False
        Me.Frame10.Text = "Transfer Calls"
        'CheckG711U
        Me.CheckG711U.BackColor = System.Drawing.SystemColors.Control
        Me.CheckG711U.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckG711U.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckG711U.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckG711U.Location = New System.Drawing.Point(8, 72)
        Me.CheckG711U.Name = "CheckG711U"
        Me.CheckG711U.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckG711U.Size = New System.Drawing.Size(98, 17)
        Me.CheckG711U.TabIndex = 50
        Me.CheckG711U.Text = "G711 U-LAW"
        Me.CheckG711U.UseVisualStyleBackColor = False
        'CheckG711A
        Me.CheckG711A.BackColor = System.Drawing.SystemColors.Control
        Me.CheckG711A.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckG711A.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckG711A.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckG711A.Location = New System.Drawing.Point(8, 56)
        Me.CheckG711A.Name = "CheckG711A"
        Me.CheckG711A.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckG711A.Size = New System.Drawing.Size(98, 17)
        Me.CheckG711A.TabIndex = 49
        Me.CheckG711A.Text = "G711 A-LAW"
        Me.CheckG711A.UseVisualStyleBackColor = False
        'CheckiLBC
        Me.CheckiLBC.BackColor = System.Drawing.SystemColors.Control
        Me.CheckiLBC.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckiLBC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckiLBC.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckiLBC.Location = New System.Drawing.Point(8, 40)
        Me.CheckiLBC.Name = "CheckiLBC"
        Me.CheckiLBC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckiLBC.Size = New System.Drawing.Size(57, 17)
        Me.CheckiLBC.TabIndex = 48
        Me.CheckiLBC.Text = "iLBC"
        Me.CheckiLBC.UseVisualStyleBackColor = False
        'CheckGSM610
        Me.CheckGSM610.BackColor = System.Drawing.SystemColors.Control
        Me.CheckGSM610.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckGSM610.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckGSM610.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CheckGSM610.Location = New System.Drawing.Point(8, 24)
        Me.CheckGSM610.Name = "CheckGSM610"
        Me.CheckGSM610.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckGSM610.Size = New System.Drawing.Size(81, 17)
        Me.CheckGSM610.TabIndex = 47
        Me.CheckGSM610.Text = "GSM 6.10"
        Me.CheckGSM610.UseVisualStyleBackColor = False
        'CheckAGC
        Me.CheckAGC.BackColor = System.Drawing.Color.Transparent
        Me.CheckAGC.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckAGC.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckAGC.ForeColor = System.Drawing.Color.White
        Me.CheckAGC.Location = New System.Drawing.Point(8, 32)
        Me.CheckAGC.Name = "CheckAGC"
        Me.CheckAGC.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckAGC.Size = New System.Drawing.Size(169, 17)
        Me.CheckAGC.TabIndex = 79
        Me.CheckAGC.Text = "AGC (Auto Gain Control)"
        Me.CheckAGC.UseVisualStyleBackColor = False
        'EditSaveFileName
        Me.EditSaveFileName.AcceptsReturn = True
        Me.EditSaveFileName.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName.Location = New System.Drawing.Point(8, 96)
        Me.EditSaveFileName.MaxLength = 0
        Me.EditSaveFileName.Name = "EditSaveFileName"
        Me.EditSaveFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName.Size = New System.Drawing.Size(97, 21)
        Me.EditSaveFileName.TabIndex = 36
        'CheckDisturb
        Me.CheckDisturb.BackColor = System.Drawing.Color.Transparent
        Me.CheckDisturb.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckDisturb.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckDisturb.ForeColor = System.Drawing.Color.White
        Me.CheckDisturb.Location = New System.Drawing.Point(8, 64)
        Me.CheckDisturb.Name = "CheckDisturb"
        Me.CheckDisturb.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckDisturb.Size = New System.Drawing.Size(100, 17)
        Me.CheckDisturb.TabIndex = 53
        Me.CheckDisturb.Text = "Don't disturb"
        Me.CheckDisturb.UseVisualStyleBackColor = False
        'CheckMicBoost
        Me.CheckMicBoost.BackColor = System.Drawing.Color.Transparent
        Me.CheckMicBoost.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckMicBoost.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckMicBoost.ForeColor = System.Drawing.Color.White
        Me.CheckMicBoost.Location = New System.Drawing.Point(8, 48)
        Me.CheckMicBoost.Name = "CheckMicBoost"
        Me.CheckMicBoost.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckMicBoost.Size = New System.Drawing.Size(161, 17)
        Me.CheckMicBoost.TabIndex = 52
        Me.CheckMicBoost.Text = "Mic Boost"
        Me.CheckMicBoost.UseVisualStyleBackColor = False
        'CheckEchoCancel
        Me.CheckEchoCancel.BackColor = System.Drawing.Color.Transparent
        Me.CheckEchoCancel.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckEchoCancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckEchoCancel.ForeColor = System.Drawing.Color.White
        Me.CheckEchoCancel.Location = New System.Drawing.Point(8, 16)
        Me.CheckEchoCancel.Name = "CheckEchoCancel"
        Me.CheckEchoCancel.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckEchoCancel.Size = New System.Drawing.Size(163, 17)
        Me.CheckEchoCancel.TabIndex = 51
        Me.CheckEchoCancel.Text = "Echo/Noise Cancellation"
        Me.CheckEchoCancel.UseVisualStyleBackColor = False
        'BtnHold
        Me.BtnHold.BackColor = System.Drawing.SystemColors.Control
        Me.BtnHold.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnHold.Location = New System.Drawing.Point(9, 375)
        Me.BtnHold.Name = "BtnHold"
        Me.BtnHold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHold.Size = New System.Drawing.Size(73, 31)
        Me.BtnHold.TabIndex = 111
        Me.BtnHold.Text = "Hold"
        Me.BtnHold.UseVisualStyleBackColor = False
        'BtnHelpMore
        Me.BtnHelpMore.BackColor = System.Drawing.SystemColors.Control
        Me.BtnHelpMore.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnHelpMore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHelpMore.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnHelpMore.Location = New System.Drawing.Point(140, 77)
        Me.BtnHelpMore.Name = "BtnHelpMore"
        Me.BtnHelpMore.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnHelpMore.Size = New System.Drawing.Size(61, 23)
        Me.BtnHelpMore.TabIndex = 78
        Me.BtnHelpMore.Text = "More"
        Me.BtnHelpMore.UseVisualStyleBackColor = False
        'BtnUnHold
        Me.BtnUnHold.BackColor = System.Drawing.SystemColors.Control
        Me.BtnUnHold.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnUnHold.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnUnHold.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnUnHold.Location = New System.Drawing.Point(97, 375)
        Me.BtnUnHold.Name = "BtnUnHold"
        Me.BtnUnHold.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnUnHold.Size = New System.Drawing.Size(73, 31)
        Me.BtnUnHold.TabIndex = 110
        Me.BtnUnHold.Text = "UnHold"
        Me.BtnUnHold.UseVisualStyleBackColor = False
        'Frame7
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.label19)
        Me.Frame7.Controls.Add(Me.label18)
        Me.Frame7.Controls.Add(Me.Label10)
        Me.Frame7.Controls.Add(Me.Label12)
        Me.Frame7.Controls.Add(Me.Label11)
        Me.Frame7.Controls.Add(Me.BtnHelpMore)
        Me.Frame7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(392, 487)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(209, 20)
        Me.Frame7.TabIndex = 109
        Me.Frame7.TabStop = False
        Me.Frame7.Text = "Help"
        Me.Frame7.Visible = False
        'label19
        Me.label19.BackColor = System.Drawing.SystemColors.Control
        Me.label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.label19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label19.Location = New System.Drawing.Point(16, 61)
        Me.label19.Name = "label19"
        Me.label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label19.Size = New System.Drawing.Size(61, 13)
        Me.label19.TabIndex = 86
        Me.label19.Text = "provided."
        'label18
        Me.label18.BackColor = System.Drawing.SystemColors.Control
        Me.label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.label18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label18.Location = New System.Drawing.Point(16, 48)
        Me.label18.Name = "label18"
        Me.label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.label18.Size = New System.Drawing.Size(162, 13)
        Me.label18.TabIndex = 85
        Me.label18.Text = "Display-Name blank if not "
        'Label10
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(7, 35)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(193, 12)
        Me.Label10.TabIndex = 84
        Me.Label10.Text = "- Leave Outbound-Proxy and/or"
        'Label12
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(7, 86)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(128, 13)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "- Click Online button."
        'Label11
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(6, 15)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(170, 15)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "- Enter SIP account settings."
        'Frame6
        Me.Frame6.BackColor = System.Drawing.SystemColors.Control
        Me.Frame6.Controls.Add(Me.VaxSIPUserAgentOCX)
        Me.Frame6.Controls.Add(Me.CheckG711U)
        Me.Frame6.Controls.Add(Me.CheckG711A)
        Me.Frame6.Controls.Add(Me.CheckiLBC)
        Me.Frame6.Controls.Add(Me.CheckGSM610)
        Me.Frame6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame6.Location = New System.Drawing.Point(393, 410)
        Me.Frame6.Name = "Frame6"
        Me.Frame6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame6.Size = New System.Drawing.Size(209, 23)
        Me.Frame6.TabIndex = 108
        Me.Frame6.TabStop = False
        Me.Frame6.Text = " Supported Voice Codecs "
        'VaxSIPUserAgentOCX
        Me.VaxSIPUserAgentOCX.Enabled = True
        Me.VaxSIPUserAgentOCX.Location = New System.Drawing.Point(115, 27)
        Me.VaxSIPUserAgentOCX.Name = "VaxSIPUserAgentOCX"
        Me.VaxSIPUserAgentOCX.OcxState = CType(resources.GetObject("VaxSIPUserAgentOCX.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VaxSIPUserAgentOCX.Size = New System.Drawing.Size(81, 51)
        Me.VaxSIPUserAgentOCX.TabIndex = 51
        Me.VaxSIPUserAgentOCX.Visible = False
        'Frame4
        Me.Frame4.BackColor = System.Drawing.Color.SlateGray
        Me.Frame4.Controls.Add(Me.ComboRecord)
        Me.Frame4.Controls.Add(Me.CheckkStartRecording)
        Me.Frame4.Controls.Add(Me.BtnResetRecordingBuffer)
        Me.Frame4.Controls.Add(Me.EditSaveFileName)
        Me.Frame4.Controls.Add(Me.BtnSaveToWaveFile)
        Me.Frame4.Controls.Add(Me.Label7)
        Me.Frame4.Controls.Add(Me.Label17)
        Me.Frame4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame4.ForeColor = System.Drawing.Color.White
        Me.Frame4.Location = New System.Drawing.Point(1, 415)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(169, 129)
        Me.Frame4.TabIndex = 106
        Me.Frame4.TabStop = False
        Me.Frame4.Text = "Conversation Recording"
        'Frame5
        Me.Frame5.BackColor = System.Drawing.Color.SlateGray
        Me.Frame5.Controls.Add(Me.CheckAGC)
        Me.Frame5.Controls.Add(Me.CheckDisturb)
        Me.Frame5.Controls.Add(Me.CheckMicBoost)
        Me.Frame5.Controls.Add(Me.CheckEchoCancel)
        Me.Frame5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame5.ForeColor = System.Drawing.Color.White
        Me.Frame5.Location = New System.Drawing.Point(393, 204)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(209, 89)
        Me.Frame5.TabIndex = 107
        Me.Frame5.TabStop = False
        Me.Frame5.Text = " Other Settings "
        'TimerTick
        Me.TimerTick.Interval = 1000
        'ProgressTimer
        Me.ProgressTimer.Interval = 20
        'GroupBox1
        Me.GroupBox1.BackColor = System.Drawing.Color.SlateGray
        Me.GroupBox1.Controls.Add(Me.ListAudioOut)
        Me.GroupBox1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(393, 439)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox1.Size = New System.Drawing.Size(209, 41)
        Me.GroupBox1.TabIndex = 155
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Audio OUT "
        'ListAudioOut
        Me.ListAudioOut.BackColor = System.Drawing.SystemColors.WindowText
        Me.ListAudioOut.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListAudioOut.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListAudioOut.ForeColor = System.Drawing.Color.Red
        Me.ListAudioOut.Location = New System.Drawing.Point(6, 16)
        Me.ListAudioOut.Name = "ListAudioOut"
        Me.ListAudioOut.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListAudioOut.Size = New System.Drawing.Size(194, 82)
        Me.ListAudioOut.TabIndex = 45
        'GroupBox2
        Me.GroupBox2.BackColor = System.Drawing.Color.SlateGray
        Me.GroupBox2.Controls.Add(Me.ListAudioIn)
        Me.GroupBox2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(392, 300)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(209, 109)
        Me.GroupBox2.TabIndex = 156
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = " Audio IN"
        'ListAudioIn
        Me.ListAudioIn.BackColor = System.Drawing.SystemColors.WindowText
        Me.ListAudioIn.Cursor = System.Windows.Forms.Cursors.Default
        Me.ListAudioIn.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListAudioIn.ForeColor = System.Drawing.Color.Red
        Me.ListAudioIn.Location = New System.Drawing.Point(10, 16)
        Me.ListAudioIn.Name = "ListAudioIn"
        Me.ListAudioIn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ListAudioIn.Size = New System.Drawing.Size(193, 82)
        Me.ListAudioIn.TabIndex = 45
        'btnLogin
        Me.btnLogin.Location = New System.Drawing.Point(7, 98)
        Me.btnLogin.Name = "btnLogin"
        Me.btnLogin.Size = New System.Drawing.Size(87, 34)
        Me.btnLogin.TabIndex = 157
        Me.btnLogin.Text = "Login"
        Me.btnLogin.UseVisualStyleBackColor = True
        'btnDialCall
        Me.btnDialCall.BackColor = System.Drawing.Color.LawnGreen
        Me.btnDialCall.ForeColor = System.Drawing.Color.Black
        Me.btnDialCall.Location = New System.Drawing.Point(3, 197)
        Me.btnDialCall.Name = "btnDialCall"
        Me.btnDialCall.Size = New System.Drawing.Size(50, 28)
        Me.btnDialCall.TabIndex = 166
        Me.btnDialCall.Text = "Call"
        Me.btnDialCall.UseVisualStyleBackColor = False
        'btnHangUpCall
        Me.btnHangUpCall.BackColor = System.Drawing.Color.Red
        Me.btnHangUpCall.ForeColor = System.Drawing.Color.Black
        Me.btnHangUpCall.Location = New System.Drawing.Point(3, 231)
        Me.btnHangUpCall.Name = "btnHangUpCall"
        Me.btnHangUpCall.Size = New System.Drawing.Size(51, 30)
        Me.btnHangUpCall.TabIndex = 167
        Me.btnHangUpCall.Text = "End"
        Me.btnHangUpCall.UseVisualStyleBackColor = False
        'btnEndSession
        Me.btnEndSession.BackColor = System.Drawing.Color.RoyalBlue
        Me.btnEndSession.ForeColor = System.Drawing.Color.Black
        Me.btnEndSession.Location = New System.Drawing.Point(3, 266)
        Me.btnEndSession.Name = "btnEndSession"
        Me.btnEndSession.Size = New System.Drawing.Size(51, 33)
        Me.btnEndSession.TabIndex = 168
        Me.btnEndSession.Text = "End All"
        Me.btnEndSession.UseVisualStyleBackColor = False
        'chkUser1
        Me.chkUser1.AutoSize = True
        Me.chkUser1.ForeColor = System.Drawing.Color.White
        Me.chkUser1.Location = New System.Drawing.Point(6, 16)
        Me.chkUser1.Name = "chkUser1"
        Me.chkUser1.Size = New System.Drawing.Size(55, 17)
        Me.chkUser1.TabIndex = 169
        Me.chkUser1.Text = "Line 1"
        Me.chkUser1.UseVisualStyleBackColor = True
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.ListViewLineStatus)
        Me.GroupBox3.Controls.Add(Me.chkUser8)
        Me.GroupBox3.Controls.Add(Me.btnEndSession)
        Me.GroupBox3.Controls.Add(Me.chkUser7)
        Me.GroupBox3.Controls.Add(Me.btnHangUpCall)
        Me.GroupBox3.Controls.Add(Me.btnDialCall)
        Me.GroupBox3.Controls.Add(Me.chkUser6)
        Me.GroupBox3.Controls.Add(Me.chkUser5)
        Me.GroupBox3.Controls.Add(Me.chkUser4)
        Me.GroupBox3.Controls.Add(Me.chkUser3)
        Me.GroupBox3.Controls.Add(Me.chkUser2)
        Me.GroupBox3.Controls.Add(Me.chkUser1)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(4, 178)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(166, 231)
        Me.GroupBox3.TabIndex = 170
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Session"
        'chkUser8
        Me.chkUser8.AutoSize = True
        Me.chkUser8.ForeColor = System.Drawing.Color.White
        Me.chkUser8.Location = New System.Drawing.Point(6, 173)
        Me.chkUser8.Name = "chkUser8"
        Me.chkUser8.Size = New System.Drawing.Size(55, 17)
        Me.chkUser8.TabIndex = 176
        Me.chkUser8.Text = "Line 8"
        Me.chkUser8.UseVisualStyleBackColor = True
        'chkUser7
        Me.chkUser7.AutoSize = True
        Me.chkUser7.ForeColor = System.Drawing.Color.White
        Me.chkUser7.Location = New System.Drawing.Point(6, 152)
        Me.chkUser7.Name = "chkUser7"
        Me.chkUser7.Size = New System.Drawing.Size(55, 17)
        Me.chkUser7.TabIndex = 175
        Me.chkUser7.Text = "Line 7"
        Me.chkUser7.UseVisualStyleBackColor = True
        'chkUser6
        Me.chkUser6.AutoSize = True
        Me.chkUser6.ForeColor = System.Drawing.Color.White
        Me.chkUser6.Location = New System.Drawing.Point(6, 131)
        Me.chkUser6.Name = "chkUser6"
        Me.chkUser6.Size = New System.Drawing.Size(55, 17)
        Me.chkUser6.TabIndex = 174
        Me.chkUser6.Text = "Line 6"
        Me.chkUser6.UseVisualStyleBackColor = True
        'chkUser5
        Me.chkUser5.AutoSize = True
        Me.chkUser5.ForeColor = System.Drawing.Color.White
        Me.chkUser5.Location = New System.Drawing.Point(6, 108)
        Me.chkUser5.Name = "chkUser5"
        Me.chkUser5.Size = New System.Drawing.Size(55, 17)
        Me.chkUser5.TabIndex = 173
        Me.chkUser5.Text = "Line 5"
        Me.chkUser5.UseVisualStyleBackColor = True
        'chkUser4
        Me.chkUser4.AutoSize = True
        Me.chkUser4.ForeColor = System.Drawing.Color.White
        Me.chkUser4.Location = New System.Drawing.Point(6, 85)
        Me.chkUser4.Name = "chkUser4"
        Me.chkUser4.Size = New System.Drawing.Size(55, 17)
        Me.chkUser4.TabIndex = 172
        Me.chkUser4.Text = "Line 4"
        Me.chkUser4.UseVisualStyleBackColor = True
        'chkUser3
        Me.chkUser3.AutoSize = True
        Me.chkUser3.ForeColor = System.Drawing.Color.White
        Me.chkUser3.Location = New System.Drawing.Point(6, 62)
        Me.chkUser3.Name = "chkUser3"
        Me.chkUser3.Size = New System.Drawing.Size(55, 17)
        Me.chkUser3.TabIndex = 171
        Me.chkUser3.Text = "Line 3"
        Me.chkUser3.UseVisualStyleBackColor = True
        'chkUser2
        Me.chkUser2.AutoSize = True
        Me.chkUser2.ForeColor = System.Drawing.Color.White
        Me.chkUser2.Location = New System.Drawing.Point(6, 39)
        Me.chkUser2.Name = "chkUser2"
        Me.chkUser2.Size = New System.Drawing.Size(55, 17)
        Me.chkUser2.TabIndex = 170
        Me.chkUser2.Text = "Line 2"
        Me.chkUser2.UseVisualStyleBackColor = True
        'btnShowSpectrum
        Me.btnShowSpectrum.Location = New System.Drawing.Point(120, 100)
        Me.btnShowSpectrum.Name = "btnShowSpectrum"
        Me.btnShowSpectrum.Size = New System.Drawing.Size(76, 32)
        Me.btnShowSpectrum.TabIndex = 171
        Me.btnShowSpectrum.Text = "Spectrum"
        Me.btnShowSpectrum.UseVisualStyleBackColor = True
        'MainForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.SlateGray
        Me.ClientSize = New System.Drawing.Size(846, 553)
        Me.Controls.Add(Me.btnShowSpectrum)
        Me.Controls.Add(Me.Frame6)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.btnLogin)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.BtnDialPad7)
        Me.Controls.Add(Me.BtnDialPad6)
        Me.Controls.Add(Me.BtnDialPad5)
        Me.Controls.Add(Me.BtnDialPad4)
        Me.Controls.Add(Me.BtnDialPad3)
        Me.Controls.Add(Me.BtnDialPad2)
        Me.Controls.Add(Me.BtnDialPad1)
        Me.Controls.Add(Me.BtnDialPad8)
        Me.Controls.Add(Me.BtnHangUp)
        Me.Controls.Add(Me.BtnDial)
        Me.Controls.Add(Me.BtnDialPadNo)
        Me.Controls.Add(Me.BtnDialPad0)
        Me.Controls.Add(Me.BtnDialPadStar)
        Me.Controls.Add(Me.BtnDialPad9)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame8)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.EditPhoneNo)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ComboDial)
        Me.Controls.Add(Me.Frame9)
        Me.Controls.Add(Me.Frame10)
        Me.Controls.Add(Me.BtnHold)
        Me.Controls.Add(Me.BtnUnHold)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame5)
        Me.Name = "MainForm"
        Me.Text = "VoiceTalk R&D Project - Gartenix University"
        Me.Frame3.ResumeLayout(False)
        Me.Frame8.ResumeLayout(False)
        CType(Me.SliderMicVol, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SliderSpkVol, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame9.ResumeLayout(False)
        Me.Frame9.PerformLayout()
        Me.Frame10.ResumeLayout(False)
        Me.Frame10.PerformLayout()
        Me.Frame7.ResumeLayout(False)
        Me.Frame6.ResumeLayout(False)
        CType(Me.VaxSIPUserAgentOCX, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Frame4.ResumeLayout(False)
        Me.Frame4.PerformLayout()
        Me.Frame5.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
