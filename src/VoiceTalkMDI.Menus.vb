Partial Public Class VoiceTalkMDI
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The start: settings from admin.ini, then the licence checks. A missing admin.ini, a frozen
    ''' window (breach of contract, or the PIK entry left) or a product key that CheckLicx refuses
    ''' ends the program here.
    ''' </summary>
    Private Sub VoiceTalkMDI_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' admin.ini is looked for in the program's own folder, not in the session folder built
        ' next.
        iniFilePath = Application.StartupPath
        ' The default session folder uses ProjectName as it stands before LoadIniParams runs.
        ' CreateDirectory creates any missing parent folders and does nothing when the folder
        ' already exists.
        ProjectFolder = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\" & ProjectName
        IO.Directory.CreateDirectory(ProjectFolder)
        ' The window closes once its Load has ended: a form cannot be closed while it is being shown.
        If Not IO.File.Exists(iniFilePath & "\admin.ini") Then
            ' LoadIniParams still runs when admin.ini is missing, and the window then closes
            ' without any message shown here.
            LoadIniParams()
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If
        LoadIniParams()
        ' freezeMDI is tested only after both LoadIniParams and isNewInstall have run, so it
        ' reflects whatever they left in it; keep this order.
        isNewInstall()
        If freezeMDI Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If
        ' The product key is checked only for a window that is not frozen; a frozen window closes
        ' without this message.
        If CheckLicx() = False Then
            MsgBox("The product key is not valid. The application will now close.", MsgBoxStyle.Critical, Common.productName)
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
            Exit Sub
        End If
        ' Everything below runs only when every check passed, so an early close never enables
        ' these menus or starts the timer.
        Me.Text = Common.productName & " - " & Common.companyName
        ShowSessionInfo()
        EditMenu.Enabled = True
        WindowsMenu.Enabled = True
        PrintPreviewMenum.Enabled = True
        HelpToolStripButton.Enabled = True
        ' Started last, so level polling and feeding of the speech analyser never happen in a
        ' window that is about to close.
        ProgressTimer.Start()
    End Sub

    Private Sub ShowSessionInfo()
        SessionName.Text = "Session: " & ProjectName
        statProjectFolder.Text = ProjectFolder
        ' Called after each change this class makes to ProjectName, ProjectFolder, User or
        ' LoggedOn, so the status strip stays current.
        LoggedInInfo.Text = If(LoggedOn, "Logged in: " & User, "Not logged in")
    End Sub

#Region "Session, view, window, edit and help items"

    Private Sub ExitMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitMenu.Click
        ' Closing this MDI parent also closes its child windows, each of which gets its own
        ' closing events first.
        Me.Close()
    End Sub

    Private Sub AboutMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AboutMenu.Click
        MsgBox(Common.productName & vbCrLf & Common.companyName & vbCrLf & vbCrLf & companyDetails, MsgBoxStyle.Information, "About " & Common.productName)
    End Sub

    Private Sub ToolBarMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ToolBarMenu.Click
        ToolStrip.Visible = ToolBarMenu.Checked
    End Sub

    Private Sub StatusbarMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StatusbarMenu.Click
        StatusStrip.Visible = StatusbarMenu.Checked
    End Sub

    Private Sub SidePanelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SidePanelToolStripMenuItem.Click
        pnlToolBox.Visible = SidePanelToolStripMenuItem.Checked
    End Sub

    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.Cascade)
    End Sub

    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileHorizontal)
    End Sub

    Private Sub TileVerticalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.TileVertical)
    End Sub

    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ArrangeIconsToolStripMenuItem.Click
        Me.LayoutMdi(MdiLayout.ArrangeIcons)
    End Sub

    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CloseAllToolStripMenuItem.Click
        ' MdiChildren returns an array copy, so children closing during the loop do not disturb
        ' it.
        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub

    ''' <summary>
    ''' Cut, copy and paste act on the text box that has the focus in the active child window.
    ''' </summary>
    Private Function ActiveTextBox() As TextBoxBase
        ' With no active child, or no text box focused, Nothing comes back and cut, copy and paste
        ' do nothing.
        If Me.ActiveMdiChild Is Nothing Then Return Nothing
        Dim Active As Control = Me.ActiveMdiChild.ActiveControl
        ' Descends through nested containers. If the child's ActiveControl is a user control whose
        ' own ActiveControl is a TextBox, the loop stops at that TextBox; a focused button gives
        ' Nothing instead.
        While TypeOf Active Is ContainerControl AndAlso CType(Active, ContainerControl).ActiveControl IsNot Nothing
            Active = CType(Active, ContainerControl).ActiveControl
        End While
        Return TryCast(Active, TextBoxBase)
    End Function

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CutToolStripMenuItem.Click
        If ActiveTextBox() IsNot Nothing Then ActiveTextBox().Cut()
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopyToolStripMenuItem.Click
        If ActiveTextBox() IsNot Nothing Then ActiveTextBox().Copy()
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PasteToolStripMenuItem.Click
        If ActiveTextBox() IsNot Nothing Then ActiveTextBox().Paste()
    End Sub

    ''' <summary>
    ''' Previews the active child window as it looks on screen, printed on one page.
    ''' </summary>
    Private Sub PrintPreviewMenum_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PrintPreviewMenum.Click
        If Me.ActiveMdiChild Is Nothing Then Exit Sub
        Dim Child As Form = Me.ActiveMdiChild
        ' The bitmap takes the child's outer size, borders and title bar included, because
        ' DrawToBitmap paints the whole window.
        Dim Image As New Bitmap(Child.Width, Child.Height)
        Child.DrawToBitmap(Image, New Rectangle(0, 0, Child.Width, Child.Height))
        Dim Document As New Printing.PrintDocument()
        Document.DocumentName = Child.Text
        ' The picture is drawn unscaled at the top-left corner of the margins, and HasMorePages is
        ' never set, so whatever does not fit on the page is not shown.
        AddHandler Document.PrintPage, Sub(s As Object, pe As Printing.PrintPageEventArgs) pe.Graphics.DrawImage(Image, pe.MarginBounds.Location)
        Using Preview As New PrintPreviewDialog()
            Preview.Document = Document
            Preview.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' The toolbar button and Index menu pass the same form Name and Text, so both open the same
    ''' help pane.
    ''' </summary>
    Private Sub HelpToolStripButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripButton.Click, HelpMenu.Click
        ' Me.Name and Me.Text are those of the main window, not of the active child.
        Common.LaunchHelp(New helpPane(Me.Name, Me.Text), Me, False)
    End Sub

    Private Sub IndexToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IndexToolStripMenuItem.Click
        Common.LaunchHelp(New helpPane(Me.Name, Me.Text), Me, False)
    End Sub

#End Region

#Region "Sign-in and session"

    ''' <summary>
    ''' The Login step: the single user of admin.ini signs in, the password compared through
    ''' GetHash. A passed sign-in shows the session menus and enables Options, by New and by the
    ''' setup wizard alike; a refused one leaves LoggedOn False.
    ''' </summary>
    Public Sub NewSession(ByVal sender As Object, ByVal flag As Boolean)
        Dim LoginForm As New Form With {.Text = Common.productName & " - Login", .FormBorderStyle = FormBorderStyle.FixedDialog, .ClientSize = New Size(260, 110), .StartPosition = FormStartPosition.CenterParent}
        Dim txtUser As New TextBox With {.Name = "txtUser", .Location = New Point(90, 12), .Width = 155}
        Dim txtPassword As New TextBox With {.Name = "txtPassword", .Location = New Point(90, 42), .Width = 155, .UseSystemPasswordChar = True}
        ' The buttons' DialogResult closes the dialog with OK or Cancel without any handlers;
        ' AcceptButton and CancelButton map Enter and Escape to them.
        Dim btnOK As New Button With {.Text = "OK", .Location = New Point(90, 75), .DialogResult = DialogResult.OK}
        Dim btnCancel As New Button With {.Text = "Cancel", .Location = New Point(170, 75), .DialogResult = DialogResult.Cancel}
        LoginForm.Controls.AddRange(New Control() {New Label With {.Text = "User Name", .Location = New Point(10, 15)}, txtUser, _
                                                   New Label With {.Text = "Password", .Location = New Point(10, 45)}, txtPassword, btnOK, btnCancel})
        LoginForm.AcceptButton = btnOK
        LoginForm.CancelButton = btnCancel
        ' Cancelling or closing the box leaves LoggedOn, the menus and the status strip as they
        ' were, so a signed-in user stays signed in.
        If LoginForm.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
        ' User names are trimmed and lower-cased on both sides, so " Admin " matches a stored
        ' "admin", and a blank name is refused. The password is trimmed before hashing and
        ' compared as a string with the trimmed stored hash.
        If txtUser.Text.Trim() <> "" AndAlso txtUser.Text.Trim().ToLower() = User.Trim().ToLower() AndAlso GetHash(txtPassword.Text.Trim()) = Password.Trim() Then
            LoggedOn = True
            OptionsMenu.Enabled = True
            OpenMenu.Enabled = True
            OpenToolStripButton.Enabled = True
            SaveMenu.Enabled = True
            SaveToolStripButton.Enabled = True
            SaveAsMenu.Enabled = True
            ActionsMenu.Visible = True
            SessionSetupMenu.Visible = True
            btnSessionSetup.Visible = True
        Else
            ' A refused sign-in clears LoggedOn even when someone was already signed in, so a
            ' wrong password under New signs the current user out.
            LoggedOn = False
            MsgBox("Login Failed!", MsgBoxStyle.Critical, Common.productName & " - Login")
        End If
        ShowSessionInfo()
    End Sub

    Public Sub SelectSessionName(ByVal sender As Object, ByVal flag As Boolean)
        If Not LoggedOn Then Exit Sub
        ' InputBox returns an empty string on Cancel, so Cancel and a blank entry both keep the
        ' current name, which the box shows to start with.
        Dim NewName As String = InputBox("Session name:", Common.productName, ProjectName).Trim()
        If NewName = "" Then Exit Sub
        ' The new name goes into the file names that StopMenu_Click builds for recordings;
        ' ProjectFolder does not change with it.
        ProjectName = NewName
        ShowSessionInfo()
    End Sub

    ''' <summary>
    ''' Recordings, comments and the error log are written to the session folder.
    ''' </summary>
    Public Sub SelectProjectFolder(ByVal sender As Object, ByVal flag As Boolean)
        If Not LoggedOn Then Exit Sub
        ' The dialog opens at the current folder; Cancel keeps that folder.
        Using FolderDialog As New FolderBrowserDialog With {.SelectedPath = ProjectFolder}
            If FolderDialog.ShowDialog(Me) <> DialogResult.OK Then Exit Sub
            ProjectFolder = FolderDialog.SelectedPath
        End Using
        ShowSessionInfo()
    End Sub

    Public Sub AudioSetup(ByVal sender As Object, ByVal flag As Boolean)
        LaunchMDIChild(AudioDeviceSetup, Me, True)
    End Sub

    Public Sub LaunchSession(ByVal sender As Object, ByVal flag As Boolean)
        If Not LoggedOn Then
            MsgBox("Please log in to start a session.", MsgBoxStyle.Exclamation, Common.productName)
            Exit Sub
        End If
        LaunchMDIChild(frmSessionSetup, Me, False)
        ' chkLines shows or hides the lines window only once SessionOpenState is True, so the
        ' Lines box does nothing to that window before a session has been launched here.
        SessionOpenState = True
        chkLines.Visible = True
        LinesTBMenu.Visible = True
        RecordLineMenu.Visible = True
        btnRecordLine.Visible = True
        MasterRecordMenu.Enabled = True
        btnMasterRecord.Visible = True
        btnSpeechAnalyser.Visible = True
    End Sub

    ''' <summary>
    ''' New signs in and names the session; Open picks its folder; Save and Save As name it.
    ''' </summary>
    Private Sub NewMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles NewMenu.Click, NewToolStripButton.Click
        ' Sign-in comes first. A refused sign-in, or a cancelled one while nobody was signed in,
        ' stops here; a cancelled one by a signed-in user goes on to the name and the folder.
        NewSession(sender, True)
        If Not LoggedOn Then Exit Sub
        SelectSessionName(sender, True)
        SelectProjectFolder(sender, True)
    End Sub

    Private Sub OpenMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OpenMenu.Click, OpenToolStripButton.Click
        SelectProjectFolder(sender, True)
    End Sub

    ''' <summary>
    ''' Save, Save As and the toolbar button all just rename the session; nothing is written to disk
    ''' here.
    ''' </summary>
    Private Sub SaveMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SaveMenu.Click, SaveToolStripButton.Click, SaveAsMenu.Click
        SelectSessionName(sender, True)
    End Sub

    Private Sub SignOutMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SignOutMenu.Click
        ' Signing out clears LoggedOn, which the session name, folder, launch and sign-in change
        ' items check before they act.
        LoggedOn = False
        OptionsMenu.Enabled = False
        ShowSessionInfo()
    End Sub

    ''' <summary>
    ''' The one sign-in lives in admin.ini: a new password (or a new user) is written there hashed.
    ''' </summary>
    Private Sub ChangePasswordMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ChangePasswordMenu.Click
        If Not LoggedOn Then Exit Sub
        Dim NewPassword As String = InputBox("New password for " & User & ":", Common.productName).Trim()
        If NewPassword = "" Then Exit Sub
        ' The hash goes both to admin.ini and into Password, in the same form NewSession compares,
        ' so the next sign-in needs the new password. The password is trimmed first, as at
        ' sign-in, so " abc " and "abc" match.
        WriteINIFile("LoginPassword", GetHash(NewPassword))
        Password = GetHash(NewPassword)
    End Sub

    Private Sub CreateNewUserMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CreateNewUserMenu.Click
        If Not LoggedOn Then Exit Sub
        ' The name is stored lower-cased, and sign-in lower-cases both sides anyway. The single
        ' sign-in is replaced, so the previous name and password stop working while the current
        ' user stays signed in.
        Dim NewUser As String = InputBox("New user name:", Common.productName).Trim().ToLower()
        If NewUser = "" Then Exit Sub
        Dim NewPassword As String = InputBox("Password for " & NewUser & ":", Common.productName).Trim()
        If NewPassword = "" Then Exit Sub
        ' Cancelling either box writes nothing; both values reach admin.ini before the copies in
        ' memory change.
        WriteINIFile("LoginUserName", NewUser)
        WriteINIFile("LoginPassword", GetHash(NewPassword))
        User = NewUser
        Password = GetHash(NewPassword)
        ShowSessionInfo()
    End Sub

    Private Sub SessionSetupMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SessionSetupMenu.Click, btnSessionSetup.Click
        LaunchSession(sender, True)
    End Sub

    Private Sub SessionSetupWizardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SessionSetupWizardToolStripMenuItem.Click
        ' A new wizard window is made on each click.
        LaunchMDIChild(New Tutorial1, Me, False)
    End Sub

    ''' <summary>
    ''' Each side-panel box and its menu item show or hide the same window and stay in step; the
    ''' windows tick both themselves when they load and untick both when they are closed. The menu
    ''' items tick themselves on click.
    ''' </summary>
    Private Sub ShowOrHide(ByVal Child As Form, ByVal Show As Boolean)
        ' Only a change of state acts: showing a hidden window or hiding a visible one. A window
        ' that was never parented and never given a handle gets its first launch through
        ' LaunchMDIChild; any other is re-parented to this window and shown.
        If Show And Not Child.Visible Then
            If Child.MdiParent Is Nothing AndAlso Not Child.IsHandleCreated Then
                LaunchMDIChild(Child, Me, False)
            Else
                Child.MdiParent = Me
                Child.Show()
            End If
        ElseIf Not Show And Child.Visible Then
            ' Hide keeps the window and its state, so showing it again later reuses the same
            ' instance.
            Child.Hide()
        End If
    End Sub

    Private Sub chkLines_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLines.CheckedChanged
        LinesTBMenu.Checked = chkLines.Checked
        ' Before a session is launched, only the menu tick follows the box; the lines window is
        ' left alone.
        If SessionOpenState Then ShowOrHide(frmSessionSetup, chkLines.Checked)
    End Sub

    Private Sub LinesTBMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LinesTBMenu.Click
        ' Setting a menu tick raises no Click, and setting a box's Checked raises CheckedChanged
        ' only on a change, so each box and its menu item update each other without looping.
        chkLines.Checked = LinesTBMenu.Checked
    End Sub

    Private Sub chkSessionStatus_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSessionStatus.CheckedChanged
        SessionStatusLogToolStripMenuItem.Checked = chkSessionStatus.Checked
        ShowOrHide(StatusLog, chkSessionStatus.Checked)
    End Sub

    Private Sub SessionStatusLogToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SessionStatusLogToolStripMenuItem.Click
        chkSessionStatus.Checked = SessionStatusLogToolStripMenuItem.Checked
    End Sub

    Private Sub chkLineStatus_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkLineStatus.CheckedChanged
        LineStatusLogToolStripMenuItem.Checked = chkLineStatus.Checked
        ShowOrHide(CallLog, chkLineStatus.Checked)
    End Sub

    Private Sub LineStatusLogToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles LineStatusLogToolStripMenuItem.Click
        chkLineStatus.Checked = LineStatusLogToolStripMenuItem.Checked
    End Sub

    Private Sub AudioSetupMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AudioSetupMenu.Click
        AudioSetup(sender, True)
    End Sub

    Private Sub VolumeControlMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles VolumeControlMenu.Click, btnVolume.Click
        ShowOrHide(frmVolume, True)
    End Sub

    ''' <summary>
    ''' The status strip's bars show the speaker and microphone levels; an open speech analyser is
    ''' fed the speaker level.
    ''' </summary>
    Private Sub ProgressTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles ProgressTimer.Tick
        ' ProgressBar.Value throws when given a value outside the bar's Minimum to Maximum range,
        ' so GetSpkProgress and GetMicProgress must stay within it.
        StatSpkProgBar.Value = MainForm.GetSpkProgress()
        StatMicProgBar.Value = MainForm.GetMicProgress()
        ' The analyser is fed the value just put in the speaker bar, and only while
        ' isVoiceAnalyserInit, which follows the speech box's tick.
        If isVoiceAnalyserInit Then frmTalkVoiceAnalysisServer.AddToBuffer(StatSpkProgBar.Value)
    End Sub

