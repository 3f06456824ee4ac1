''' <summary>
''' Drives the main MDI window through the admin login, the admin panel and the company details
''' form, answering each dialog that the actions raise and checking both the forms and the global
''' settings they leave behind. Each test gets a freshly opened window. The constructor snapshots
''' the company details file so Dispose can write it back, which keeps a changed file from reaching
''' later tests. The Windows collection makes xUnit run these tests one at a time with the other
''' classes in that collection, since they share one set of forms and globals.
''' </summary>
<Collection("Windows")>
Public Class AdminTests
    Implements IDisposable

    Private ReadOnly window As VoiceTalkMDI
    ''' <summary>
    ''' Holds the company details text; the third test checks its exact content after saving the
    ''' details form.
    ''' </summary>
    Private ReadOnly detailsFile As String = Path.Combine(Application.StartupPath, "wl1cck34.dll")
    Private ReadOnly shippedDetails As String

    Public Sub New()
        window = OpenMainWindow()
        shippedDetails = File.ReadAllText(detailsFile)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' xUnit calls Dispose after every test, so the shipped text comes back even when an assert
        ' fails.
        File.WriteAllText(detailsFile, shippedDetails)
        CloseDefaultForms()
        window.Close()
    End Sub

    ''' <summary>
    ''' Clicks the Admin Panel menu and fills the login dialog, then returns the text of each dialog
    ''' shown so callers can check messages such as a refused login.
    ''' </summary>
    Private Function OpenFactorySettings(ByVal user As String, ByVal password As String) As List(Of String)
        Return AnswerDialogs(Sub() window.AdminPanelToolStripMenuItem.PerformClick(),
                             Sub(dialog, text)
                                 Dim login As frmAdminLogin = TryCast(dialog, frmAdminLogin)
                                 If login Is Nothing Then Exit Sub
                                 login.txtUN.Text = user
                                 login.txtPW.Text = password
                                 login.OK.PerformClick()
                                 ' A refused login leaves the dialog open after its message, so
                                 ' Cancel closes it rather than leaving it up.
                                 If Not login.IsDisposed Then login.Cancel.PerformClick()
                             End Sub)
    End Function

    ''' <summary>
    ''' Returns Nothing when no admin panel is open, which is how the login test detects a refusal.
    ''' </summary>
    Private Function Panel() As frmAdminPanel
        Return window.MdiChildren.OfType(Of frmAdminPanel)().FirstOrDefault()
    End Function

    <Fact>
    Public Sub TheAdminSavesSettingsThatTheStartReadsBack()
        OpenFactorySettings("admin", "factory")
        Assert.NotNull(Panel())
        Assert.Equal("Example Training Ltd", Panel().txtCompanyName.Text)
        Panel().txtCompanyName.Text = "New Company Ltd"
        Panel().cmbRP.Text = "3"
        ' Only a dialog asking "Do You Wish" is pressed Yes; the texts of all dialogs shown are
        ' returned for the next assert.
        Dim seen As List(Of String) = AnswerDialogs(Sub() Panel().btnAdminSave.PerformClick(),
                                                    Sub(dialog, text) If text.Contains("Do You Wish") Then Press(dialog, "Yes"))
        Assert.Contains(seen, Function(text) text.Contains("New Settings Saved"))
        Panel().Close()
        OpenFactorySettings("admin", "factory")
        Assert.Equal("New Company Ltd", Panel().txtCompanyName.Text)
        Assert.Equal("3", Panel().cmbRP.Text)
        ' After the save, MaxRoleplays follows the chosen 3, while companyDetails still starts
        ' with the old name, so the panel's company name field does not change the details text.
        Assert.Equal(3, MaxRoleplays)
        Assert.Equal(17, TotalLines)
        Assert.Equal(GetHash("factory"), adminPassword)
        Assert.StartsWith("Example Training Ltd", companyDetails)
    End Sub

    <Fact>
    Public Sub TheLoginRefusesAWrongPasswordAndAnEmptyName()
        Dim seen As List(Of String) = OpenFactorySettings("admin", "wrong")
        Assert.Contains(seen, Function(text) text.Contains("Login Failed"))
        Assert.Null(Panel())
        seen = OpenFactorySettings("", "factory")
        Assert.Contains(seen, Function(text) text.Contains("User Name Cannot Be Empty"))
        Assert.Null(Panel())
    End Sub

    <Fact>
    Public Sub CompanyDetailsRoundTripThroughTheirFile()
        AnswerDialogs(Sub() LaunchMDIChild(VoiceTalk.My.MyProject.Forms.frmCompanyDetails, window, True),
                      Sub(dialog, text)
                          ' CType throws for any other dialog, so an unexpected message box fails
                          ' the test.
                          Dim details As frmCompanyDetails = CType(dialog, frmCompanyDetails)
                          Assert.StartsWith("Example Training Ltd", details.txtCompanyDetails.Text)
                          details.txtCompanyDetails.Text = "Other Company" & vbCrLf & "2 Low Road"
                          details.btnSave.PerformClick()
                      End Sub)
        Assert.Equal("Other Company" & vbCrLf & "2 Low Road", File.ReadAllText(detailsFile))
        ' Clearing the global first means the next assert passes only if LoadIniParams reads the
        ' text back from the file.
        companyDetails = ""
        LoadIniParams()
        Assert.Equal("Other Company" & vbCrLf & "2 Low Road", companyDetails)
        ' The About box must show the address taken from the reloaded details.
        Dim about As List(Of String) = AnswerDialogs(Sub() window.AboutMenu.PerformClick())
        Assert.Contains(about, Function(text) text.Contains("2 Low Road"))
    End Sub

End Class
