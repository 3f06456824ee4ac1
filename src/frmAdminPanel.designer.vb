<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAdminPanel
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
        Me.lblAdminPanel = New System.Windows.Forms.Label
        Me.btnAdminCancel = New System.Windows.Forms.Button
        Me.btnAdminSave = New System.Windows.Forms.Button
        Me.cmbLines = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.cmbRP = New System.Windows.Forms.ComboBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtSipPW2 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSipPW = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnEditCompanyInfo = New System.Windows.Forms.Button
        Me.btnBrowse = New System.Windows.Forms.Button
        Me.txtCompanyDetails = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.txtCompanyName = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtLoginUN = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtLoginPW = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtLoginPW2 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.txtSpeechKey = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.txtHash = New System.Windows.Forms.TextBox
        Me.btnLicx = New System.Windows.Forms.Button
        Me.txtLicx = New System.Windows.Forms.TextBox
        Me.txtLineKey = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtProductKey = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.txtAdminPW2 = New System.Windows.Forms.TextBox
        Me.txtAdminPW = New System.Windows.Forms.TextBox
        Me.txtAdminUN = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.pbFileDialog = New System.Windows.Forms.OpenFileDialog
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.txtProductName = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pbLogo = New System.Windows.Forms.PictureBox
        Me.BtnHelp1 = New VoiceTalk.btnHelp
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblAdminPanel
        '
        Me.lblAdminPanel.AutoSize = True
        Me.lblAdminPanel.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAdminPanel.Location = New System.Drawing.Point(242, 9)
        Me.lblAdminPanel.Name = "lblAdminPanel"
        Me.lblAdminPanel.Size = New System.Drawing.Size(300, 24)
        Me.lblAdminPanel.TabIndex = 1
        Me.lblAdminPanel.Text = "VoiceTalk Administration Panel"
        '
        'btnAdminCancel
        '
        Me.btnAdminCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAdminCancel.ForeColor = System.Drawing.Color.Black
        Me.btnAdminCancel.Location = New System.Drawing.Point(328, 579)
        Me.btnAdminCancel.Name = "btnAdminCancel"
        Me.btnAdminCancel.Size = New System.Drawing.Size(94, 23)
        Me.btnAdminCancel.TabIndex = 7
        Me.btnAdminCancel.Text = "Cancel"
        '
        'btnAdminSave
        '
        Me.btnAdminSave.ForeColor = System.Drawing.Color.Black
        Me.btnAdminSave.Location = New System.Drawing.Point(228, 579)
        Me.btnAdminSave.Name = "btnAdminSave"
        Me.btnAdminSave.Size = New System.Drawing.Size(94, 23)
        Me.btnAdminSave.TabIndex = 6
        Me.btnAdminSave.Text = "Save"
        '
        'cmbLines
        '
        Me.cmbLines.FormattingEnabled = True
        Me.cmbLines.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15", "16"})
        Me.cmbLines.Location = New System.Drawing.Point(234, 82)
        Me.cmbLines.Name = "cmbLines"
        Me.cmbLines.Size = New System.Drawing.Size(114, 21)
        Me.cmbLines.TabIndex = 8
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(6, 82)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "No. Lines"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 108)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(113, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "No. Max Roleplays"
        '
        'cmbRP
        '
        Me.cmbRP.FormattingEnabled = True
        Me.cmbRP.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6"})
        Me.cmbRP.Location = New System.Drawing.Point(234, 108)
        Me.cmbRP.Name = "cmbRP"
        Me.cmbRP.Size = New System.Drawing.Size(114, 21)
        Me.cmbRP.TabIndex = 10
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtSipPW2)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.txtSipPW)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.cmbLines)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.cmbRP)
        Me.GroupBox1.Location = New System.Drawing.Point(393, 297)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(354, 139)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Line Config"
        '
        'txtSipPW2
        '
        Me.txtSipPW2.BackColor = System.Drawing.Color.Khaki
        Me.txtSipPW2.Location = New System.Drawing.Point(233, 48)
        Me.txtSipPW2.MaxLength = 10
        Me.txtSipPW2.Name = "txtSipPW2"
        Me.txtSipPW2.Size = New System.Drawing.Size(115, 20)
        Me.txtSipPW2.TabIndex = 15
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(6, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(107, 13)
        Me.Label11.TabIndex = 14
        Me.Label11.Text = "Confirm Password"
        '
        'txtSipPW
        '
        Me.txtSipPW.BackColor = System.Drawing.Color.Khaki
        Me.txtSipPW.Location = New System.Drawing.Point(233, 25)
        Me.txtSipPW.MaxLength = 10
        Me.txtSipPW.Name = "txtSipPW"
        Me.txtSipPW.Size = New System.Drawing.Size(115, 20)
        Me.txtSipPW.TabIndex = 13
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(6, 26)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(226, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "SIP Server Line Registration Password"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnEditCompanyInfo)
        Me.GroupBox2.Controls.Add(Me.btnBrowse)
        Me.GroupBox2.Controls.Add(Me.txtCompanyDetails)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.txtCompanyName)
        Me.GroupBox2.Controls.Add(Me.pbLogo)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 103)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(354, 343)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Customize"
        '
        'btnEditCompanyInfo
        '
        Me.btnEditCompanyInfo.Location = New System.Drawing.Point(223, 50)
        Me.btnEditCompanyInfo.Name = "btnEditCompanyInfo"
        Me.btnEditCompanyInfo.Size = New System.Drawing.Size(75, 23)
        Me.btnEditCompanyInfo.TabIndex = 17
        Me.btnEditCompanyInfo.Text = "Edit"
        Me.btnEditCompanyInfo.UseVisualStyleBackColor = True
        '
        'btnBrowse
        '
        Me.btnBrowse.ForeColor = System.Drawing.Color.Black
        Me.btnBrowse.Location = New System.Drawing.Point(271, 314)
        Me.btnBrowse.Name = "btnBrowse"
        Me.btnBrowse.Size = New System.Drawing.Size(77, 23)
        Me.btnBrowse.TabIndex = 16
        Me.btnBrowse.Text = "Browse"
        '
        'txtCompanyDetails
        '
        Me.txtCompanyDetails.Location = New System.Drawing.Point(113, 69)
        Me.txtCompanyDetails.MaxLength = 200
        Me.txtCompanyDetails.Multiline = True
        Me.txtCompanyDetails.Name = "txtCompanyDetails"
        Me.txtCompanyDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtCompanyDetails.Size = New System.Drawing.Size(28, 19)
        Me.txtCompanyDetails.TabIndex = 15
        Me.txtCompanyDetails.Visible = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(6, 53)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(211, 13)
        Me.Label7.TabIndex = 14
        Me.Label7.Text = "Welcome Screen / Company Details"
        '
        'txtCompanyName
        '
        Me.txtCompanyName.Location = New System.Drawing.Point(113, 27)
        Me.txtCompanyName.MaxLength = 50
        Me.txtCompanyName.Name = "txtCompanyName"
        Me.txtCompanyName.Size = New System.Drawing.Size(235, 20)
        Me.txtCompanyName.TabIndex = 13
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(6, 94)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "Company Logo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 27)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(94, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Company Name"
        '
        'txtLoginUN
        '
        Me.txtLoginUN.Location = New System.Drawing.Point(122, 21)
        Me.txtLoginUN.MaxLength = 10
        Me.txtLoginUN.Name = "txtLoginUN"
        Me.txtLoginUN.Size = New System.Drawing.Size(163, 20)
        Me.txtLoginUN.TabIndex = 17
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(11, 21)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(104, 13)
        Me.Label8.TabIndex = 16
        Me.Label8.Text = "Login User Name"
        '
        'txtLoginPW
        '
        Me.txtLoginPW.BackColor = System.Drawing.Color.Khaki
        Me.txtLoginPW.Location = New System.Drawing.Point(122, 53)
        Me.txtLoginPW.MaxLength = 10
        Me.txtLoginPW.Name = "txtLoginPW"
        Me.txtLoginPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLoginPW.Size = New System.Drawing.Size(163, 20)
        Me.txtLoginPW.TabIndex = 19
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 53)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(96, 13)
        Me.Label9.TabIndex = 18
        Me.Label9.Text = "Login Password"
        '
        'txtLoginPW2
        '
        Me.txtLoginPW2.BackColor = System.Drawing.Color.Khaki
        Me.txtLoginPW2.Location = New System.Drawing.Point(122, 76)
        Me.txtLoginPW2.MaxLength = 10
        Me.txtLoginPW2.Name = "txtLoginPW2"
        Me.txtLoginPW2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtLoginPW2.Size = New System.Drawing.Size(163, 20)
        Me.txtLoginPW2.TabIndex = 21
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(11, 76)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(107, 13)
        Me.Label10.TabIndex = 20
        Me.Label10.Text = "Confirm Password"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtSpeechKey)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.txtHash)
        Me.GroupBox3.Controls.Add(Me.btnLicx)
        Me.GroupBox3.Controls.Add(Me.txtLicx)
        Me.GroupBox3.Controls.Add(Me.txtLineKey)
        Me.GroupBox3.Controls.Add(Me.Label16)
        Me.GroupBox3.Controls.Add(Me.txtProductKey)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Location = New System.Drawing.Point(393, 103)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(354, 188)
        Me.GroupBox3.TabIndex = 14
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Licencing"
        '
        'txtSpeechKey
        '
        Me.txtSpeechKey.Location = New System.Drawing.Point(134, 154)
        Me.txtSpeechKey.MaxLength = 150
        Me.txtSpeechKey.Name = "txtSpeechKey"
        Me.txtSpeechKey.Size = New System.Drawing.Size(207, 20)
        Me.txtSpeechKey.TabIndex = 21
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 157)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(127, 13)
        Me.Label17.TabIndex = 20
        Me.Label17.Text = "Speech Analyser Key"
        '
        'txtHash
        '
        Me.txtHash.Location = New System.Drawing.Point(9, 107)
        Me.txtHash.Name = "txtHash"
        Me.txtHash.Size = New System.Drawing.Size(251, 20)
        Me.txtHash.TabIndex = 19
        Me.txtHash.Visible = False
        '
        'btnLicx
        '
        Me.btnLicx.Location = New System.Drawing.Point(266, 105)
        Me.btnLicx.Name = "btnLicx"
        Me.btnLicx.Size = New System.Drawing.Size(75, 23)
        Me.btnLicx.TabIndex = 18
        Me.btnLicx.Text = "GenLicx"
        Me.btnLicx.UseVisualStyleBackColor = True
        Me.btnLicx.Visible = False
        '
        'txtLicx
        '
        Me.txtLicx.Location = New System.Drawing.Point(9, 83)
        Me.txtLicx.Name = "txtLicx"
        Me.txtLicx.Size = New System.Drawing.Size(332, 20)
        Me.txtLicx.TabIndex = 17
        Me.txtLicx.Visible = False
        '
        'txtLineKey
        '
        Me.txtLineKey.Location = New System.Drawing.Point(134, 47)
        Me.txtLineKey.MaxLength = 500
        Me.txtLineKey.Multiline = True
        Me.txtLineKey.Name = "txtLineKey"
        Me.txtLineKey.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLineKey.Size = New System.Drawing.Size(207, 86)
        Me.txtLineKey.TabIndex = 16
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(6, 50)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 13)
        Me.Label16.TabIndex = 15
        Me.Label16.Text = "Line Key"
        '
        'txtProductKey
        '
        Me.txtProductKey.Location = New System.Drawing.Point(134, 24)
        Me.txtProductKey.MaxLength = 150
        Me.txtProductKey.Name = "txtProductKey"
        Me.txtProductKey.Size = New System.Drawing.Size(207, 20)
        Me.txtProductKey.TabIndex = 14
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(6, 27)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(76, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Product Key"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label15)
        Me.GroupBox4.Controls.Add(Me.txtAdminPW2)
        Me.GroupBox4.Controls.Add(Me.txtAdminPW)
        Me.GroupBox4.Controls.Add(Me.txtAdminUN)
        Me.GroupBox4.Controls.Add(Me.Label13)
        Me.GroupBox4.Controls.Add(Me.Label12)
        Me.GroupBox4.Location = New System.Drawing.Point(393, 452)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(354, 122)
        Me.GroupBox4.TabIndex = 15
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Admin Settings"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(6, 79)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(107, 13)
        Me.Label15.TabIndex = 25
        Me.Label15.Text = "Confirm Password"
        '
        'txtAdminPW2
        '
        Me.txtAdminPW2.BackColor = System.Drawing.Color.Khaki
        Me.txtAdminPW2.Location = New System.Drawing.Point(147, 79)
        Me.txtAdminPW2.MaxLength = 10
        Me.txtAdminPW2.Name = "txtAdminPW2"
        Me.txtAdminPW2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdminPW2.Size = New System.Drawing.Size(163, 20)
        Me.txtAdminPW2.TabIndex = 24
        '
        'txtAdminPW
        '
        Me.txtAdminPW.BackColor = System.Drawing.Color.Khaki
        Me.txtAdminPW.Location = New System.Drawing.Point(147, 56)
        Me.txtAdminPW.MaxLength = 10
        Me.txtAdminPW.Name = "txtAdminPW"
        Me.txtAdminPW.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.txtAdminPW.Size = New System.Drawing.Size(163, 20)
        Me.txtAdminPW.TabIndex = 23
        '
        'txtAdminUN
        '
        Me.txtAdminUN.Location = New System.Drawing.Point(147, 22)
        Me.txtAdminUN.MaxLength = 10
        Me.txtAdminUN.Name = "txtAdminUN"
        Me.txtAdminUN.Size = New System.Drawing.Size(163, 20)
        Me.txtAdminUN.TabIndex = 22
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(6, 55)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(135, 13)
        Me.Label13.TabIndex = 12
        Me.Label13.Text = "Admin Panel Password"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(6, 22)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(143, 13)
        Me.Label12.TabIndex = 11
        Me.Label12.Text = "Admin Panel User Name"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.txtLoginPW2)
        Me.GroupBox5.Controls.Add(Me.txtLoginPW)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.txtLoginUN)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 452)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(354, 122)
        Me.GroupBox5.TabIndex = 16
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Login"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ForeColor = System.Drawing.Color.Black
        Me.btnClose.Location = New System.Drawing.Point(428, 579)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(94, 23)
        Me.btnClose.TabIndex = 17
        Me.btnClose.Text = "Close"
        '
        'pbFileDialog
        '
        Me.pbFileDialog.Filter = "*.bmp|*.bmp|*.gif|*.gif|*.jpeg|*.jpeg|*.jpg|*.jpg|*.png|*.png|All Files|*.*"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.txtProductName)
        Me.GroupBox6.Controls.Add(Me.Label18)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 45)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(354, 52)
        Me.GroupBox6.TabIndex = 18
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Product Info"
        '
        'txtProductName
        '
        Me.txtProductName.Location = New System.Drawing.Point(113, 24)
        Me.txtProductName.MaxLength = 50
        Me.txtProductName.Name = "txtProductName"
        Me.txtProductName.Size = New System.Drawing.Size(235, 20)
        Me.txtProductName.TabIndex = 14
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(6, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(87, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "Product Name"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.Red
        Me.Label1.Location = New System.Drawing.Point(393, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(348, 52)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Note:      IF YOU DO NOT WISH TO CHANGE ANY PASSWORDS PLEASE LEAVE THE FI" & _
            "ELDS EMPTY AND THE PREVIOUS PASSWORDS WILL AUTOMATICALLY APPLY"
        '
        'pbLogo
        '
        Me.pbLogo.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.pbLogo.Location = New System.Drawing.Point(113, 94)
        Me.pbLogo.Name = "pbLogo"
        Me.pbLogo.Size = New System.Drawing.Size(235, 214)
        Me.pbLogo.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pbLogo.TabIndex = 12
        Me.pbLogo.TabStop = False
        '
        'BtnHelp1
        '
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(735, 1)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 0
        '
        'frmAdminPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(759, 614)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnAdminCancel)
        Me.Controls.Add(Me.btnAdminSave)
        Me.Controls.Add(Me.lblAdminPanel)
        Me.Controls.Add(Me.BtnHelp1)
        Me.Name = "frmAdminPanel"
        Me.Text = "Admin Panel (QuaveTro – All Rights Reserved)"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.pbLogo, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnHelp1 As VoiceTalk.btnHelp
    Friend WithEvents lblAdminPanel As System.Windows.Forms.Label
    Friend WithEvents btnAdminCancel As System.Windows.Forms.Button
    Friend WithEvents btnAdminSave As System.Windows.Forms.Button
    Friend WithEvents cmbLines As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cmbRP As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtSipPW As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtCompanyDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents pbLogo As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtLoginPW2 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtLoginPW As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLoginUN As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtSipPW2 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents txtAdminPW2 As System.Windows.Forms.TextBox
    Friend WithEvents txtAdminPW As System.Windows.Forms.TextBox
    Friend WithEvents txtAdminUN As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtLineKey As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents txtProductKey As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents btnBrowse As System.Windows.Forms.Button
    Friend WithEvents pbFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents txtProductName As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtHash As System.Windows.Forms.TextBox
    Friend WithEvents btnLicx As System.Windows.Forms.Button
    Friend WithEvents txtLicx As System.Windows.Forms.TextBox
    Friend WithEvents btnEditCompanyInfo As System.Windows.Forms.Button
    Friend WithEvents txtSpeechKey As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
