' The main window after sign-in, its twelve module buttons and their gates.
' (Sign-in and sign-up reaching the main window: LoginTests.SignUpChecksBoxesThenSetsThePasswordThatSignInAccepts.)
Imports System.Drawing
Imports App.LinkEditor

<Collection("ui")>
Public Class MainMenuTests

    ' The main window as sign-in shows it.
    Private Shared Function MainWindow(ByVal user As String) As MainMenuForm
        SignIn(user)
        Dim main As New MainMenuForm
        main.Show()
        Return main
    End Function

    <Theory>
    <InlineData("FirstMenuButton", "App.Export.FirstMenuDialog")>
    <InlineData("SecondMenuButton", "App.LinkEditor.SecondMenuDialog")>
    <InlineData("ThirdMenuButton", "App.Grids.MainForm")>
    <InlineData("FourthMenuButton", "App.Login.FourthMenuDialog")>
    <InlineData("FifthMenuButton", "App.Forms2.MainForm2")>
    <InlineData("SixthMenuButton", "DataEntry.ExportForm")>
    <InlineData("SeventhMenuButton", "App.Forms2.MainForm")>
    <InlineData("EighthMenuButton", "App.Forms.SettingsForm")>
    <InlineData("NinthMenuButton", "App.LinkEditor.NinthMenuDialog")>
    <InlineData("TenthMenuButton", "App.Dialogs.MainForm2")>
    <InlineData("EleventhMenuButton", "DataEntryApp.MainForm2")>
    <InlineData("TwelfthMenuButton", "Activation.RecordLookupForm")>
    Public Sub EachButtonMarksItselfAndOpensItsModule(ByVal button As String, ByVal moduleType As String)
        ' The user the agencies button is shown for (a hidden string: its key's digits).
        Dim main As MainMenuForm = MainWindow(App.Lookup.LookupTables3.GetString(393197352))
        Try
            Dim seen = Ui.Run(Sub() Ui.Invoke(main, button & "_Click", main, EventArgs.Empty), Function(s) Ui.Opened(s, moduleType))
            Assert.True(Ui.Opened(seen, moduleType))
            Dim buttons = main.MenuBlendPanel.Controls.OfType(Of Button)()
            Assert.Equal({button}, buttons.Where(Function(b) b.BackColor = Color.Yellow).Select(Function(b) b.Name).ToArray())
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub AgenciesButtonShowsOnlyForTheNamedUser()
        Dim main As MainMenuForm = MainWindow("collector")
        Assert.False(main.TwelfthMenuButton.Visible)
        main.Close()
        main = MainWindow(App.Lookup.LookupTables3.GetString(393197352))
        Assert.True(main.TwelfthMenuButton.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub ToolsRefusesTheRoleAndKeepsTheHighlight()
        Dim main As MainMenuForm = MainWindow("collector")
        App.Controls.AppState.UserRole = App.Lookup.LookupTables2.GetText(393197355)
        Try
            Ui.Run(Sub() Ui.Invoke(main, "FourthMenuButton_Click", main, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Login.FourthMenuDialog"))
            Dim seen = Ui.Run(Sub() Ui.Invoke(main, "SeventhMenuButton_Click", main, EventArgs.Empty), Function(s) s.Count > 0)
            Assert.Equal(App.Lookup.Lexicon.GetString(393197352), seen.Single().Message)
            Assert.Equal(Color.Yellow, main.FourthMenuButton.BackColor)
            Assert.Equal(Color.WhiteSmoke, main.SeventhMenuButton.BackColor)
        Finally
            App.Controls.AppState.UserRole = Nothing
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShortcutsOpenTheStartupFormWithItsTextForTheNamedUser()
        Dim main As MainMenuForm = MainWindow(App.Lookup.StringTable.GetString(393197354))
        Try
            Dim seen = Ui.Run(Sub() Ui.Invoke(main, "NinthMenuButton_Click", main, EventArgs.Empty), Function(s) s.Count > 0)
            Dim startup = CType(seen.Single().Form, ClientManagement.StartupForm)
            Assert.Equal(App.Lookup.LookupTables6.GetString(393197358), startup.SubtitleLabel.Text)
        Finally
            main.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShortcutsShowTheLicenceAgreementAsUserInitiated()
        SignIn(Ui.User)
        Dim shortcuts As New NinthMenuDialog
        Try
            Ui.Run(Sub() shortcuts.Show(), Function(s) Ui.Opened(s, "App.LinkEditor.NinthMenuDialog"))
            Dim seen = Ui.Run(Sub() Ui.Invoke(shortcuts, "LicenseButton_Click", shortcuts, EventArgs.Empty), Function(s) Ui.Opened(s, "DataEntry.SplashForm"))
            Dim splash = CType(seen.Single(Function(o) o.TypeName = "DataEntry.SplashForm").Form, DataEntry.SplashForm)
            Assert.Equal("User Initiated", splash.TitleLabel.Text)
        Finally
            shortcuts.Close()
        End Try
    End Sub

    <Fact>
    Public Sub LettersModuleListsNewestFirstAndNamesTheChosenLetter()
        Ui.Sql("INSERT INTO bkgletters (letttert_name) VALUES ('LIST OLDER'), ('LIST NEWER')", "maxadmin")
        SignIn(Ui.User)
        Dim letters As New App.Export.FirstMenuDialog
        Try
            Ui.Run(Sub() letters.Show(), Function(s) s.Count > 0)
            Assert.Equal("LIST NEWER", App.Export.FirstMenuDialog.svr.Text)
            App.Export.FirstMenuDialog.lettgrid.CurrentRowIndex = 1
            Assert.Equal("LIST OLDER", App.Export.FirstMenuDialog.svr.Text)
            Assert.Equal(1, App.Export.FirstMenuDialog.rowindex)
        Finally
            letters.Close()
            Ui.Sql("DELETE FROM bkgletters WHERE letttert_name LIKE 'LIST %'", "maxadmin")
        End Try
    End Sub

    <Fact>
    Public Sub StatusModuleHandsTheChosenRowAndListToStatusEdit()
        SignIn(Ui.User)
        Dim statuses As New SecondMenuDialog
        Ui.Run(Sub() statuses.Show(), Function(s) s.Count > 0)
        SecondMenuDialog.jmn.Clear()
        If SecondMenuDialog.jmn.Columns.Count = 0 Then SecondMenuDialog.jmn.Columns.Add("statusname")
        SecondMenuDialog.jmn.Rows.Add("OPEN")
        SecondMenuDialog.jmn.Rows.Add("CLOSED")
        SecondMenuDialog.jmp.Checked = True
        statuses.StatusGrid.CurrentRowIndex = 1
        Ui.Run(Sub() Ui.Invoke(statuses, "EditButton_Click", statuses, EventArgs.Empty), Function(s) Ui.Opened(s, "App.LinkEditor.StatusEditForm"))
        Assert.Same(SecondMenuDialog.jmn, statuses.StatusGrid.DataSource)
        Assert.Equal("CLOSED", SecondMenuDialog.jmr)
        statuses.Close()
    End Sub
End Class
