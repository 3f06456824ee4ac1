Imports System.Data.SqlClient
Partial Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(VoiceTalkMDI))
        Me.MenuStrip = New System.Windows.Forms.MenuStrip
        Me.SessionMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.SaveMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintPreviewMenum = New System.Windows.Forms.ToolStripMenuItem
        Me.PrintSetupMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.SignOutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ExitMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ActionsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SessionSetupMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RoleplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecordPlaybackMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.MasterRecordMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.PauseMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.StopMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ResumeMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.StopAndPlaybackMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RecordLineMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.StopAndPlaybackLineMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.AudioSetupMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.VolumeControlMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeechMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeechAnaliserMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.CreateNewUserMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ChangePasswordMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolBarMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SidePanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.StatusbarMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.LinesTBMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.SessionStatusLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LineStatusLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeechAnaliserTBMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.WizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SessionSetupWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RoleplaySetupWizardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AdminPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.IndexToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.RegisterProductToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.UndoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RedoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WindowsMenu = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CascadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileVerticalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TileHorizontalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CloseAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ArrangeIconsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStrip = New System.Windows.Forms.ToolStrip
        Me.NewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.OpenToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.SaveToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.PrintToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.PrintPreviewToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.HelpToolStripButton = New System.Windows.Forms.ToolStripButton
        Me.StatusStrip = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel = New System.Windows.Forms.ToolStripStatusLabel
        Me.LoggedInInfo = New System.Windows.Forms.ToolStripStatusLabel
        Me.SessionName = New System.Windows.Forms.ToolStripStatusLabel
        Me.statProjectFolder = New System.Windows.Forms.ToolStripStatusLabel
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatSpkProgBar = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel
        Me.StatMicProgBar = New System.Windows.Forms.ToolStripProgressBar
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ProgressTimer = New System.Windows.Forms.Timer(Me.components)
        Me.pnlToolBox = New System.Windows.Forms.Panel
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.grpRoleplay = New System.Windows.Forms.GroupBox
        Me.chkRP6 = New System.Windows.Forms.CheckBox
        Me.chkRP5 = New System.Windows.Forms.CheckBox
        Me.chkRP4 = New System.Windows.Forms.CheckBox
        Me.chkRP3 = New System.Windows.Forms.CheckBox
        Me.chkRP2 = New System.Windows.Forms.CheckBox
        Me.chkRP1 = New System.Windows.Forms.CheckBox
        Me.chkSpeech = New System.Windows.Forms.CheckBox
        Me.btnRoleplaySetup = New System.Windows.Forms.Button
        Me.chkLines = New System.Windows.Forms.CheckBox
        Me.grbSession = New System.Windows.Forms.GroupBox
        Me.chkLineStatus = New System.Windows.Forms.CheckBox
        Me.chkSessionStatus = New System.Windows.Forms.CheckBox
        Me.btnSpeechAnalyser = New System.Windows.Forms.Button
        Me.btnVolume = New System.Windows.Forms.Button
        Me.btnPlayBack = New System.Windows.Forms.Button
        Me.btnRecordLine = New System.Windows.Forms.Button
        Me.btnMasterRecord = New System.Windows.Forms.Button
        Me.btnSessionSetup = New System.Windows.Forms.Button
        Me.BtnHelp1 = New btnHelp
        Me.MenuStrip.SuspendLayout()
        Me.ToolStrip.SuspendLayout()
        Me.StatusStrip.SuspendLayout()
        Me.pnlToolBox.SuspendLayout()
        Me.grpRoleplay.SuspendLayout()
        Me.grbSession.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip
        '
        Me.MenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SessionMenu, Me.ActionsMenu, Me.RecordPlaybackMenu, Me.SpeechMenu, Me.ToolsMenu, Me.ViewMenu, Me.WizardToolStripMenuItem, Me.AdminToolStripMenuItem, Me.HelpMenu, Me.EditMenu, Me.WindowsMenu})
        Me.MenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip.MdiWindowListItem = Me.WindowsMenu
        Me.MenuStrip.Name = "MenuStrip"
        Me.MenuStrip.Size = New System.Drawing.Size(792, 24)
        Me.MenuStrip.TabIndex = 5
        Me.MenuStrip.Text = "MenuStrip"
        '
        'SessionMenu
        '
        Me.SessionMenu.AutoToolTip = True
        Me.SessionMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewMenu, Me.OpenMenu, Me.ToolStripSeparator3, Me.SaveMenu, Me.SaveAsMenu, Me.ToolStripSeparator4, Me.PrintMenu, Me.PrintPreviewMenum, Me.PrintSetupMenu, Me.ToolStripSeparator5, Me.SignOutMenu, Me.ExitMenu})
        Me.SessionMenu.ImageTransparentColor = System.Drawing.SystemColors.ActiveBorder
        Me.SessionMenu.Name = "SessionMenu"
        Me.SessionMenu.Size = New System.Drawing.Size(55, 20)
        Me.SessionMenu.Text = "&Session"
        '
        'NewMenu
        '
        Me.NewMenu.AutoToolTip = True
        Me.NewMenu.Image = CType(resources.GetObject("NewMenu.Image"), System.Drawing.Image)
        Me.NewMenu.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewMenu.Name = "NewMenu"
        Me.NewMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewMenu.Size = New System.Drawing.Size(184, 22)
        Me.NewMenu.Text = "&New Session"
        '
        'OpenMenu
        '
        Me.OpenMenu.AutoToolTip = True
        Me.OpenMenu.Enabled = False
        Me.OpenMenu.Image = CType(resources.GetObject("OpenMenu.Image"), System.Drawing.Image)
        Me.OpenMenu.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenMenu.Name = "OpenMenu"
        Me.OpenMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O), System.Windows.Forms.Keys)
        Me.OpenMenu.Size = New System.Drawing.Size(184, 22)
        Me.OpenMenu.Text = "&Open"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(181, 6)
        '
        'SaveMenu
        '
        Me.SaveMenu.AutoToolTip = True
        Me.SaveMenu.Enabled = False
        Me.SaveMenu.Image = CType(resources.GetObject("SaveMenu.Image"), System.Drawing.Image)
        Me.SaveMenu.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveMenu.Name = "SaveMenu"
        Me.SaveMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveMenu.Size = New System.Drawing.Size(184, 22)
        Me.SaveMenu.Text = "&Save"
        '
        'SaveAsMenu
        '
        Me.SaveAsMenu.AutoToolTip = True
        Me.SaveAsMenu.Enabled = False
        Me.SaveAsMenu.Name = "SaveAsMenu"
        Me.SaveAsMenu.Size = New System.Drawing.Size(184, 22)
        Me.SaveAsMenu.Text = "Save &As"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(181, 6)
        '
        'PrintMenu
        '
        Me.PrintMenu.AutoToolTip = True
        Me.PrintMenu.Enabled = False
        Me.PrintMenu.Image = CType(resources.GetObject("PrintMenu.Image"), System.Drawing.Image)
        Me.PrintMenu.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintMenu.Name = "PrintMenu"
        Me.PrintMenu.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P), System.Windows.Forms.Keys)
        Me.PrintMenu.Size = New System.Drawing.Size(184, 22)
        Me.PrintMenu.Text = "&Print"
        '
        'PrintPreviewMenum
        '
        Me.PrintPreviewMenum.AutoToolTip = True
        Me.PrintPreviewMenum.Enabled = False
        Me.PrintPreviewMenum.Image = CType(resources.GetObject("PrintPreviewMenum.Image"), System.Drawing.Image)
        Me.PrintPreviewMenum.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewMenum.Name = "PrintPreviewMenum"
        Me.PrintPreviewMenum.Size = New System.Drawing.Size(184, 22)
        Me.PrintPreviewMenum.Text = "Print Pre&view"
        '
        'PrintSetupMenu
        '
        Me.PrintSetupMenu.AutoToolTip = True
        Me.PrintSetupMenu.Enabled = False
        Me.PrintSetupMenu.Name = "PrintSetupMenu"
        Me.PrintSetupMenu.Size = New System.Drawing.Size(184, 22)
        Me.PrintSetupMenu.Text = "Print Setup"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(181, 6)
        '
        'SignOutMenu
        '
        Me.SignOutMenu.AutoToolTip = True
        Me.SignOutMenu.Name = "SignOutMenu"
        Me.SignOutMenu.Size = New System.Drawing.Size(184, 22)
        Me.SignOutMenu.Text = "Log out"
        '
        'ExitMenu
        '
        Me.ExitMenu.AutoToolTip = True
        Me.ExitMenu.Name = "ExitMenu"
        Me.ExitMenu.Size = New System.Drawing.Size(184, 22)
        Me.ExitMenu.Text = "E&xit"
        '
        'ActionsMenu
        '
        Me.ActionsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SessionSetupMenu, Me.RoleplayToolStripMenuItem})
        Me.ActionsMenu.Name = "ActionsMenu"
        Me.ActionsMenu.Size = New System.Drawing.Size(54, 20)
        Me.ActionsMenu.Text = "&Actions"
        Me.ActionsMenu.Visible = False
        '
        'SessionSetupMenu
        '
        Me.SessionSetupMenu.Name = "SessionSetupMenu"
        Me.SessionSetupMenu.Size = New System.Drawing.Size(152, 22)
        Me.SessionSetupMenu.Text = "&Session Setup"
        Me.SessionSetupMenu.Visible = False
        '
        'RoleplayToolStripMenuItem
        '
        Me.RoleplayToolStripMenuItem.Name = "RoleplayToolStripMenuItem"
        Me.RoleplayToolStripMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.RoleplayToolStripMenuItem.Text = "&Roleplay"
        '
        'RecordPlaybackMenu
        '
        Me.RecordPlaybackMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MasterRecordMenu, Me.RecordLineMenu, Me.StopAndPlaybackLineMenu, Me.AudioSetupMenu, Me.VolumeControlMenu})
        Me.RecordPlaybackMenu.Name = "RecordPlaybackMenu"
        Me.RecordPlaybackMenu.Size = New System.Drawing.Size(105, 20)
        Me.RecordPlaybackMenu.Text = "&Record / Playback"
        '
        'MasterRecordMenu
        '
        Me.MasterRecordMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PauseMenu, Me.StopMenu, Me.ResumeMenu, Me.StopAndPlaybackMenu})
        Me.MasterRecordMenu.Enabled = False
        Me.MasterRecordMenu.Name = "MasterRecordMenu"
        Me.MasterRecordMenu.Size = New System.Drawing.Size(157, 22)
        Me.MasterRecordMenu.Text = "&Master Record"
        '
        'PauseMenu
        '
        Me.PauseMenu.Name = "PauseMenu"
        Me.PauseMenu.Size = New System.Drawing.Size(173, 22)
        Me.PauseMenu.Text = "&Pause"
        '
        'StopMenu
        '
        Me.StopMenu.Name = "StopMenu"
        Me.StopMenu.Size = New System.Drawing.Size(173, 22)
        Me.StopMenu.Text = "&Stop"
        '
        'ResumeMenu
        '
        Me.ResumeMenu.Name = "ResumeMenu"
        Me.ResumeMenu.Size = New System.Drawing.Size(173, 22)
        Me.ResumeMenu.Text = "&Resume"
        '
        'StopAndPlaybackMenu
        '
        Me.StopAndPlaybackMenu.Name = "StopAndPlaybackMenu"
        Me.StopAndPlaybackMenu.Size = New System.Drawing.Size(173, 22)
        Me.StopAndPlaybackMenu.Text = "&Stop and Playback"
        '
        'RecordLineMenu
        '
        Me.RecordLineMenu.Name = "RecordLineMenu"
        Me.RecordLineMenu.Size = New System.Drawing.Size(157, 22)
        Me.RecordLineMenu.Text = "&Record Line"
        Me.RecordLineMenu.Visible = False
        '
        'StopAndPlaybackLineMenu
        '
        Me.StopAndPlaybackLineMenu.Name = "StopAndPlaybackLineMenu"
        Me.StopAndPlaybackLineMenu.Size = New System.Drawing.Size(157, 22)
        Me.StopAndPlaybackLineMenu.Text = "&Playback Line"
        '
        'AudioSetupMenu
        '
        Me.AudioSetupMenu.Name = "AudioSetupMenu"
        Me.AudioSetupMenu.Size = New System.Drawing.Size(157, 22)
        Me.AudioSetupMenu.Text = "&Audio Setup"
        '
        'VolumeControlMenu
        '
        Me.VolumeControlMenu.Name = "VolumeControlMenu"
        Me.VolumeControlMenu.Size = New System.Drawing.Size(157, 22)
        Me.VolumeControlMenu.Text = "&Volume Control"
        '
        'SpeechMenu
        '
        Me.SpeechMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeechAnaliserMenu})
        Me.SpeechMenu.Name = "SpeechMenu"
        Me.SpeechMenu.Size = New System.Drawing.Size(54, 20)
        Me.SpeechMenu.Text = "Speech"
        '
        'SpeechAnaliserMenu
        '
        Me.SpeechAnaliserMenu.Name = "SpeechAnaliserMenu"
        Me.SpeechAnaliserMenu.Size = New System.Drawing.Size(161, 22)
        Me.SpeechAnaliserMenu.Text = "&Speech Analiser"
        '
        'ToolsMenu
        '
        Me.ToolsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OptionsMenu})
        Me.ToolsMenu.Name = "ToolsMenu"
        Me.ToolsMenu.Size = New System.Drawing.Size(44, 20)
        Me.ToolsMenu.Text = "&Tools"
        '
        'OptionsMenu
        '
        Me.OptionsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateNewUserMenu, Me.ChangePasswordMenu})
        Me.OptionsMenu.Enabled = False
        Me.OptionsMenu.Name = "OptionsMenu"
        Me.OptionsMenu.Size = New System.Drawing.Size(122, 22)
        Me.OptionsMenu.Text = "&Options"
        '
        'CreateNewUserMenu
        '
        Me.CreateNewUserMenu.Name = "CreateNewUserMenu"
        Me.CreateNewUserMenu.Size = New System.Drawing.Size(171, 22)
        Me.CreateNewUserMenu.Text = "Create New User"
        '
        'ChangePasswordMenu
        '
        Me.ChangePasswordMenu.Name = "ChangePasswordMenu"
        Me.ChangePasswordMenu.Size = New System.Drawing.Size(171, 22)
        Me.ChangePasswordMenu.Text = "Change Password"
        '
        'ViewMenu
        '
        Me.ViewMenu.CheckOnClick = True
        Me.ViewMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolBarMenu, Me.SidePanelToolStripMenuItem, Me.StatusbarMenu, Me.LinesTBMenu, Me.SessionStatusLogToolStripMenuItem, Me.LineStatusLogToolStripMenuItem, Me.SpeechAnaliserTBMenu})
        Me.ViewMenu.Name = "ViewMenu"
        Me.ViewMenu.Size = New System.Drawing.Size(41, 20)
        Me.ViewMenu.Text = "&View"
        '
        'ToolBarMenu
        '
        Me.ToolBarMenu.Checked = True
        Me.ToolBarMenu.CheckOnClick = True
        Me.ToolBarMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ToolBarMenu.Name = "ToolBarMenu"
        Me.ToolBarMenu.Size = New System.Drawing.Size(175, 22)
        Me.ToolBarMenu.Text = "&Tool Bar"
        '
        'SidePanelToolStripMenuItem
        '
        Me.SidePanelToolStripMenuItem.Checked = True
        Me.SidePanelToolStripMenuItem.CheckOnClick = True
        Me.SidePanelToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SidePanelToolStripMenuItem.Name = "SidePanelToolStripMenuItem"
        Me.SidePanelToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SidePanelToolStripMenuItem.Text = "Side Panel"
        '
        'StatusbarMenu
        '
        Me.StatusbarMenu.Checked = True
        Me.StatusbarMenu.CheckOnClick = True
        Me.StatusbarMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.StatusbarMenu.Name = "StatusbarMenu"
        Me.StatusbarMenu.Size = New System.Drawing.Size(175, 22)
        Me.StatusbarMenu.Text = "&Status Bar"
        '
        'LinesTBMenu
        '
        Me.LinesTBMenu.Checked = True
        Me.LinesTBMenu.CheckOnClick = True
        Me.LinesTBMenu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LinesTBMenu.Name = "LinesTBMenu"
        Me.LinesTBMenu.Size = New System.Drawing.Size(175, 22)
        Me.LinesTBMenu.Text = "Lines"
        Me.LinesTBMenu.Visible = False
        '
        'SessionStatusLogToolStripMenuItem
        '
        Me.SessionStatusLogToolStripMenuItem.Checked = True
        Me.SessionStatusLogToolStripMenuItem.CheckOnClick = True
        Me.SessionStatusLogToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.SessionStatusLogToolStripMenuItem.Name = "SessionStatusLogToolStripMenuItem"
        Me.SessionStatusLogToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SessionStatusLogToolStripMenuItem.Text = "Session Status Log"
        '
        'LineStatusLogToolStripMenuItem
        '
        Me.LineStatusLogToolStripMenuItem.Checked = True
        Me.LineStatusLogToolStripMenuItem.CheckOnClick = True
        Me.LineStatusLogToolStripMenuItem.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LineStatusLogToolStripMenuItem.Name = "LineStatusLogToolStripMenuItem"
        Me.LineStatusLogToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.LineStatusLogToolStripMenuItem.Text = "Line Status Log"
        '
        'SpeechAnaliserTBMenu
        '
        Me.SpeechAnaliserTBMenu.CheckOnClick = True
        Me.SpeechAnaliserTBMenu.Name = "SpeechAnaliserTBMenu"
        Me.SpeechAnaliserTBMenu.Size = New System.Drawing.Size(175, 22)
        Me.SpeechAnaliserTBMenu.Text = "&Speech Analiser"
        Me.SpeechAnaliserTBMenu.Visible = False
        '
        'WizardToolStripMenuItem
        '
        Me.WizardToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SessionSetupWizardToolStripMenuItem, Me.RoleplaySetupWizardToolStripMenuItem})
        Me.WizardToolStripMenuItem.Name = "WizardToolStripMenuItem"
        Me.WizardToolStripMenuItem.Size = New System.Drawing.Size(52, 20)
        Me.WizardToolStripMenuItem.Text = "Wizard"
        '
        'SessionSetupWizardToolStripMenuItem
        '
        Me.SessionSetupWizardToolStripMenuItem.Name = "SessionSetupWizardToolStripMenuItem"
        Me.SessionSetupWizardToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.SessionSetupWizardToolStripMenuItem.Text = "Project Setup Wizard"
        '
        'RoleplaySetupWizardToolStripMenuItem
        '
        Me.RoleplaySetupWizardToolStripMenuItem.Name = "RoleplaySetupWizardToolStripMenuItem"
        Me.RoleplaySetupWizardToolStripMenuItem.Size = New System.Drawing.Size(188, 22)
        Me.RoleplaySetupWizardToolStripMenuItem.Text = "Session Setup Wizard"
        '
        'AdminToolStripMenuItem
        '
        Me.AdminToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AdminPanelToolStripMenuItem})
        Me.AdminToolStripMenuItem.Name = "AdminToolStripMenuItem"
        Me.AdminToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.AdminToolStripMenuItem.Text = "Admin"
        '
        'AdminPanelToolStripMenuItem
        '
        Me.AdminPanelToolStripMenuItem.Name = "AdminPanelToolStripMenuItem"
        Me.AdminPanelToolStripMenuItem.Size = New System.Drawing.Size(164, 22)
        Me.AdminPanelToolStripMenuItem.Text = "Factory Settings"
        '
        'HelpMenu
        '
        Me.HelpMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.IndexToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator8, Me.AboutMenu, Me.RegisterProductToolStripMenuItem})
        Me.HelpMenu.Name = "HelpMenu"
        Me.HelpMenu.Size = New System.Drawing.Size(40, 20)
        Me.HelpMenu.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.Enabled = False
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'IndexToolStripMenuItem
        '
        Me.IndexToolStripMenuItem.Image = CType(resources.GetObject("IndexToolStripMenuItem.Image"), System.Drawing.Image)
        Me.IndexToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.IndexToolStripMenuItem.Name = "IndexToolStripMenuItem"
        Me.IndexToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.IndexToolStripMenuItem.Text = "&Help"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.Enabled = False
        Me.SearchToolStripMenuItem.Image = CType(resources.GetObject("SearchToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SearchToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(170, 6)
        '
        'AboutMenu
        '
        Me.AboutMenu.Name = "AboutMenu"
        Me.AboutMenu.Size = New System.Drawing.Size(173, 22)
        Me.AboutMenu.Text = "&About"
        '
        'RegisterProductToolStripMenuItem
        '
        Me.RegisterProductToolStripMenuItem.Name = "RegisterProductToolStripMenuItem"
        Me.RegisterProductToolStripMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RegisterProductToolStripMenuItem.Text = "Register Product"
        '
        'EditMenu
        '
        Me.EditMenu.AutoToolTip = True
        Me.EditMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UndoToolStripMenuItem, Me.RedoToolStripMenuItem, Me.ToolStripSeparator6, Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.ToolStripSeparator7, Me.SelectAllToolStripMenuItem})
        Me.EditMenu.Enabled = False
        Me.EditMenu.Name = "EditMenu"
        Me.EditMenu.Size = New System.Drawing.Size(37, 20)
        Me.EditMenu.Text = "&Edit"
        '
        'UndoToolStripMenuItem
        '
        Me.UndoToolStripMenuItem.Image = CType(resources.GetObject("UndoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.UndoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.UndoToolStripMenuItem.Name = "UndoToolStripMenuItem"
        Me.UndoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Z), System.Windows.Forms.Keys)
        Me.UndoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.UndoToolStripMenuItem.Text = "&Undo"
        '
        'RedoToolStripMenuItem
        '
        Me.RedoToolStripMenuItem.Image = CType(resources.GetObject("RedoToolStripMenuItem.Image"), System.Drawing.Image)
        Me.RedoToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.RedoToolStripMenuItem.Name = "RedoToolStripMenuItem"
        Me.RedoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Y), System.Windows.Forms.Keys)
        Me.RedoToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.RedoToolStripMenuItem.Text = "&Redo"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(164, 6)
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Black
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(164, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(167, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'WindowsMenu
        '
        Me.WindowsMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewWindowToolStripMenuItem, Me.CascadeToolStripMenuItem, Me.TileVerticalToolStripMenuItem, Me.TileHorizontalToolStripMenuItem, Me.CloseAllToolStripMenuItem, Me.ArrangeIconsToolStripMenuItem})
        Me.WindowsMenu.Enabled = False
        Me.WindowsMenu.Name = "WindowsMenu"
        Me.WindowsMenu.Size = New System.Drawing.Size(62, 20)
        Me.WindowsMenu.Text = "&Windows"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.NewWindowToolStripMenuItem.Text = "&New Window"
        '
        'CascadeToolStripMenuItem
        '
        Me.CascadeToolStripMenuItem.Name = "CascadeToolStripMenuItem"
        Me.CascadeToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CascadeToolStripMenuItem.Text = "&Cascade"
        '
        'TileVerticalToolStripMenuItem
        '
        Me.TileVerticalToolStripMenuItem.Name = "TileVerticalToolStripMenuItem"
        Me.TileVerticalToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TileVerticalToolStripMenuItem.Text = "Tile &Vertical"
        '
        'TileHorizontalToolStripMenuItem
        '
        Me.TileHorizontalToolStripMenuItem.Name = "TileHorizontalToolStripMenuItem"
        Me.TileHorizontalToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.TileHorizontalToolStripMenuItem.Text = "Tile &Horizontal"
        '
        'CloseAllToolStripMenuItem
        '
        Me.CloseAllToolStripMenuItem.Name = "CloseAllToolStripMenuItem"
        Me.CloseAllToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.CloseAllToolStripMenuItem.Text = "C&lose All"
        '
        'ArrangeIconsToolStripMenuItem
        '
        Me.ArrangeIconsToolStripMenuItem.Name = "ArrangeIconsToolStripMenuItem"
        Me.ArrangeIconsToolStripMenuItem.Size = New System.Drawing.Size(153, 22)
        Me.ArrangeIconsToolStripMenuItem.Text = "&Arrange Icons"
        '
        'ToolStrip
        '
        Me.ToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripButton, Me.OpenToolStripButton, Me.SaveToolStripButton, Me.ToolStripSeparator1, Me.PrintToolStripButton, Me.PrintPreviewToolStripButton, Me.ToolStripSeparator2, Me.HelpToolStripButton})
        Me.ToolStrip.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip.Name = "ToolStrip"
        Me.ToolStrip.Size = New System.Drawing.Size(792, 25)
        Me.ToolStrip.TabIndex = 6
        Me.ToolStrip.Text = "ToolStrip"
        '
        'NewToolStripButton
        '
        Me.NewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.NewToolStripButton.Image = CType(resources.GetObject("NewToolStripButton.Image"), System.Drawing.Image)
        Me.NewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.NewToolStripButton.Name = "NewToolStripButton"
        Me.NewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.NewToolStripButton.Text = "New"
        '
        'OpenToolStripButton
        '
        Me.OpenToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.OpenToolStripButton.Enabled = False
        Me.OpenToolStripButton.Image = CType(resources.GetObject("OpenToolStripButton.Image"), System.Drawing.Image)
        Me.OpenToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.OpenToolStripButton.Name = "OpenToolStripButton"
        Me.OpenToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.OpenToolStripButton.Text = "Open"
        '
        'SaveToolStripButton
        '
        Me.SaveToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.SaveToolStripButton.Enabled = False
        Me.SaveToolStripButton.Image = CType(resources.GetObject("SaveToolStripButton.Image"), System.Drawing.Image)
        Me.SaveToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.SaveToolStripButton.Name = "SaveToolStripButton"
        Me.SaveToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.SaveToolStripButton.Text = "Save"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'PrintToolStripButton
        '
        Me.PrintToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintToolStripButton.Enabled = False
        Me.PrintToolStripButton.Image = CType(resources.GetObject("PrintToolStripButton.Image"), System.Drawing.Image)
        Me.PrintToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintToolStripButton.Name = "PrintToolStripButton"
        Me.PrintToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintToolStripButton.Text = "Print"
        '
        'PrintPreviewToolStripButton
        '
        Me.PrintPreviewToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.PrintPreviewToolStripButton.Enabled = False
        Me.PrintPreviewToolStripButton.Image = CType(resources.GetObject("PrintPreviewToolStripButton.Image"), System.Drawing.Image)
        Me.PrintPreviewToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.PrintPreviewToolStripButton.Name = "PrintPreviewToolStripButton"
        Me.PrintPreviewToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.PrintPreviewToolStripButton.Text = "Print Preview"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'HelpToolStripButton
        '
        Me.HelpToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.HelpToolStripButton.Enabled = False
        Me.HelpToolStripButton.Image = CType(resources.GetObject("HelpToolStripButton.Image"), System.Drawing.Image)
        Me.HelpToolStripButton.ImageTransparentColor = System.Drawing.Color.Black
        Me.HelpToolStripButton.Name = "HelpToolStripButton"
        Me.HelpToolStripButton.Size = New System.Drawing.Size(23, 22)
        Me.HelpToolStripButton.Text = "Help"
        '
        'StatusStrip
        '
        Me.StatusStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel, Me.LoggedInInfo, Me.SessionName, Me.statProjectFolder, Me.ToolStripStatusLabel1, Me.StatSpkProgBar, Me.ToolStripStatusLabel2, Me.StatMicProgBar})
        Me.StatusStrip.Location = New System.Drawing.Point(0, 544)
        Me.StatusStrip.Name = "StatusStrip"
        Me.StatusStrip.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip.TabIndex = 7
        Me.StatusStrip.Text = "StatusStrip"
        '
        'ToolStripStatusLabel
        '
        Me.ToolStripStatusLabel.Name = "ToolStripStatusLabel"
        Me.ToolStripStatusLabel.Size = New System.Drawing.Size(38, 17)
        Me.ToolStripStatusLabel.Text = "Status"
        '
        'LoggedInInfo
        '
        Me.LoggedInInfo.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.LoggedInInfo.Name = "LoggedInInfo"
        Me.LoggedInInfo.Size = New System.Drawing.Size(4, 17)
        '
        'SessionName
        '
        Me.SessionName.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.SessionName.BorderStyle = System.Windows.Forms.Border3DStyle.Etched
        Me.SessionName.Name = "SessionName"
        Me.SessionName.Size = New System.Drawing.Size(4, 17)
        '
        'statProjectFolder
        '
        Me.statProjectFolder.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.statProjectFolder.Name = "statProjectFolder"
        Me.statProjectFolder.Size = New System.Drawing.Size(4, 17)
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(50, 17)
        Me.ToolStripStatusLabel1.Text = "Speaker"
        '
        'StatSpkProgBar
        '
        Me.StatSpkProgBar.Name = "StatSpkProgBar"
        Me.StatSpkProgBar.Size = New System.Drawing.Size(100, 16)
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.BorderSides = CType((System.Windows.Forms.ToolStripStatusLabelBorderSides.Left Or System.Windows.Forms.ToolStripStatusLabelBorderSides.Right), System.Windows.Forms.ToolStripStatusLabelBorderSides)
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(30, 17)
        Me.ToolStripStatusLabel2.Text = "Mic."
        '
        'StatMicProgBar
        '
        Me.StatMicProgBar.Name = "StatMicProgBar"
        Me.StatMicProgBar.Size = New System.Drawing.Size(100, 16)
        '
        'ProgressTimer
        '
        Me.ProgressTimer.Interval = 20
        '
        'pnlToolBox
        '
        Me.pnlToolBox.BackColor = System.Drawing.Color.LightSteelBlue
        Me.pnlToolBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pnlToolBox.Controls.Add(Me.TextBox1)
        Me.pnlToolBox.Controls.Add(Me.grpRoleplay)
        Me.pnlToolBox.Controls.Add(Me.chkSpeech)
        Me.pnlToolBox.Controls.Add(Me.btnRoleplaySetup)
        Me.pnlToolBox.Controls.Add(Me.chkLines)
        Me.pnlToolBox.Controls.Add(Me.grbSession)
        Me.pnlToolBox.Controls.Add(Me.btnSpeechAnalyser)
        Me.pnlToolBox.Controls.Add(Me.btnVolume)
        Me.pnlToolBox.Controls.Add(Me.btnPlayBack)
        Me.pnlToolBox.Controls.Add(Me.btnRecordLine)
        Me.pnlToolBox.Controls.Add(Me.btnMasterRecord)
        Me.pnlToolBox.Controls.Add(Me.btnSessionSetup)
        Me.pnlToolBox.Dock = System.Windows.Forms.DockStyle.Right
        Me.pnlToolBox.Location = New System.Drawing.Point(682, 49)
        Me.pnlToolBox.Name = "pnlToolBox"
        Me.pnlToolBox.Size = New System.Drawing.Size(110, 495)
        Me.pnlToolBox.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.ForeColor = System.Drawing.Color.Red
        Me.TextBox1.Location = New System.Drawing.Point(3, 165)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(100, 69)
        Me.TextBox1.TabIndex = 14
        Me.TextBox1.Text = "Please close Role-Plays starting from the highest Role-Play Number"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'grpRoleplay
        '
        Me.grpRoleplay.Controls.Add(Me.chkRP6)
        Me.grpRoleplay.Controls.Add(Me.chkRP5)
        Me.grpRoleplay.Controls.Add(Me.chkRP4)
        Me.grpRoleplay.Controls.Add(Me.chkRP3)
        Me.grpRoleplay.Controls.Add(Me.chkRP2)
        Me.grpRoleplay.Controls.Add(Me.chkRP1)
        Me.grpRoleplay.Location = New System.Drawing.Point(3, 327)
        Me.grpRoleplay.Name = "grpRoleplay"
        Me.grpRoleplay.Size = New System.Drawing.Size(102, 25)
        Me.grpRoleplay.TabIndex = 13
        Me.grpRoleplay.TabStop = False
        Me.grpRoleplay.Text = "Roleplay"
        Me.grpRoleplay.Visible = False
        '
        'chkRP6
        '
        Me.chkRP6.AutoSize = True
        Me.chkRP6.Location = New System.Drawing.Point(6, 134)
        Me.chkRP6.Name = "chkRP6"
        Me.chkRP6.Size = New System.Drawing.Size(76, 17)
        Me.chkRP6.TabIndex = 13
        Me.chkRP6.Text = "Roleplay 6"
        Me.chkRP6.UseVisualStyleBackColor = True
        '
        'chkRP5
        '
        Me.chkRP5.AutoSize = True
        Me.chkRP5.Location = New System.Drawing.Point(6, 111)
        Me.chkRP5.Name = "chkRP5"
        Me.chkRP5.Size = New System.Drawing.Size(76, 17)
        Me.chkRP5.TabIndex = 12
        Me.chkRP5.Text = "Roleplay 5"
        Me.chkRP5.UseVisualStyleBackColor = True
        '
        'chkRP4
        '
        Me.chkRP4.AutoSize = True
        Me.chkRP4.Location = New System.Drawing.Point(6, 88)
        Me.chkRP4.Name = "chkRP4"
        Me.chkRP4.Size = New System.Drawing.Size(76, 17)
        Me.chkRP4.TabIndex = 11
        Me.chkRP4.Text = "Roleplay 4"
        Me.chkRP4.UseVisualStyleBackColor = True
        '
        'chkRP3
        '
        Me.chkRP3.AutoSize = True
        Me.chkRP3.Location = New System.Drawing.Point(6, 65)
        Me.chkRP3.Name = "chkRP3"
        Me.chkRP3.Size = New System.Drawing.Size(76, 17)
        Me.chkRP3.TabIndex = 10
        Me.chkRP3.Text = "Roleplay 3"
        Me.chkRP3.UseVisualStyleBackColor = True
        '
        'chkRP2
        '
        Me.chkRP2.AutoSize = True
        Me.chkRP2.Location = New System.Drawing.Point(6, 42)
        Me.chkRP2.Name = "chkRP2"
        Me.chkRP2.Size = New System.Drawing.Size(76, 17)
        Me.chkRP2.TabIndex = 9
        Me.chkRP2.Text = "Roleplay 2"
        Me.chkRP2.UseVisualStyleBackColor = True
        '
        'chkRP1
        '
        Me.chkRP1.AutoSize = True
        Me.chkRP1.Location = New System.Drawing.Point(6, 19)
        Me.chkRP1.Name = "chkRP1"
        Me.chkRP1.Size = New System.Drawing.Size(76, 17)
        Me.chkRP1.TabIndex = 8
        Me.chkRP1.Text = "Roleplay 1"
        Me.chkRP1.UseVisualStyleBackColor = True
        '
        'chkSpeech
        '
        Me.chkSpeech.AutoSize = True
        Me.chkSpeech.Location = New System.Drawing.Point(9, 304)
        Me.chkSpeech.Name = "chkSpeech"
        Me.chkSpeech.Size = New System.Drawing.Size(63, 17)
        Me.chkSpeech.TabIndex = 10
        Me.chkSpeech.Text = "Speech"
        Me.chkSpeech.UseVisualStyleBackColor = True
        Me.chkSpeech.Visible = False
        '
        'btnRoleplaySetup
        '
        Me.btnRoleplaySetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRoleplaySetup.Location = New System.Drawing.Point(3, 3)
        Me.btnRoleplaySetup.Name = "btnRoleplaySetup"
        Me.btnRoleplaySetup.Size = New System.Drawing.Size(102, 23)
        Me.btnRoleplaySetup.TabIndex = 12
        Me.btnRoleplaySetup.Text = "Roleplay Setup"
        Me.btnRoleplaySetup.UseVisualStyleBackColor = True
        '
        'chkLines
        '
        Me.chkLines.AutoSize = True
        Me.chkLines.Location = New System.Drawing.Point(9, 461)
        Me.chkLines.Name = "chkLines"
        Me.chkLines.Size = New System.Drawing.Size(51, 17)
        Me.chkLines.TabIndex = 7
        Me.chkLines.Text = "Lines"
        Me.chkLines.UseVisualStyleBackColor = True
        Me.chkLines.Visible = False
        '
        'grbSession
        '
        Me.grbSession.Controls.Add(Me.chkLineStatus)
        Me.grbSession.Controls.Add(Me.chkSessionStatus)
        Me.grbSession.Location = New System.Drawing.Point(3, 90)
        Me.grbSession.Name = "grbSession"
        Me.grbSession.Size = New System.Drawing.Size(102, 68)
        Me.grbSession.TabIndex = 11
        Me.grbSession.TabStop = False
        Me.grbSession.Text = "Session"
        '
        'chkLineStatus
        '
        Me.chkLineStatus.AutoSize = True
        Me.chkLineStatus.Location = New System.Drawing.Point(6, 42)
        Me.chkLineStatus.Name = "chkLineStatus"
        Me.chkLineStatus.Size = New System.Drawing.Size(79, 17)
        Me.chkLineStatus.TabIndex = 9
        Me.chkLineStatus.Text = "Line Status"
        Me.chkLineStatus.UseVisualStyleBackColor = True
        '
        'chkSessionStatus
        '
        Me.chkSessionStatus.AutoSize = True
        Me.chkSessionStatus.Location = New System.Drawing.Point(6, 19)
        Me.chkSessionStatus.Name = "chkSessionStatus"
        Me.chkSessionStatus.Size = New System.Drawing.Size(96, 17)
        Me.chkSessionStatus.TabIndex = 8
        Me.chkSessionStatus.Text = "Session Status"
        Me.chkSessionStatus.UseVisualStyleBackColor = True
        '
        'btnSpeechAnalyser
        '
        Me.btnSpeechAnalyser.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSpeechAnalyser.Location = New System.Drawing.Point(3, 275)
        Me.btnSpeechAnalyser.Name = "btnSpeechAnalyser"
        Me.btnSpeechAnalyser.Size = New System.Drawing.Size(102, 23)
        Me.btnSpeechAnalyser.TabIndex = 5
        Me.btnSpeechAnalyser.Text = "Speech"
        Me.btnSpeechAnalyser.UseVisualStyleBackColor = True
        Me.btnSpeechAnalyser.Visible = False
        '
        'btnVolume
        '
        Me.btnVolume.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVolume.Location = New System.Drawing.Point(3, 61)
        Me.btnVolume.Name = "btnVolume"
        Me.btnVolume.Size = New System.Drawing.Size(102, 23)
        Me.btnVolume.TabIndex = 4
        Me.btnVolume.Text = "Volume"
        Me.btnVolume.UseVisualStyleBackColor = True
        '
        'btnPlayBack
        '
        Me.btnPlayBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnPlayBack.Location = New System.Drawing.Point(3, 32)
        Me.btnPlayBack.Name = "btnPlayBack"
        Me.btnPlayBack.Size = New System.Drawing.Size(102, 23)
        Me.btnPlayBack.TabIndex = 3
        Me.btnPlayBack.Text = "Playback"
        Me.btnPlayBack.UseVisualStyleBackColor = True
        '
        'btnRecordLine
        '
        Me.btnRecordLine.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRecordLine.Location = New System.Drawing.Point(3, 365)
        Me.btnRecordLine.Name = "btnRecordLine"
        Me.btnRecordLine.Size = New System.Drawing.Size(102, 23)
        Me.btnRecordLine.TabIndex = 2
        Me.btnRecordLine.Text = "Record Line"
        Me.btnRecordLine.UseVisualStyleBackColor = True
        Me.btnRecordLine.Visible = False
        '
        'btnMasterRecord
        '
        Me.btnMasterRecord.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMasterRecord.Location = New System.Drawing.Point(3, 392)
        Me.btnMasterRecord.Name = "btnMasterRecord"
        Me.btnMasterRecord.Size = New System.Drawing.Size(102, 23)
        Me.btnMasterRecord.TabIndex = 1
        Me.btnMasterRecord.Text = "MasterRecord"
        Me.btnMasterRecord.UseVisualStyleBackColor = True
        Me.btnMasterRecord.Visible = False
        '
        'btnSessionSetup
        '
        Me.btnSessionSetup.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnSessionSetup.Location = New System.Drawing.Point(3, 421)
        Me.btnSessionSetup.Name = "btnSessionSetup"
        Me.btnSessionSetup.Size = New System.Drawing.Size(102, 23)
        Me.btnSessionSetup.TabIndex = 0
        Me.btnSessionSetup.Text = "Session Setup"
        Me.btnSessionSetup.UseVisualStyleBackColor = True
        Me.btnSessionSetup.Visible = False
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(721, 0)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 11
        '
        'VoiceTalkMDI
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.BtnHelp1)
        Me.Controls.Add(Me.pnlToolBox)
        Me.Controls.Add(Me.ToolStrip)
        Me.Controls.Add(Me.MenuStrip)
        Me.Controls.Add(Me.StatusStrip)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuStrip
        Me.Name = "VoiceTalkMDI"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = " (QuaveTro – All Rights Reserved)"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MenuStrip.ResumeLayout(False)
        Me.MenuStrip.PerformLayout()
        Me.ToolStrip.ResumeLayout(False)
        Me.ToolStrip.PerformLayout()
        Me.StatusStrip.ResumeLayout(False)
        Me.StatusStrip.PerformLayout()
        Me.pnlToolBox.ResumeLayout(False)
        Me.pnlToolBox.PerformLayout()
        Me.grpRoleplay.ResumeLayout(False)
        Me.grpRoleplay.PerformLayout()
        Me.grbSession.ResumeLayout(False)
        Me.grbSession.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
