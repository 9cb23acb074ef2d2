' Reporting.ReportForm, its settings and pickers.

<Collection("ui")>
Public Class ReportingTests

    ' Opens the report window. Its Load stops at the hidden connection string of LoadReportData;
    ' the error goes to the program's thread-exception handling, recorded here.
    Private Shared LoadError As Exception

    Private Shared Function OpenReports() As Reporting.ReportForm
        Dim reports As New Reporting.ReportForm
        RunCatching(Sub() reports.Show(), Function(s) True, LoadError)
        Return reports
    End Function

    Private Shared Function Counts(ByVal recordset As Object) As Dictionary(Of String, Integer)
        Return CType(recordset, DataTable).Rows.Cast(Of DataRow)().ToDictionary(Function(r) CStr(r(0)), Function(r) CInt(r(1)))
    End Function

    <Fact>
    Public Sub ReportListsShowTheReportNamesAndStopAtTheHiddenQuery()
        ServerSignIn()
        Reporting.ReportForm.RecordTable = Nothing
        Dim reports = OpenReports()
        Assert.Equal(8, reports.ItemList.Items.Count)
        Assert.Equal(11, reports.SelectionList.Items.Count)
        Assert.Equal(8, reports.ItemList2.Items.Count)
        Assert.Equal(8, reports.FileList.Items.Count)
        Assert.IsType(Of ArgumentException)(LoadError)
        Assert.Contains("LoadReportData", LoadError.StackTrace)
        Assert.Null(Reporting.ReportForm.RecordTable)
        reports.Close()
    End Sub

    <Fact>
    Public Sub TodayAndAllRepsReportsCountClientsByState()
        ServerSignIn()
        Ui.Sql("DELETE FROM client_main_info")
        Ui.Sql("INSERT INTO client_main_info (state, begin_active_date, assigned_rep) VALUES ('TX', CURDATE(), 'All'), ('TX', CURDATE(), 'bob'), ('CA', CURDATE(), 'All'), ('CA', '2001-01-01', 'All')")
        Dim reports = OpenReports()
        ' Load selects the first report: the all-reps counts.
        Dim allReps = Counts(reports.ReportView.DataSource.Recordset)
        Assert.Equal(1, allReps("TX"))
        Assert.Equal(2, allReps("CA"))
        Ui.Run(Sub() reports.ItemList.SelectedIndex = 5, Function(s) True)
        Dim today = Counts(reports.SourceReport.DataSource.Recordset)
        Assert.Equal(2, today("TX"))
        Assert.Equal(1, today("CA"))
        reports.Close()
    End Sub

    <Fact>
    Public Sub SettingsOkStoresThePathAndStartsTheCaseBatch()
        ServerSignIn()
        Dim reports = OpenReports()
        Dim seen = RunCatching(Sub() Ui.Invoke(reports, "OnSettingsClick", Nothing, EventArgs.Empty), Function(s) Ui.Opened(s, "Reporting.ReportSettings"), LoadError)
        Assert.Null(LoadError)
        Dim settings = CType(seen.First(Function(o) o.TypeName = "Reporting.ReportSettings").Form, Reporting.ReportSettings)
        seen = Ui.Run(Sub() Ui.Invoke(settings, "ImageButton1_Click"), Function(s) s.Any(Function(o) o.Message IsNot Nothing))
        Assert.Equal("Please define report path.", seen.Single(Function(o) o.Message IsNot Nothing).Message)

        settings.TextBox1.Text = "/tmp/reports"
        Ui.Invoke(settings, "ImageButton1_Click")
        Assert.Equal("/tmp/reports", Reporting.ReportSettings.SELECTED_PATH)
        Assert.Equal("WORKING...", reports.SearchBox.Text)
        Assert.True(reports.RefreshTimer.Enabled)
        reports.RefreshTimer.Stop()
        reports.Close()
    End Sub

    <Fact>
    Public Sub PortfolioPickerListsTheCollectionAgents()
        ServerSignIn()
        Ui.Sql("DELETE FROM USERS", "COLLECTIONS")
        Ui.Sql("INSERT INTO USERS (ID, DEPT, INV_ASSIGNED_TO) VALUES ('7', 'COLLECTIONS EAST', 'bob'), ('8', 'ADMIN', 'ann')", "COLLECTIONS")
        Dim picker As New Reporting.PortfolioForm
        Ui.Run(Sub() picker.Show(), Function(s) True)
        Dim agents = CType(picker.PortfolioGrid.DataSource, DataTable)
        Assert.Equal(1, agents.Rows.Count)
        Assert.Equal("7", CStr(agents.Rows(0)("ID")))
        picker.Close()
    End Sub

    <Fact>
    Public Sub PickerOkHandsOnTheChosenDates()
        ServerSignIn()
        Dim reports = OpenReports()
        Dim picker As New Reporting.Calender
        ' Load sets both pickers to today (it once set a week text that is no date).
        Ui.Invoke(picker, "Calender_Load", Nothing, EventArgs.Empty)
        Assert.Equal(Date.Today, picker.DateTimePicker2.Value.Date)
        picker.DateTimePicker1.Value = New Date(2024, 3, 5)
        picker.DateTimePicker2.Value = New Date(2024, 4, 9)
        ' Load stopped before it handed on its status label, so the OK stops at it.
        Dim stopped = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(picker, "ImageButton1_Click"))
        Assert.IsType(Of NullReferenceException)(stopped.InnerException)
        Reporting.ReportForm.StatusLabel = reports.StatusLabel2
        Ui.Invoke(picker, "ImageButton1_Click")
        Assert.Equal("2024-3-5", Reporting.Calender.SharedStartDateText)
        Assert.Equal("2024-4-9", Reporting.Calender.SharedEndDateText)
        picker.Dispose()
        reports.Close()
    End Sub

End Class
