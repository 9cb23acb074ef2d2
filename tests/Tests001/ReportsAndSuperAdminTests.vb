' The windows, methods and handlers of Reports2 (App.Export.ExportForm), the super
' admin window (App.Dialogs.MainForm), the agreements window and Shortcuts that nothing reached.
Imports System.Runtime.InteropServices

<Collection("ui")>
Public Class ReportsAndSuperAdminTests

    <Fact>
    Public Sub ScreenReportPreviewsTheReportTable()
        Dim reports As App.Export.ExportForm = Open(Function() New App.Export.ExportForm)
        Dim preview = Click(reports.ShowScreenReport, "App.Export.PrintPreviewForm").Form
        Assert.NotNull(CType(preview, App.Export.PrintPreviewForm).PrintPreview.Document)
        preview.Dispose()
        reports.Close()
    End Sub

    <Fact>
    Public Sub ClientReportAsksTheReportTypeThenShowsItAndRunsTheScreenReport()
        Dim reports As App.Export.ExportForm = Open(Function() New App.Export.ExportForm)
        Dim choice = CType(Click(reports.PrintClientCollectionReport, "App.Controls.ChoiceForm").Form, App.Controls.ChoiceForm)
        choice.SecondRadio.Checked = True
        ' Reports2 as the user sees it again once the choice window is up (the helper hid it).
        reports.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(choice.FirstImageButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Export.PrintPreviewForm"))
        Assert.True(Ui.Opened(seen, "App.Export.PrintPreviewForm"))
        Assert.Equal("Summery", reports.SortLabel.Text)
        Assert.True(reports.SortLabel.Visible)
        reports.Close()
    End Sub

    ' Reports writes the clients' workbook for the mail merge; its first heading's address is hidden.
    <Fact>
    Public Sub ReportsExportStopsAtTheHiddenHeadingAddressBeforeTheMailMerge()
        Dim reports As App.Export.ExportForm = Open(Function() New App.Export.ExportForm)
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(reports.PrintEnrolledClients, "OnClick", EventArgs.Empty))
        Dim com = Assert.IsType(Of COMException)(ex.InnerException)
        Assert.Equal(&H800A03EC, com.ErrorCode)
        reports.Close()
    End Sub

    <Fact>
    Public Sub SetUpHistoricalTakesThePaymentAmount()
        Dim reports As App.Export.ExportForm = Open(Function() New App.Export.ExportForm)
        Dim amount = CType(Click(reports.qbForceAccept, "App.Export.NumberInputForm").Form, App.Export.NumberInputForm)
        amount.NumberBox.Text = "125.50"
        Ui.Run(Sub() Ui.Invoke(amount.SubmitButton, "OnClick", EventArgs.Empty))
        Assert.Equal("125.50", reports.tbEPayAgent.Text)
        reports.Close()
    End Sub

    <Fact>
    Public Sub OnlineQueryOpensTheView()
        Dim reports As App.Export.ExportForm = Open(Function() New App.Export.ExportForm)
        Dim seen = Ui.Run(Sub() reports.FifthMenuItem.PerformClick(), Function(s) Ui.Opened(s, "App.Export.CustomerGridForm"))
        Assert.Equal("View", seen.Single(Function(o) o.TypeName = "App.Export.CustomerGridForm").Caption)
        reports.Close()
    End Sub

    ' The criteria search's own SQL ends in the chosen operator, so the server refuses it and the count says so.
    <Fact>
    Public Sub CriteriaSearchFillsTheSuperAdminCount()
        Ui.Sql("DELETE FROM ADMINLOGINS")
        Ui.Sql("INSERT INTO ADMINLOGINS (USERNAME, PASSWORD, ACTIVE) VALUES ('ann', 'pw', 'Y')")
        Dim admin As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        admin.CountLabel.Text = ""
        Dim search = CType(Click(admin.btnAddToAR, "App.Dialogs.TaskSearchForm").Form, App.Dialogs.TaskSearchForm)
        Assert.Equal("ann", search.ASSIGNEDTOBOX.Text)
        Dim seen = Ui.Run(Sub() Ui.Invoke(search.ImageButton1, "OnClick", EventArgs.Empty), Function(s) s.Count > 0)
        Assert.StartsWith("Error retrieving data.", seen.First().Message)
        Assert.Equal("0 Record(s)", admin.CountLabel.Text)
        admin.Close()
    End Sub

    <Fact>
    Public Sub UserPermissionsOpensTheManagerList()
        Dim admin As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        Dim seen = Ui.Run(Sub() admin.ExitMenuItem.PerformClick(), Function(s) Ui.Opened(s, "ClientManagement.ManagerData"))
        Assert.Equal("User Permissions", seen.Single(Function(o) o.TypeName = "ClientManagement.ManagerData").Caption)
        admin.Close()
    End Sub

    <Fact>
    Public Sub CompanyPickerHandsTheChosenCompanyAndAccountBack()
        Ui.Sql("DELETE FROM tbsis_profile")
        Ui.Sql("DELETE FROM tbacg_profile")
        Ui.Sql("INSERT INTO tbsis_profile (cis_name, COMPANY_ID) VALUES ('Acme', '1')")
        Ui.Sql("INSERT INTO tbacg_profile (acg_name, ACG_ACCTOWNER) VALUES ('Acme Main', '1')")
        Dim admin As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        Dim picker = CType(Click(admin.Button23, "App.Grids.DataGridForm").Form, App.Grids.DataGridForm)
        Ui.Run(Sub() Ui.Invoke(picker.ImageButton1, "OnClick", EventArgs.Empty))
        Assert.Equal("Acme", admin.StatusLabel.Text)
        Assert.Equal("Acme Main", App.Dialogs.MainForm.SearchTextBox.Text)
        Assert.Equal("Acme Main", App.Dialogs.MainForm.ReportTextBox.Text)
        admin.Close()
    End Sub

    <Fact>
    Public Sub YearCodeAndAmountBoxesRefuseLetters()
        Dim admin As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        For Each box In {admin.txtDailyYear, admin.CodeBox, admin.txtPaysValue2}
            Dim key As New KeyPressEventArgs("a"c)
            Dim seen = Ui.Run(Sub() Ui.Invoke(box, "OnKeyPress", key), Function(s) s.Count > 0)
            Assert.True(key.Handled, box.Name)
            Assert.Equal("Invalid Input Value", seen.First().Caption)
        Next
        admin.Close()
    End Sub

    ' The window's Load stops at its grids' hidden data member before it sets RecordTable, so Search
    ' enables its buttons and then stops at the table.
    <Fact>
    Public Sub AgreementsSearchStopsAtTheTableLoadNeverSet()
        Dim agreements As App.Controls.CodebtorAttorneyForm = Open(Function() New App.Controls.CodebtorAttorneyForm)
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(agreements.Button3, "OnClick", EventArgs.Empty))
        Assert.IsType(Of NullReferenceException)(ex.InnerException)
        Assert.True(agreements.Button6.Enabled)
        agreements.Close()
    End Sub

    <Fact>
    Public Sub AgreementsLoadRecordsAsksForTheName()
        Dim agreements As App.Controls.CodebtorAttorneyForm = Open(Function() New App.Controls.CodebtorAttorneyForm)
        agreements.DescriptionBox.Text = ""
        Dim seen = Ui.Run(Sub() Ui.Invoke(agreements.Button5, "OnClick", EventArgs.Empty), Function(s) s.Count > 0)
        Assert.Equal("No se pueden dejar espacios en blanco.", seen.First().Message)
        agreements.Close()
    End Sub

    <Fact>
    Public Sub ShortcutsOpenTheTemplateUpdate()
        Dim shortcuts As App.LinkEditor.NinthMenuDialog = Open(Function() New App.LinkEditor.NinthMenuDialog)
        Dim updater = Click(shortcuts.UpdateButton, "App.Ui.UpdaterForm")
        Assert.Equal("Harbor Ridge Resources", updater.Caption)
        updater.Form.Dispose()
        shortcuts.Close()
    End Sub

    ' The debt edit window's Load stops at its hidden connection string, as the README says. Its
    ' opener, Daily Run → Portfolios, has an account (Mono's empty grid throws as it takes the focus).
    <Fact>
    Public Sub PortfoliosOpenTheDebtEditWindowWhichStopsAtItsConnection()
        Ui.Sql("DELETE FROM portfolioaccount", "collections")
        Ui.Sql("INSERT INTO portfolioaccount (accountid, AccountNumber, assignedto) VALUES ('A1', '1001', 'bob')", "collections")
        Dim dailyRun As App.Login.FourthMenuDialog = Open(Function() New App.Login.FourthMenuDialog)
        Dim portfolios = CType(Click(dailyRun.PortfoliosButton, "PortfolioApp.PortfolioForm").Form, PortfolioApp.PortfolioForm)
        Dim seen = Ui.Run(Sub() Ui.Invoke(portfolios.DebtButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "ClientManagement.DebtEntryForm") AndAlso Ui.Opened(s, "report"))
        Assert.True(Ui.Opened(seen, "ClientManagement.DebtEntryForm"))
        Assert.StartsWith("Format of the initialization string", seen.First(Function(o) o.TypeName = "report").Message)
        dailyRun.Close()
    End Sub

End Class
