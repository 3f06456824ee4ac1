Partial Public Class RecordVoice
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grp1 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer = New System.Windows.Forms.Button()
        Me.EditSaveFileName = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile = New System.Windows.Forms.Button()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.grp2 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording2 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer2 = New System.Windows.Forms.Button()
        Me.EditSaveFileName2 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile2 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.grp3 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording3 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer3 = New System.Windows.Forms.Button()
        Me.EditSaveFileName3 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile3 = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.grp4 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording4 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer4 = New System.Windows.Forms.Button()
        Me.EditSaveFileName4 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile4 = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grp5 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording5 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer5 = New System.Windows.Forms.Button()
        Me.EditSaveFileName5 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile5 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grp6 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording6 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer6 = New System.Windows.Forms.Button()
        Me.EditSaveFileName6 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile6 = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.grp7 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording7 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer7 = New System.Windows.Forms.Button()
        Me.EditSaveFileName7 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile7 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grp8 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording8 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer8 = New System.Windows.Forms.Button()
        Me.EditSaveFileName8 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile8 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.grp16 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording16 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer16 = New System.Windows.Forms.Button()
        Me.EditSaveFileName16 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile16 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.grp15 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording15 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer15 = New System.Windows.Forms.Button()
        Me.EditSaveFileName15 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile15 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.grp14 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording14 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer14 = New System.Windows.Forms.Button()
        Me.EditSaveFileName14 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile14 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.grp13 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording13 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer13 = New System.Windows.Forms.Button()
        Me.EditSaveFileName13 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile13 = New System.Windows.Forms.Button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.grp12 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording12 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer12 = New System.Windows.Forms.Button()
        Me.EditSaveFileName12 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile12 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.grp11 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording11 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer11 = New System.Windows.Forms.Button()
        Me.EditSaveFileName11 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile11 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.grp10 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording10 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer10 = New System.Windows.Forms.Button()
        Me.EditSaveFileName10 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile10 = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.grp9 = New System.Windows.Forms.GroupBox()
        Me.CheckkStartRecording9 = New System.Windows.Forms.CheckBox()
        Me.BtnResetRecordingBuffer9 = New System.Windows.Forms.Button()
        Me.EditSaveFileName9 = New System.Windows.Forms.TextBox()
        Me.BtnSaveToWaveFile9 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnHelp1 = New VoiceTalk.btnHelp()
        Me.grp1.SuspendLayout()
        Me.grp2.SuspendLayout()
        Me.grp3.SuspendLayout()
        Me.grp4.SuspendLayout()
        Me.grp5.SuspendLayout()
        Me.grp6.SuspendLayout()
        Me.grp7.SuspendLayout()
        Me.grp8.SuspendLayout()
        Me.grp16.SuspendLayout()
        Me.grp15.SuspendLayout()
        Me.grp14.SuspendLayout()
        Me.grp13.SuspendLayout()
        Me.grp12.SuspendLayout()
        Me.grp11.SuspendLayout()
        Me.grp10.SuspendLayout()
        Me.grp9.SuspendLayout()
        Me.SuspendLayout()
        Me.grp1.BackColor = System.Drawing.Color.Transparent
        Me.grp1.Controls.Add(Me.CheckkStartRecording)
        Me.grp1.Controls.Add(Me.BtnResetRecordingBuffer)
        Me.grp1.Controls.Add(Me.EditSaveFileName)
        Me.grp1.Controls.Add(Me.BtnSaveToWaveFile)
        Me.grp1.Controls.Add(Me.Label17)
        Me.grp1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp1.ForeColor = System.Drawing.Color.Black
        Me.grp1.Location = New System.Drawing.Point(12, 12)
        Me.grp1.Name = "grp1"
        Me.grp1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp1.Size = New System.Drawing.Size(136, 125)
        Me.grp1.TabIndex = 107
        Me.grp1.TabStop = False
        Me.grp1.Text = "Line 1"
        Me.CheckkStartRecording.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording.Name = "CheckkStartRecording"
        Me.CheckkStartRecording.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording.TabIndex = 38
        Me.CheckkStartRecording.Text = "Start Record"
        Me.CheckkStartRecording.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer.Name = "BtnResetRecordingBuffer"
        Me.BtnResetRecordingBuffer.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer.TabIndex = 37
        Me.BtnResetRecordingBuffer.Text = "Reset"
        Me.BtnResetRecordingBuffer.UseVisualStyleBackColor = False
        Me.EditSaveFileName.AcceptsReturn = True
        Me.EditSaveFileName.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName.MaxLength = 0
        Me.EditSaveFileName.Name = "EditSaveFileName"
        Me.EditSaveFileName.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName.TabIndex = 36
        Me.BtnSaveToWaveFile.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile.Name = "BtnSaveToWaveFile"
        Me.BtnSaveToWaveFile.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile.TabIndex = 35
        Me.BtnSaveToWaveFile.Text = "Save"
        Me.BtnSaveToWaveFile.UseVisualStyleBackColor = False
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(6, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(67, 17)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "File Name"
        Me.grp2.BackColor = System.Drawing.Color.Transparent
        Me.grp2.Controls.Add(Me.CheckkStartRecording2)
        Me.grp2.Controls.Add(Me.BtnResetRecordingBuffer2)
        Me.grp2.Controls.Add(Me.EditSaveFileName2)
        Me.grp2.Controls.Add(Me.BtnSaveToWaveFile2)
        Me.grp2.Controls.Add(Me.Label1)
        Me.grp2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp2.ForeColor = System.Drawing.Color.Black
        Me.grp2.Location = New System.Drawing.Point(154, 12)
        Me.grp2.Name = "grp2"
        Me.grp2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp2.Size = New System.Drawing.Size(136, 125)
        Me.grp2.TabIndex = 108
        Me.grp2.TabStop = False
        Me.grp2.Text = "Line 2"
        Me.CheckkStartRecording2.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording2.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording2.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording2.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording2.Name = "CheckkStartRecording2"
        Me.CheckkStartRecording2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording2.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording2.TabIndex = 38
        Me.CheckkStartRecording2.Text = "Start Record"
        Me.CheckkStartRecording2.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer2.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer2.Name = "BtnResetRecordingBuffer2"
        Me.BtnResetRecordingBuffer2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer2.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer2.TabIndex = 37
        Me.BtnResetRecordingBuffer2.Text = "Reset"
        Me.BtnResetRecordingBuffer2.UseVisualStyleBackColor = False
        Me.EditSaveFileName2.AcceptsReturn = True
        Me.EditSaveFileName2.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName2.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName2.MaxLength = 0
        Me.EditSaveFileName2.Name = "EditSaveFileName2"
        Me.EditSaveFileName2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName2.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName2.TabIndex = 36
        Me.BtnSaveToWaveFile2.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile2.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile2.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile2.Name = "BtnSaveToWaveFile2"
        Me.BtnSaveToWaveFile2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile2.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile2.TabIndex = 35
        Me.BtnSaveToWaveFile2.Text = "Save"
        Me.BtnSaveToWaveFile2.UseVisualStyleBackColor = False
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(67, 17)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "File Name"
        Me.grp3.BackColor = System.Drawing.Color.Transparent
        Me.grp3.Controls.Add(Me.CheckkStartRecording3)
        Me.grp3.Controls.Add(Me.BtnResetRecordingBuffer3)
        Me.grp3.Controls.Add(Me.EditSaveFileName3)
        Me.grp3.Controls.Add(Me.BtnSaveToWaveFile3)
        Me.grp3.Controls.Add(Me.Label2)
        Me.grp3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp3.ForeColor = System.Drawing.Color.Black
        Me.grp3.Location = New System.Drawing.Point(295, 12)
        Me.grp3.Name = "grp3"
        Me.grp3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp3.Size = New System.Drawing.Size(136, 125)
        Me.grp3.TabIndex = 109
        Me.grp3.TabStop = False
        Me.grp3.Text = "Line 3"
        Me.CheckkStartRecording3.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording3.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording3.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording3.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording3.Name = "CheckkStartRecording3"
        Me.CheckkStartRecording3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording3.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording3.TabIndex = 38
        Me.CheckkStartRecording3.Text = "Start Record"
        Me.CheckkStartRecording3.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer3.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer3.Name = "BtnResetRecordingBuffer3"
        Me.BtnResetRecordingBuffer3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer3.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer3.TabIndex = 37
        Me.BtnResetRecordingBuffer3.Text = "Reset"
        Me.BtnResetRecordingBuffer3.UseVisualStyleBackColor = False
        Me.EditSaveFileName3.AcceptsReturn = True
        Me.EditSaveFileName3.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName3.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName3.MaxLength = 0
        Me.EditSaveFileName3.Name = "EditSaveFileName3"
        Me.EditSaveFileName3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName3.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName3.TabIndex = 36
        Me.BtnSaveToWaveFile3.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile3.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile3.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile3.Name = "BtnSaveToWaveFile3"
        Me.BtnSaveToWaveFile3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile3.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile3.TabIndex = 35
        Me.BtnSaveToWaveFile3.Text = "Save"
        Me.BtnSaveToWaveFile3.UseVisualStyleBackColor = False
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(67, 17)
        Me.Label2.TabIndex = 39
        Me.Label2.Text = "File Name"
        Me.grp4.BackColor = System.Drawing.Color.Transparent
        Me.grp4.Controls.Add(Me.CheckkStartRecording4)
        Me.grp4.Controls.Add(Me.BtnResetRecordingBuffer4)
        Me.grp4.Controls.Add(Me.EditSaveFileName4)
        Me.grp4.Controls.Add(Me.BtnSaveToWaveFile4)
        Me.grp4.Controls.Add(Me.Label3)
        Me.grp4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp4.ForeColor = System.Drawing.Color.Black
        Me.grp4.Location = New System.Drawing.Point(435, 12)
        Me.grp4.Name = "grp4"
        Me.grp4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp4.Size = New System.Drawing.Size(136, 125)
        Me.grp4.TabIndex = 110
        Me.grp4.TabStop = False
        Me.grp4.Text = "Line 4"
        Me.CheckkStartRecording4.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording4.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording4.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording4.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording4.Name = "CheckkStartRecording4"
        Me.CheckkStartRecording4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording4.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording4.TabIndex = 38
        Me.CheckkStartRecording4.Text = "Start Record"
        Me.CheckkStartRecording4.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer4.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer4.Name = "BtnResetRecordingBuffer4"
        Me.BtnResetRecordingBuffer4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer4.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer4.TabIndex = 37
        Me.BtnResetRecordingBuffer4.Text = "Reset"
        Me.BtnResetRecordingBuffer4.UseVisualStyleBackColor = False
        Me.EditSaveFileName4.AcceptsReturn = True
        Me.EditSaveFileName4.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName4.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName4.MaxLength = 0
        Me.EditSaveFileName4.Name = "EditSaveFileName4"
        Me.EditSaveFileName4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName4.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName4.TabIndex = 36
        Me.BtnSaveToWaveFile4.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile4.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile4.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile4.Name = "BtnSaveToWaveFile4"
        Me.BtnSaveToWaveFile4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile4.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile4.TabIndex = 35
        Me.BtnSaveToWaveFile4.Text = "Save"
        Me.BtnSaveToWaveFile4.UseVisualStyleBackColor = False
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(67, 17)
        Me.Label3.TabIndex = 39
        Me.Label3.Text = "File Name"
        Me.grp5.BackColor = System.Drawing.Color.Transparent
        Me.grp5.Controls.Add(Me.CheckkStartRecording5)
        Me.grp5.Controls.Add(Me.BtnResetRecordingBuffer5)
        Me.grp5.Controls.Add(Me.EditSaveFileName5)
        Me.grp5.Controls.Add(Me.BtnSaveToWaveFile5)
        Me.grp5.Controls.Add(Me.Label4)
        Me.grp5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp5.ForeColor = System.Drawing.Color.Black
        Me.grp5.Location = New System.Drawing.Point(12, 143)
        Me.grp5.Name = "grp5"
        Me.grp5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp5.Size = New System.Drawing.Size(136, 125)
        Me.grp5.TabIndex = 111
        Me.grp5.TabStop = False
        Me.grp5.Text = "Line 5"
        Me.CheckkStartRecording5.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording5.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording5.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording5.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording5.Name = "CheckkStartRecording5"
        Me.CheckkStartRecording5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording5.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording5.TabIndex = 38
        Me.CheckkStartRecording5.Text = "Start Record"
        Me.CheckkStartRecording5.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer5.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer5.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer5.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer5.Name = "BtnResetRecordingBuffer5"
        Me.BtnResetRecordingBuffer5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer5.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer5.TabIndex = 37
        Me.BtnResetRecordingBuffer5.Text = "Reset"
        Me.BtnResetRecordingBuffer5.UseVisualStyleBackColor = False
        Me.EditSaveFileName5.AcceptsReturn = True
        Me.EditSaveFileName5.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName5.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName5.MaxLength = 0
        Me.EditSaveFileName5.Name = "EditSaveFileName5"
        Me.EditSaveFileName5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName5.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName5.TabIndex = 36
        Me.BtnSaveToWaveFile5.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile5.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile5.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile5.Name = "BtnSaveToWaveFile5"
        Me.BtnSaveToWaveFile5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile5.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile5.TabIndex = 35
        Me.BtnSaveToWaveFile5.Text = "Save"
        Me.BtnSaveToWaveFile5.UseVisualStyleBackColor = False
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(6, 49)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(67, 17)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "File Name"
        Me.grp6.BackColor = System.Drawing.Color.Transparent
        Me.grp6.Controls.Add(Me.CheckkStartRecording6)
        Me.grp6.Controls.Add(Me.BtnResetRecordingBuffer6)
        Me.grp6.Controls.Add(Me.EditSaveFileName6)
        Me.grp6.Controls.Add(Me.BtnSaveToWaveFile6)
        Me.grp6.Controls.Add(Me.Label5)
        Me.grp6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp6.ForeColor = System.Drawing.Color.Black
        Me.grp6.Location = New System.Drawing.Point(154, 143)
        Me.grp6.Name = "grp6"
        Me.grp6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp6.Size = New System.Drawing.Size(136, 125)
        Me.grp6.TabIndex = 112
        Me.grp6.TabStop = False
        Me.grp6.Text = "Line 6"
        Me.CheckkStartRecording6.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording6.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording6.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording6.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording6.Name = "CheckkStartRecording6"
        Me.CheckkStartRecording6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording6.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording6.TabIndex = 38
        Me.CheckkStartRecording6.Text = "Start Record"
        Me.CheckkStartRecording6.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer6.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer6.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer6.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer6.Name = "BtnResetRecordingBuffer6"
        Me.BtnResetRecordingBuffer6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer6.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer6.TabIndex = 37
        Me.BtnResetRecordingBuffer6.Text = "Reset"
        Me.BtnResetRecordingBuffer6.UseVisualStyleBackColor = False
        Me.EditSaveFileName6.AcceptsReturn = True
        Me.EditSaveFileName6.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName6.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName6.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName6.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName6.MaxLength = 0
        Me.EditSaveFileName6.Name = "EditSaveFileName6"
        Me.EditSaveFileName6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName6.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName6.TabIndex = 36
        Me.BtnSaveToWaveFile6.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile6.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile6.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile6.Name = "BtnSaveToWaveFile6"
        Me.BtnSaveToWaveFile6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile6.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile6.TabIndex = 35
        Me.BtnSaveToWaveFile6.Text = "Save"
        Me.BtnSaveToWaveFile6.UseVisualStyleBackColor = False
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(6, 49)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(67, 17)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "File Name"
        Me.grp7.BackColor = System.Drawing.Color.Transparent
        Me.grp7.Controls.Add(Me.CheckkStartRecording7)
        Me.grp7.Controls.Add(Me.BtnResetRecordingBuffer7)
        Me.grp7.Controls.Add(Me.EditSaveFileName7)
        Me.grp7.Controls.Add(Me.BtnSaveToWaveFile7)
        Me.grp7.Controls.Add(Me.Label6)
        Me.grp7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp7.ForeColor = System.Drawing.Color.Black
        Me.grp7.Location = New System.Drawing.Point(295, 143)
        Me.grp7.Name = "grp7"
        Me.grp7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp7.Size = New System.Drawing.Size(136, 125)
        Me.grp7.TabIndex = 113
        Me.grp7.TabStop = False
        Me.grp7.Text = "Line 7"
        Me.CheckkStartRecording7.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording7.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording7.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording7.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording7.Name = "CheckkStartRecording7"
        Me.CheckkStartRecording7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording7.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording7.TabIndex = 38
        Me.CheckkStartRecording7.Text = "Start Record"
        Me.CheckkStartRecording7.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer7.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer7.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer7.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer7.Name = "BtnResetRecordingBuffer7"
        Me.BtnResetRecordingBuffer7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer7.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer7.TabIndex = 37
        Me.BtnResetRecordingBuffer7.Text = "Reset"
        Me.BtnResetRecordingBuffer7.UseVisualStyleBackColor = False
        Me.EditSaveFileName7.AcceptsReturn = True
        Me.EditSaveFileName7.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName7.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName7.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName7.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName7.MaxLength = 0
        Me.EditSaveFileName7.Name = "EditSaveFileName7"
        Me.EditSaveFileName7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName7.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName7.TabIndex = 36
        Me.BtnSaveToWaveFile7.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile7.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile7.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile7.Name = "BtnSaveToWaveFile7"
        Me.BtnSaveToWaveFile7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile7.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile7.TabIndex = 35
        Me.BtnSaveToWaveFile7.Text = "Save"
        Me.BtnSaveToWaveFile7.UseVisualStyleBackColor = False
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(6, 49)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(67, 17)
        Me.Label6.TabIndex = 39
        Me.Label6.Text = "File Name"
        Me.grp8.BackColor = System.Drawing.Color.Transparent
        Me.grp8.Controls.Add(Me.CheckkStartRecording8)
        Me.grp8.Controls.Add(Me.BtnResetRecordingBuffer8)
        Me.grp8.Controls.Add(Me.EditSaveFileName8)
        Me.grp8.Controls.Add(Me.BtnSaveToWaveFile8)
        Me.grp8.Controls.Add(Me.Label7)
        Me.grp8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp8.ForeColor = System.Drawing.Color.Black
        Me.grp8.Location = New System.Drawing.Point(437, 143)
        Me.grp8.Name = "grp8"
        Me.grp8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp8.Size = New System.Drawing.Size(136, 125)
        Me.grp8.TabIndex = 114
        Me.grp8.TabStop = False
        Me.grp8.Text = "Line 8"
        Me.CheckkStartRecording8.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording8.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording8.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording8.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording8.Name = "CheckkStartRecording8"
        Me.CheckkStartRecording8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording8.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording8.TabIndex = 38
        Me.CheckkStartRecording8.Text = "Start Record"
        Me.CheckkStartRecording8.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer8.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer8.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer8.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer8.Name = "BtnResetRecordingBuffer8"
        Me.BtnResetRecordingBuffer8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer8.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer8.TabIndex = 37
        Me.BtnResetRecordingBuffer8.Text = "Reset"
        Me.BtnResetRecordingBuffer8.UseVisualStyleBackColor = False
        Me.EditSaveFileName8.AcceptsReturn = True
        Me.EditSaveFileName8.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName8.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName8.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName8.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName8.MaxLength = 0
        Me.EditSaveFileName8.Name = "EditSaveFileName8"
        Me.EditSaveFileName8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName8.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName8.TabIndex = 36
        Me.BtnSaveToWaveFile8.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile8.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile8.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile8.Name = "BtnSaveToWaveFile8"
        Me.BtnSaveToWaveFile8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile8.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile8.TabIndex = 35
        Me.BtnSaveToWaveFile8.Text = "Save"
        Me.BtnSaveToWaveFile8.UseVisualStyleBackColor = False
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(6, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(67, 17)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "File Name"
        Me.grp16.BackColor = System.Drawing.Color.Transparent
        Me.grp16.Controls.Add(Me.CheckkStartRecording16)
        Me.grp16.Controls.Add(Me.BtnResetRecordingBuffer16)
        Me.grp16.Controls.Add(Me.EditSaveFileName16)
        Me.grp16.Controls.Add(Me.BtnSaveToWaveFile16)
        Me.grp16.Controls.Add(Me.Label8)
        Me.grp16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp16.ForeColor = System.Drawing.Color.Black
        Me.grp16.Location = New System.Drawing.Point(437, 405)
        Me.grp16.Name = "grp16"
        Me.grp16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp16.Size = New System.Drawing.Size(134, 125)
        Me.grp16.TabIndex = 122
        Me.grp16.TabStop = False
        Me.grp16.Text = "Line 16"
        Me.CheckkStartRecording16.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording16.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording16.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording16.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording16.Name = "CheckkStartRecording16"
        Me.CheckkStartRecording16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording16.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording16.TabIndex = 38
        Me.CheckkStartRecording16.Text = "Start Record"
        Me.CheckkStartRecording16.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer16.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer16.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer16.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer16.Name = "BtnResetRecordingBuffer16"
        Me.BtnResetRecordingBuffer16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer16.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer16.TabIndex = 37
        Me.BtnResetRecordingBuffer16.Text = "Reset"
        Me.BtnResetRecordingBuffer16.UseVisualStyleBackColor = False
        Me.EditSaveFileName16.AcceptsReturn = True
        Me.EditSaveFileName16.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName16.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName16.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName16.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName16.MaxLength = 0
        Me.EditSaveFileName16.Name = "EditSaveFileName16"
        Me.EditSaveFileName16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName16.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName16.TabIndex = 36
        Me.BtnSaveToWaveFile16.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile16.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile16.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile16.Name = "BtnSaveToWaveFile16"
        Me.BtnSaveToWaveFile16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile16.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile16.TabIndex = 35
        Me.BtnSaveToWaveFile16.Text = "Save"
        Me.BtnSaveToWaveFile16.UseVisualStyleBackColor = False
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(6, 49)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(67, 17)
        Me.Label8.TabIndex = 39
        Me.Label8.Text = "File Name"
        Me.grp15.BackColor = System.Drawing.Color.Transparent
        Me.grp15.Controls.Add(Me.CheckkStartRecording15)
        Me.grp15.Controls.Add(Me.BtnResetRecordingBuffer15)
        Me.grp15.Controls.Add(Me.EditSaveFileName15)
        Me.grp15.Controls.Add(Me.BtnSaveToWaveFile15)
        Me.grp15.Controls.Add(Me.Label9)
        Me.grp15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp15.ForeColor = System.Drawing.Color.Black
        Me.grp15.Location = New System.Drawing.Point(297, 405)
        Me.grp15.Name = "grp15"
        Me.grp15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp15.Size = New System.Drawing.Size(134, 125)
        Me.grp15.TabIndex = 121
        Me.grp15.TabStop = False
        Me.grp15.Text = "Line 15"
        Me.CheckkStartRecording15.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording15.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording15.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording15.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording15.Name = "CheckkStartRecording15"
        Me.CheckkStartRecording15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording15.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording15.TabIndex = 38
        Me.CheckkStartRecording15.Text = "Start Record"
        Me.CheckkStartRecording15.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer15.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer15.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer15.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer15.Name = "BtnResetRecordingBuffer15"
        Me.BtnResetRecordingBuffer15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer15.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer15.TabIndex = 37
        Me.BtnResetRecordingBuffer15.Text = "Reset"
        Me.BtnResetRecordingBuffer15.UseVisualStyleBackColor = False
        Me.EditSaveFileName15.AcceptsReturn = True
        Me.EditSaveFileName15.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName15.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName15.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName15.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName15.MaxLength = 0
        Me.EditSaveFileName15.Name = "EditSaveFileName15"
        Me.EditSaveFileName15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName15.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName15.TabIndex = 36
        Me.BtnSaveToWaveFile15.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile15.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile15.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile15.Name = "BtnSaveToWaveFile15"
        Me.BtnSaveToWaveFile15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile15.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile15.TabIndex = 35
        Me.BtnSaveToWaveFile15.Text = "Save"
        Me.BtnSaveToWaveFile15.UseVisualStyleBackColor = False
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(6, 49)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(67, 17)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "File Name"
        Me.grp14.BackColor = System.Drawing.Color.Transparent
        Me.grp14.Controls.Add(Me.CheckkStartRecording14)
        Me.grp14.Controls.Add(Me.BtnResetRecordingBuffer14)
        Me.grp14.Controls.Add(Me.EditSaveFileName14)
        Me.grp14.Controls.Add(Me.BtnSaveToWaveFile14)
        Me.grp14.Controls.Add(Me.Label10)
        Me.grp14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp14.ForeColor = System.Drawing.Color.Black
        Me.grp14.Location = New System.Drawing.Point(152, 405)
        Me.grp14.Name = "grp14"
        Me.grp14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp14.Size = New System.Drawing.Size(139, 125)
        Me.grp14.TabIndex = 120
        Me.grp14.TabStop = False
        Me.grp14.Text = "Line 14"
        Me.CheckkStartRecording14.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording14.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording14.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording14.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording14.Name = "CheckkStartRecording14"
        Me.CheckkStartRecording14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording14.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording14.TabIndex = 38
        Me.CheckkStartRecording14.Text = "Start Record"
        Me.CheckkStartRecording14.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer14.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer14.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer14.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer14.Name = "BtnResetRecordingBuffer14"
        Me.BtnResetRecordingBuffer14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer14.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer14.TabIndex = 37
        Me.BtnResetRecordingBuffer14.Text = "Reset"
        Me.BtnResetRecordingBuffer14.UseVisualStyleBackColor = False
        Me.EditSaveFileName14.AcceptsReturn = True
        Me.EditSaveFileName14.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName14.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName14.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName14.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName14.MaxLength = 0
        Me.EditSaveFileName14.Name = "EditSaveFileName14"
        Me.EditSaveFileName14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName14.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName14.TabIndex = 36
        Me.BtnSaveToWaveFile14.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile14.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile14.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile14.Name = "BtnSaveToWaveFile14"
        Me.BtnSaveToWaveFile14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile14.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile14.TabIndex = 35
        Me.BtnSaveToWaveFile14.Text = "Save"
        Me.BtnSaveToWaveFile14.UseVisualStyleBackColor = False
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(6, 49)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(67, 17)
        Me.Label10.TabIndex = 39
        Me.Label10.Text = "File Name"
        Me.grp13.BackColor = System.Drawing.Color.Transparent
        Me.grp13.Controls.Add(Me.CheckkStartRecording13)
        Me.grp13.Controls.Add(Me.BtnResetRecordingBuffer13)
        Me.grp13.Controls.Add(Me.EditSaveFileName13)
        Me.grp13.Controls.Add(Me.BtnSaveToWaveFile13)
        Me.grp13.Controls.Add(Me.Label11)
        Me.grp13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp13.ForeColor = System.Drawing.Color.Black
        Me.grp13.Location = New System.Drawing.Point(12, 405)
        Me.grp13.Name = "grp13"
        Me.grp13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp13.Size = New System.Drawing.Size(134, 125)
        Me.grp13.TabIndex = 119
        Me.grp13.TabStop = False
        Me.grp13.Text = "Line 13"
        Me.CheckkStartRecording13.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording13.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording13.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording13.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording13.Name = "CheckkStartRecording13"
        Me.CheckkStartRecording13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording13.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording13.TabIndex = 38
        Me.CheckkStartRecording13.Text = "Start Record"
        Me.CheckkStartRecording13.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer13.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer13.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer13.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer13.Name = "BtnResetRecordingBuffer13"
        Me.BtnResetRecordingBuffer13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer13.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer13.TabIndex = 37
        Me.BtnResetRecordingBuffer13.Text = "Reset"
        Me.BtnResetRecordingBuffer13.UseVisualStyleBackColor = False
        Me.EditSaveFileName13.AcceptsReturn = True
        Me.EditSaveFileName13.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName13.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName13.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName13.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName13.MaxLength = 0
        Me.EditSaveFileName13.Name = "EditSaveFileName13"
        Me.EditSaveFileName13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName13.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName13.TabIndex = 36
        Me.BtnSaveToWaveFile13.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile13.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile13.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile13.Name = "BtnSaveToWaveFile13"
        Me.BtnSaveToWaveFile13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile13.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile13.TabIndex = 35
        Me.BtnSaveToWaveFile13.Text = "Save"
        Me.BtnSaveToWaveFile13.UseVisualStyleBackColor = False
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.Black
        Me.Label11.Location = New System.Drawing.Point(6, 49)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(67, 17)
        Me.Label11.TabIndex = 39
        Me.Label11.Text = "File Name"
        Me.grp12.BackColor = System.Drawing.Color.Transparent
        Me.grp12.Controls.Add(Me.CheckkStartRecording12)
        Me.grp12.Controls.Add(Me.BtnResetRecordingBuffer12)
        Me.grp12.Controls.Add(Me.EditSaveFileName12)
        Me.grp12.Controls.Add(Me.BtnSaveToWaveFile12)
        Me.grp12.Controls.Add(Me.Label12)
        Me.grp12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp12.ForeColor = System.Drawing.Color.Black
        Me.grp12.Location = New System.Drawing.Point(435, 274)
        Me.grp12.Name = "grp12"
        Me.grp12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp12.Size = New System.Drawing.Size(135, 125)
        Me.grp12.TabIndex = 118
        Me.grp12.TabStop = False
        Me.grp12.Text = "Line 12"
        Me.CheckkStartRecording12.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording12.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording12.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording12.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording12.Name = "CheckkStartRecording12"
        Me.CheckkStartRecording12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording12.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording12.TabIndex = 38
        Me.CheckkStartRecording12.Text = "Start Record"
        Me.CheckkStartRecording12.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer12.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer12.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer12.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer12.Name = "BtnResetRecordingBuffer12"
        Me.BtnResetRecordingBuffer12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer12.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer12.TabIndex = 37
        Me.BtnResetRecordingBuffer12.Text = "Reset"
        Me.BtnResetRecordingBuffer12.UseVisualStyleBackColor = False
        Me.EditSaveFileName12.AcceptsReturn = True
        Me.EditSaveFileName12.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName12.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName12.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName12.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName12.MaxLength = 0
        Me.EditSaveFileName12.Name = "EditSaveFileName12"
        Me.EditSaveFileName12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName12.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName12.TabIndex = 36
        Me.BtnSaveToWaveFile12.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile12.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile12.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile12.Name = "BtnSaveToWaveFile12"
        Me.BtnSaveToWaveFile12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile12.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile12.TabIndex = 35
        Me.BtnSaveToWaveFile12.Text = "Save"
        Me.BtnSaveToWaveFile12.UseVisualStyleBackColor = False
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(6, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(67, 17)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "File Name"
        Me.grp11.BackColor = System.Drawing.Color.Transparent
        Me.grp11.Controls.Add(Me.CheckkStartRecording11)
        Me.grp11.Controls.Add(Me.BtnResetRecordingBuffer11)
        Me.grp11.Controls.Add(Me.EditSaveFileName11)
        Me.grp11.Controls.Add(Me.BtnSaveToWaveFile11)
        Me.grp11.Controls.Add(Me.Label13)
        Me.grp11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp11.ForeColor = System.Drawing.Color.Black
        Me.grp11.Location = New System.Drawing.Point(296, 274)
        Me.grp11.Name = "grp11"
        Me.grp11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp11.Size = New System.Drawing.Size(135, 125)
        Me.grp11.TabIndex = 117
        Me.grp11.TabStop = False
        Me.grp11.Text = "Line 11"
        Me.CheckkStartRecording11.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording11.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording11.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording11.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording11.Name = "CheckkStartRecording11"
        Me.CheckkStartRecording11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording11.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording11.TabIndex = 38
        Me.CheckkStartRecording11.Text = "Start Record"
        Me.CheckkStartRecording11.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer11.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer11.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer11.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer11.Name = "BtnResetRecordingBuffer11"
        Me.BtnResetRecordingBuffer11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer11.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer11.TabIndex = 37
        Me.BtnResetRecordingBuffer11.Text = "Reset"
        Me.BtnResetRecordingBuffer11.UseVisualStyleBackColor = False
        Me.EditSaveFileName11.AcceptsReturn = True
        Me.EditSaveFileName11.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName11.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName11.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName11.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName11.MaxLength = 0
        Me.EditSaveFileName11.Name = "EditSaveFileName11"
        Me.EditSaveFileName11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName11.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName11.TabIndex = 36
        Me.BtnSaveToWaveFile11.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile11.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile11.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile11.Name = "BtnSaveToWaveFile11"
        Me.BtnSaveToWaveFile11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile11.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile11.TabIndex = 35
        Me.BtnSaveToWaveFile11.Text = "Save"
        Me.BtnSaveToWaveFile11.UseVisualStyleBackColor = False
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(6, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(67, 17)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "File Name"
        Me.grp10.BackColor = System.Drawing.Color.Transparent
        Me.grp10.Controls.Add(Me.CheckkStartRecording10)
        Me.grp10.Controls.Add(Me.BtnResetRecordingBuffer10)
        Me.grp10.Controls.Add(Me.EditSaveFileName10)
        Me.grp10.Controls.Add(Me.BtnSaveToWaveFile10)
        Me.grp10.Controls.Add(Me.Label14)
        Me.grp10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp10.ForeColor = System.Drawing.Color.Black
        Me.grp10.Location = New System.Drawing.Point(154, 274)
        Me.grp10.Name = "grp10"
        Me.grp10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp10.Size = New System.Drawing.Size(135, 125)
        Me.grp10.TabIndex = 116
        Me.grp10.TabStop = False
        Me.grp10.Text = "Line 10"
        Me.CheckkStartRecording10.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording10.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording10.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording10.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording10.Name = "CheckkStartRecording10"
        Me.CheckkStartRecording10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording10.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording10.TabIndex = 38
        Me.CheckkStartRecording10.Text = "Start Record"
        Me.CheckkStartRecording10.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer10.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer10.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer10.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer10.Name = "BtnResetRecordingBuffer10"
        Me.BtnResetRecordingBuffer10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer10.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer10.TabIndex = 37
        Me.BtnResetRecordingBuffer10.Text = "Reset"
        Me.BtnResetRecordingBuffer10.UseVisualStyleBackColor = False
        Me.EditSaveFileName10.AcceptsReturn = True
        Me.EditSaveFileName10.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName10.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName10.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName10.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName10.MaxLength = 0
        Me.EditSaveFileName10.Name = "EditSaveFileName10"
        Me.EditSaveFileName10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName10.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName10.TabIndex = 36
        Me.BtnSaveToWaveFile10.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile10.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile10.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile10.Name = "BtnSaveToWaveFile10"
        Me.BtnSaveToWaveFile10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile10.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile10.TabIndex = 35
        Me.BtnSaveToWaveFile10.Text = "Save"
        Me.BtnSaveToWaveFile10.UseVisualStyleBackColor = False
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(6, 49)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(67, 17)
        Me.Label14.TabIndex = 39
        Me.Label14.Text = "File Name"
        Me.grp9.BackColor = System.Drawing.Color.Transparent
        Me.grp9.Controls.Add(Me.CheckkStartRecording9)
        Me.grp9.Controls.Add(Me.BtnResetRecordingBuffer9)
        Me.grp9.Controls.Add(Me.EditSaveFileName9)
        Me.grp9.Controls.Add(Me.BtnSaveToWaveFile9)
        Me.grp9.Controls.Add(Me.Label15)
        Me.grp9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grp9.ForeColor = System.Drawing.Color.Black
        Me.grp9.Location = New System.Drawing.Point(12, 274)
        Me.grp9.Name = "grp9"
        Me.grp9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.grp9.Size = New System.Drawing.Size(135, 125)
        Me.grp9.TabIndex = 115
        Me.grp9.TabStop = False
        Me.grp9.Text = "Line 9"
        Me.CheckkStartRecording9.BackColor = System.Drawing.Color.Transparent
        Me.CheckkStartRecording9.Cursor = System.Windows.Forms.Cursors.Default
        Me.CheckkStartRecording9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckkStartRecording9.ForeColor = System.Drawing.Color.Black
        Me.CheckkStartRecording9.Location = New System.Drawing.Point(6, 20)
        Me.CheckkStartRecording9.Name = "CheckkStartRecording9"
        Me.CheckkStartRecording9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CheckkStartRecording9.Size = New System.Drawing.Size(98, 17)
        Me.CheckkStartRecording9.TabIndex = 38
        Me.CheckkStartRecording9.Text = "Start Record"
        Me.CheckkStartRecording9.UseVisualStyleBackColor = False
        Me.BtnResetRecordingBuffer9.BackColor = System.Drawing.SystemColors.Control
        Me.BtnResetRecordingBuffer9.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnResetRecordingBuffer9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnResetRecordingBuffer9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnResetRecordingBuffer9.Location = New System.Drawing.Point(67, 92)
        Me.BtnResetRecordingBuffer9.Name = "BtnResetRecordingBuffer9"
        Me.BtnResetRecordingBuffer9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnResetRecordingBuffer9.Size = New System.Drawing.Size(55, 25)
        Me.BtnResetRecordingBuffer9.TabIndex = 37
        Me.BtnResetRecordingBuffer9.Text = "Reset"
        Me.BtnResetRecordingBuffer9.UseVisualStyleBackColor = False
        Me.EditSaveFileName9.AcceptsReturn = True
        Me.EditSaveFileName9.BackColor = System.Drawing.SystemColors.Window
        Me.EditSaveFileName9.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.EditSaveFileName9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditSaveFileName9.ForeColor = System.Drawing.SystemColors.WindowText
        Me.EditSaveFileName9.Location = New System.Drawing.Point(6, 65)
        Me.EditSaveFileName9.MaxLength = 0
        Me.EditSaveFileName9.Name = "EditSaveFileName9"
        Me.EditSaveFileName9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.EditSaveFileName9.Size = New System.Drawing.Size(116, 21)
        Me.EditSaveFileName9.TabIndex = 36
        Me.BtnSaveToWaveFile9.BackColor = System.Drawing.SystemColors.Control
        Me.BtnSaveToWaveFile9.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnSaveToWaveFile9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSaveToWaveFile9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnSaveToWaveFile9.Location = New System.Drawing.Point(4, 92)
        Me.BtnSaveToWaveFile9.Name = "BtnSaveToWaveFile9"
        Me.BtnSaveToWaveFile9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BtnSaveToWaveFile9.Size = New System.Drawing.Size(57, 25)
        Me.BtnSaveToWaveFile9.TabIndex = 35
        Me.BtnSaveToWaveFile9.Text = "Save"
        Me.BtnSaveToWaveFile9.UseVisualStyleBackColor = False
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(6, 49)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(67, 17)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "File Name"
        Me.BtnHelp1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnHelp1.BackColor = System.Drawing.Color.Transparent
        Me.BtnHelp1.Location = New System.Drawing.Point(551, 5)
        Me.BtnHelp1.Name = "BtnHelp1"
        Me.BtnHelp1.Size = New System.Drawing.Size(22, 21)
        Me.BtnHelp1.TabIndex = 123
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(582, 541)
        Me.Controls.Add(Me.BtnHelp1)
        Me.Controls.Add(Me.grp16)
        Me.Controls.Add(Me.grp15)
        Me.Controls.Add(Me.grp14)
        Me.Controls.Add(Me.grp13)
        Me.Controls.Add(Me.grp12)
        Me.Controls.Add(Me.grp11)
        Me.Controls.Add(Me.grp10)
        Me.Controls.Add(Me.grp9)
        Me.Controls.Add(Me.grp8)
        Me.Controls.Add(Me.grp7)
        Me.Controls.Add(Me.grp6)
        Me.Controls.Add(Me.grp5)
        Me.Controls.Add(Me.grp4)
        Me.Controls.Add(Me.grp3)
        Me.Controls.Add(Me.grp2)
        Me.Controls.Add(Me.grp1)
        Me.Name = "RecordVoice"
        Me.Text = "Conversation Recording"
        Me.grp1.ResumeLayout(False)
        Me.grp1.PerformLayout()
        Me.grp2.ResumeLayout(False)
        Me.grp2.PerformLayout()
        Me.grp3.ResumeLayout(False)
        Me.grp3.PerformLayout()
        Me.grp4.ResumeLayout(False)
        Me.grp4.PerformLayout()
        Me.grp5.ResumeLayout(False)
        Me.grp5.PerformLayout()
        Me.grp6.ResumeLayout(False)
        Me.grp6.PerformLayout()
        Me.grp7.ResumeLayout(False)
        Me.grp7.PerformLayout()
        Me.grp8.ResumeLayout(False)
        Me.grp8.PerformLayout()
        Me.grp16.ResumeLayout(False)
        Me.grp16.PerformLayout()
        Me.grp15.ResumeLayout(False)
        Me.grp15.PerformLayout()
        Me.grp14.ResumeLayout(False)
        Me.grp14.PerformLayout()
        Me.grp13.ResumeLayout(False)
        Me.grp13.PerformLayout()
        Me.grp12.ResumeLayout(False)
        Me.grp12.PerformLayout()
        Me.grp11.ResumeLayout(False)
        Me.grp11.PerformLayout()
        Me.grp10.ResumeLayout(False)
        Me.grp10.PerformLayout()
        Me.grp9.ResumeLayout(False)
        Me.grp9.PerformLayout()
        Me.ResumeLayout(False)
    End Sub
End Class
