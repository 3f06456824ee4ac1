<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

<Collection("Windows")>
Public Class StartTests

    <Fact>
    Public Sub TheStartReadsAdminIniThroughIniReader()
        ' This gives a fresh copy of the shipped admin.ini, so the values expected below are those
        ' of the shipped file.
        Dim folder As String = LoadSettings()
        Assert.Equal("VoiceTalk", productName)
        Assert.Equal(17, TotalLines)
        Assert.Equal(6, MaxRoleplays)
        Assert.Equal("NOTCONFIGURED", PIK)
        Assert.Equal(GetHash("factory"), adminPassword)
        Assert.StartsWith("Example Training Ltd", companyDetails)
        ' After a key is written, a second LoadIniParams picks up the new maximum while the other
        ' settings keep their values.
        WriteINIFile("NoMaxRolePlays", "4")
        LoadIniParams()
        Assert.Equal(4, MaxRoleplays)
        Assert.Equal("VoiceTalk", productName)
    End Sub

    <Fact>
    Public Sub TheLicenceChecksRefuseOnThisMachine()
        LoadSettings()
        Assert.False(CBool(CheckLicx()))
        ' It is cleared first, so the later assertion shows that isNewInstall set it.
        MainWindow.freezeMDI = False
        ' The Terms dialog is answered by pressing its Enter button, and AnswerDialogs closes it
        ' if it is still open.
        Dim seen As List(Of String) = AnswerDialogs(Sub() isNewInstall(), Sub(dialog, text) CType(dialog, Terms).btnEnter.PerformClick())
        Assert.Contains(seen, Function(text) text.Contains("Terms"))
        Assert.True(MainWindow.freezeMDI)
        Assert.False(SetTermsRead)
        ' It is disposed so that the next test reaches a new default instance of the main window.
        MainWindow.Dispose()
    End Sub

    <Fact>
    Public Sub TheStartStopsWhenTheLicenceIsRefused()
        Dim window As VoiceTalkMDI = MainWindow
        ' Showing the real window runs its Load, the licence gate; the pump gives the gate's
        ' dialogs time to appear and be answered.
        AnswerDialogs(Sub()
                          window.Show()
                          Pump(300)
                      End Sub)
        Assert.True(window.freezeMDI)
        Assert.False(window.Visible)
    End Sub

    <Fact>
    Public Sub TheWindowItemsActOnTheMainWindow()
        ' The window's Load is skipped, so the menu items are reached without passing the licence
        ' gate.
        Dim window As VoiceTalkMDI = OpenMainWindow()
        Try
            ' Each item toggles its bar, so one click hides it and a second click shows it again.
            window.ToolBarMenu.PerformClick()
            window.StatusbarMenu.PerformClick()
            window.SidePanelToolStripMenuItem.PerformClick()
            Assert.False(window.ToolStrip.Visible)
            Assert.False(window.StatusStrip.Visible)
            Assert.False(window.pnlToolBox.Visible)
            window.ToolBarMenu.PerformClick()
            Assert.True(window.ToolStrip.Visible)

            Dim first As New Form With {.MdiParent = window, .Text = "first"}
            Dim second As New Form With {.MdiParent = window, .Text = "second"}
            Dim box As New TextBox With {.Text = "line one"}
            second.Controls.Add(box)
            first.Show()
            second.Show()
            second.Activate()
            box.Focus()
            box.SelectAll()
            window.TileVerticalToolStripMenuItem.PerformClick()
            ' Tiled vertically, the two children share one top; cascaded, they step down.
            Assert.Equal(first.Top, second.Top)
            Assert.NotEqual(first.Left, second.Left)
            window.CascadeToolStripMenuItem.PerformClick()
            Assert.NotEqual(first.Top, second.Top)

            window.HelpMenu.PerformClick()
            Dim help As helpPane = Application.OpenForms.OfType(Of helpPane)().Single()
            help.Close()

            Dim about As List(Of String) = AnswerDialogs(Sub() window.AboutMenu.PerformClick())
            Assert.Contains(about, Function(text) text.Contains("VoiceTalk") AndAlso text.Contains("1 High Street"))

            window.CloseAllToolStripMenuItem.PerformClick()
            Pump(50)
            Assert.Empty(window.MdiChildren)
        Finally
            ' This runs even when an assertion fails, so no child or main window carries over into
            ' later tests.
            CloseDefaultForms()
            window.Close()
        End Try
    End Sub

End Class
