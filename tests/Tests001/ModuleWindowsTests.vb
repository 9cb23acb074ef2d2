' Faults seen by use in program 001 (crossed buttons, swapped fields, missing tables,
' blank written windows, a grid that lost its rows).
Imports App.LinkEditor

<Collection("ui")>
Public Class ModuleWindowsTests

    ' A module window of the main menu, opened through its button as the user does.
    Private Shared Function OpenModule(ByVal button As String, ByVal moduleType As String) As Form
        SignIn(Ui.User)
        Dim main As New MainMenuForm
        main.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(main, button & "_Click", main, EventArgs.Empty), Function(s) Ui.Opened(s, moduleType))
        ' Shown again, as it stays on screen under the dialogs it opens.
        Dim opened As Form = seen.First(Function(o) o.TypeName = moduleType).Form
        opened.Show()
        Application.DoEvents()
        Return opened
    End Function

    Private Shared Function OpenChild(ByVal parent As Form, ByVal handler As String, ByVal childType As String) As Form
        Dim seen = Ui.Run(Sub() Ui.Invoke(parent, handler, parent, EventArgs.Empty), Function(s) Ui.Opened(s, childType))
        Return seen.First(Function(o) o.TypeName = childType).Form
    End Function

    <Fact>
    Public Sub WebsitesOpensOnTheChosenSiteAndOnlyUpdateLinkSaves()
        Ui.Sql("DELETE FROM storage_lockers", "icicle")
        Ui.Sql("DELETE FROM custom_websites", "dbase")
        Ui.Sql("INSERT INTO storage_lockers VALUES ('L2', 'Two', 'two.example'), ('L1', 'One', 'one.example')", "icicle")
        Ui.Sql("INSERT INTO custom_websites VALUES ('L1', 'One', 'one.example'), ('L2', 'Two', 'two.example')", "dbase")
        Dim shortcuts = CType(OpenModule("NinthMenuButton", "App.LinkEditor.NinthMenuDialog"), NinthMenuDialog)
        Dim sites = CType(OpenChild(shortcuts, "WebsitesButton_Click", "App.LinkEditor.EMAIL_CON"), EMAIL_CON)
        Assert.Equal("two.example", sites.URLBOX.Text)
        sites.URLBOX.Text = "cancelled.example"
        Ui.Run(Sub() Ui.Invoke(sites.Button2, "OnClick", EventArgs.Empty))
        Assert.Equal("two.example", Ui.Sql("SELECT WEBSITE_BOX FROM custom_websites WHERE IDENT_CONTROL = 'L2'", "dbase"))
        sites.URLBOX.Text = "new.example"
        Ui.Run(Sub() Ui.Invoke(sites.Button3, "OnClick", EventArgs.Empty))
        Assert.Equal("new.example", Ui.Sql("SELECT WEBSITE_BOX FROM custom_websites WHERE IDENT_CONTROL = 'L2'", "dbase"))
        Assert.Equal("one.example", Ui.Sql("SELECT WEBSITE_BOX FROM custom_websites WHERE IDENT_CONTROL = 'L1'", "dbase"))
        shortcuts.Close()
    End Sub

    <Fact>
    Public Sub LibraryWizardReopensASavedItemAsTyped()
        Ui.Sql("DELETE FROM bkgletters WHERE letttert_name = 'TYPE-A'", "maxadmin")
        Ui.Sql("DELETE FROM library_template WHERE sourcedata = 'TYPE-A'", "maxadmin")
        Ui.Sql("INSERT INTO bkgletters (letttert_name) VALUES ('TYPE-A')", "maxadmin")
        Dim letters = OpenModule("FirstMenuButton", "App.Export.FirstMenuDialog")
        Assert.Equal("TYPE-A", App.Export.FirstMenuDialog.svr.Text)
        Dim wizard = CType(OpenChild(letters, "TemplateButton_Click", "App.Export.ItemEditForm"), App.Export.ItemEditForm)
        wizard.LetterNameBox.Text = "TYPE-A"
        wizard.DescriptionBox.Text = "Letter One"
        wizard.PathBox.Text = "/tmp/letter-one.doc"
        Ui.Run(Sub() Ui.Invoke(wizard, "CancelImageButton_Click"))
        wizard = CType(OpenChild(letters, "TemplateButton_Click", "App.Export.ItemEditForm"), App.Export.ItemEditForm)
        Assert.Equal("TYPE-A", wizard.LetterNameBox.Text)
        Assert.Equal("Letter One", wizard.DescriptionBox.Text)
        letters.Close()
    End Sub

    <Fact>
    Public Sub AccessProfilesListTheChosenGroupsCreditors()
        Ui.Sql("DELETE FROM `groups`", "collectionsmax")
        Ui.Sql("DELETE FROM creditorlist", "collectionsmax")
        Ui.Sql("INSERT INTO `groups` (groupID, GroupName) VALUES ('G1', 'Group One'), ('G2', 'Group Two')", "collectionsmax")
        Ui.Sql("INSERT INTO creditorlist VALUES ('C1', 'Acme', 'G2'), ('C2', 'Bolt', 'G1'), ('C3', 'Crest', 'G2')", "collectionsmax")
        Dim shortcuts = OpenModule("NinthMenuButton", "App.LinkEditor.NinthMenuDialog")
        Dim profiles = CType(OpenChild(shortcuts, "ProfilesButton_Click", "DataEntryApp.LoanCalculatorForm"), DataEntryApp.LoanCalculatorForm)
        Dim seen = Ui.Run(Sub() profiles.ComboBox3.SelectedValue = "G2", Function(s) profiles.ComboBox4.Items.Count > 0 OrElse s.Count > 0)
        Assert.Empty(seen)
        Assert.Equal({"Acme", "Crest"}, profiles.ComboBox4.Items.Cast(Of DataRowView)().Select(Function(r) CStr(r("CreditorName"))).ToArray())
        shortcuts.Close()
    End Sub

    <Fact>
    Public Sub SortByOpensOnTheClientTable()
        Dim utilities = OpenModule("TenthMenuButton", "App.Dialogs.MainForm2")
        Dim seen = Ui.Run(Sub() Ui.Invoke(utilities, "Btn123Gen_Click", utilities, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Dialogs.EditDialog"))
        Assert.True(Ui.Opened(seen, "App.Dialogs.EditDialog"))
        Assert.DoesNotContain(seen, Function(o) o.Message IsNot Nothing)
        utilities.Close()
    End Sub

    <Fact>
    Public Sub BizPartnersButtonsShowTheirNames()
        Dim partners = OpenModule("FifthMenuButton", "App.Forms2.MainForm2")
        Dim blank = partners.Controls.OfType(Of ButtonBase)().Where(Function(b) b.Text = "").Select(Function(b) b.Name).ToArray()
        Assert.Empty(blank)
        Assert.Equal("RadioButton1", CType(partners, App.Forms2.MainForm2).RadioButton1.Text)
        partners.Close()
    End Sub

    <Fact>
    Public Sub AccountsRecordPassesWaitForALoadedFile()
        Dim accounts = CType(OpenModule("ThirdMenuButton", "App.Grids.MainForm"), App.Grids.MainForm)
        Dim passes As Button() = {accounts.ApplyButton, accounts.ApplyButton2, accounts.ApplyButton3, accounts.CommandButton7, accounts.CommandButton8,
                                  accounts.ResetButton, accounts.SubmitButton, accounts.ToolButton1, accounts.ToolButton2}
        Assert.Empty(passes.Where(Function(b) b.Enabled).Select(Function(b) b.Name))
        Assert.False(accounts.ClearMenuItem.Visible)
        accounts.Close()
    End Sub

    <Fact>
    Public Sub DocketsOpensFromDailyRun()
        Dim daily = OpenModule("FourthMenuButton", "App.Login.FourthMenuDialog")
        Dim loadError As Exception = Nothing
        Dim seen = RunCatching(Sub() Ui.Invoke(daily, "DocketsButton_Click", daily, EventArgs.Empty), Function(s) Ui.Opened(s, "DataEntry.DataEntryForm"), loadError)
        Assert.True(Ui.Opened(seen, "DataEntry.DataEntryForm"))
        Assert.Null(loadError)
        daily.Close()
    End Sub
End Class