#End Region

#Region "Recording and playback"

    Private Sub RecordLineMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RecordLineMenu.Click, btnRecordLine.Click
        ShowOrHide(RecordVoice, True)
    End Sub

    ''' <summary>
    ''' Master record records every busy line of the session at once; Common.isRecording is set
    ''' while it runs. Pause and Resume stop and restart the recording of those lines; Stop saves
    ''' each one in the session folder and lists it for playback.
    ''' </summary>
    Private MasterRecordLines As New List(Of Integer)

    Private Sub MasterRecordMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MasterRecordMenu.Click, btnMasterRecord.Click
        ' The list is rebuilt on each start, so Pause, Resume and Stop act only on the lines that
        ' were busy at the latest start.
        MasterRecordLines.Clear()
        For LineNo As Integer = 0 To TotalLines - 1
            If MainForm.VaxSIPUserAgentOCX.IsLineBusy(LineNo) Then
                MainForm.Reset(LineNo)
                If MainForm.StartRecord(LineNo, True) Then MasterRecordLines.Add(LineNo)
            End If
        Next
        isRecording = MasterRecordLines.Count > 0
        PauseMenu.Enabled = isRecording
        StopMenu.Enabled = isRecording
        StopAndPlaybackMenu.Enabled = isRecording
        ResumeMenu.Enabled = False
    End Sub

    Private Sub PauseMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PauseMenu.Click
        If Not isRecording Then Exit Sub
        For Each LineNo As Integer In MasterRecordLines
            ' StartRecord with False halts a line's recording but keeps the line in the list for
            ' Resume and Stop.
            MainForm.StartRecord(LineNo, False)
        Next
        PauseMenu.Enabled = False
        ResumeMenu.Enabled = True
    End Sub

    Private Sub ResumeMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ResumeMenu.Click
        If Not isRecording Then Exit Sub
        For Each LineNo As Integer In MasterRecordLines
            MainForm.StartRecord(LineNo, True)
        Next
        PauseMenu.Enabled = True
        ResumeMenu.Enabled = False
    End Sub

    Private Sub StopMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopMenu.Click
        If Not isRecording Then Exit Sub
        ' One stamp serves all lines, so the files from one Stop share it. With ProjectName
        ' "Demo", line index 2 gives "Demo_Line3" followed by the stamp in parentheses, because
        ' lines are numbered from 1 in file names.
        Dim Stamp As String = Now.ToString("dd_MM_yy@HH_mm_ss")
        For Each LineNo As Integer In MasterRecordLines
            MainForm.StartRecord(LineNo, False)
            Dim FileName As String = ProjectName & "_Line" & (LineNo + 1).ToString() & "(" & Stamp & ")"
            If MainForm.SaveRecording(LineNo, FileName) Then
                ' Only recordings that SaveRecording reports as saved are listed; the first value
                ' is the row count before the add, followed by the line index and the file name.
                RecordingsListForPlayback.Rows.Add(RecordingsListForPlayback.Rows.Count, LineNo, FileName)
            End If
        Next
        ' Recording is marked off even when some saves failed; MasterRecordLines keeps its lines
        ' until the next master record.
        isRecording = False
        PauseMenu.Enabled = False
        ResumeMenu.Enabled = False
        StopMenu.Enabled = False
        StopAndPlaybackMenu.Enabled = False
    End Sub

    Private Sub StopAndPlaybackMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopAndPlaybackMenu.Click
        ' Stop runs first, so the playback window opens with the new recordings already listed.
        StopMenu_Click(sender, e)
        ShowOrHide(frmPlayBack, True)
    End Sub

    Private Sub StopAndPlaybackLineMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles StopAndPlaybackLineMenu.Click, btnPlayBack.Click
        ShowOrHide(frmPlayBack, True)
    End Sub

    ''' <summary>
    ''' The speech analyser draws the speaker level, which this window's timer feeds it. The menu
    ''' item and the side button show it again after it was closed.
    ''' </summary>
    Private Sub SpeechAnaliserMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SpeechAnaliserMenu.Click, btnSpeechAnalyser.Click
        chkSpeech.Visible = True
        ' Ticking the box raises CheckedChanged, which shows the analyser and turns feeding on; if
        ' the box was already ticked, the next line still shows a window that had been hidden.
        chkSpeech.Checked = True
        ShowOrHide(frmTalkVoiceAnalysisServer, True)
    End Sub

    Private Sub chkSpeech_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkSpeech.CheckedChanged
        ShowOrHide(frmTalkVoiceAnalysisServer, chkSpeech.Checked)
        isVoiceAnalyserInit = chkSpeech.Checked
    End Sub

#End Region

    ''' <summary>
    ''' Factory settings: the settings are read again from admin.ini, the administrator signs in, and
    ''' the panel opens only when the sign-in passed.
    ''' </summary>
    Private Sub AdminPanelToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles AdminPanelToolStripMenuItem.Click
        LoadIniParams()
        ' Cleared first so that a sign-in from an earlier opening cannot open the panel.
        ' isAdminLoggedIn is read as soon as the login call returns, so the login has to be over
        ' by then.
        isAdminLoggedIn = False
        LaunchMDIChild(New frmAdminLogin, Me, True)
        If isAdminLoggedIn Then LaunchMDIChild(New frmAdminPanel, Me, False)
    End Sub

#Region "Roleplays"

    ''' <summary>
    ''' Asks for the number of roleplays and opens their windows one under the other, as the
    ''' roleplay wizard does.
    ''' </summary>
    Private Sub RoleplayToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RoleplayToolStripMenuItem.Click, btnRoleplaySetup.Click
        LaunchMDIChild(RoleplayNo, Me, True)
        ' The dialog has to be closed before this line runs for isRoleplay and NoRoleplay to hold
        ' its answer.
        If Not isRoleplay Then Exit Sub
        For LoopCount As Integer = 0 To NoRoleplay - 1
            setRoleplayWindowX = 5
            ' Windows stack down the left edge 3 pixels apart: with a height of 200, they open at
            ' Y 10, 213, 416 and so on. The height is read from the default frmRoleplaySetup
            ' instance, while each window launched is a new one.
            setRoleplayWindowY = 10 + LoopCount * frmRoleplaySetup.Height + 3 * LoopCount
            LaunchRoleplay(New frmRoleplaySetup, Me, False)
        Next
        ' The roleplay group appears once at least one roleplay window has been launched.
        grpRoleplay.Visible = True
    End Sub

    Private Sub RoleplaySetupWizardToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RoleplaySetupWizardToolStripMenuItem.Click
        ' A new wizard window is made on each click.
        LaunchMDIChild(New TutorialRoleplay, Me, False)
    End Sub

#End Region

End Class
