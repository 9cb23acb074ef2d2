' The jobs of App/Dialogs.
Imports System.IO

<Collection("ui")>
Public Class DialogsTests

    ' The program's server login fills the shared login boxes that every job's connection reads.
    Private Shared Sub SignIn()
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UserNameBox.Text = Ui.User
        login.PasswordBox.Text = Ui.Password
        Ui.Invoke(login, "AttemptLogin")
        ' Only the boxes are needed; the login's own timers would go on to the sign-in.
        login.ErrorTimer.Stop() : login.LoginTimer.Stop() : login.ServerTimer.Stop() : login.PasswordTimer.Stop()
    End Sub

    <Fact>
    Public Sub PaymentReportListsThePaymentsOfTheChosenTableAndFilter()
        Ui.Sql("DELETE FROM payments")
        Ui.Sql("INSERT INTO payments (paid, processingFee, paidBy, paidFor) VALUES (10, 1, 'Ann', 'rent'), (20, 2, 'Bob', 'rent'), (30, 3, 'Cy', 'fees'), (NULL, 4, 'Di', 'rent')")
        Dim lookups As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        For Each r In {lookups.ExactMatchRadio, lookups.ShowAllRadio, lookups.ShowActiveRadio, lookups.DetailRadio, lookups.SummaryRadio, lookups.rdbseserAll}
            r.Checked = False
        Next
        lookups.PrefixMatchRadio.Checked = True
        lookups.chkSeserav.Checked = True
        lookups.chkDateRng1.Checked = True
        lookups.TableCombo.Items.Add("payments")
        lookups.TableCombo.SelectedIndex = 0
        lookups.ColumnCombo.Items.Add("paid")
        lookups.ColumnCombo.SelectedIndex = 0
        lookups.FilterCombo.Items.Add("rent")
        lookups.FilterCombo.SelectedIndex = 0
        Ui.Run(Sub() Ui.Invoke(lookups, "OnSearchClick", lookups.SearchButton, EventArgs.Empty))
        Assert.Equal({"Ann", "Bob"}, App.Dialogs.MainForm.ResultTable3.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("paidBy"))).OrderBy(Function(x) x).ToArray())
        lookups.Close()
    End Sub

    ' With none of the month, week, date or year boxes ticked the filter search has no query to run.
    <Fact>
    Public Sub FilterSearchWithNoGroupingBoxRunsNoQuery()
        Dim lookups As App.Dialogs.MainForm = Open(Function() New App.Dialogs.MainForm)
        For Each r In {lookups.ExactMatchRadio, lookups.ShowAllRadio, lookups.ShowActiveRadio, lookups.DetailRadio, lookups.SummaryRadio, lookups.rdbseserAll}
            r.Checked = False
        Next
        lookups.PrefixMatchRadio.Checked = True
        lookups.chkSeserav.Checked = True
        lookups.chkLoanType.Checked = True
        Dim seen = Ui.Run(Sub() Ui.Invoke(lookups, "OnSearchClick", lookups.SearchButton, EventArgs.Empty))
        Assert.Empty(seen)
        Assert.StartsWith("0", lookups.RecordCountLabel.Text)
        lookups.Close()
    End Sub

    ' Each dialled contact is logged under the login user, its summary line as the disposition notes.
    <Fact>
    Public Sub ContactLogStoresTheCallUserAndTheSummary()
        SignIn()
        Ui.Sql("DELETE FROM tblcontact_receipt")
        Dim contacts As New App.Dialogs.cv
        contacts.IDBOX.Text = "7"
        contacts.PHONEBOX.Text = "5550101"
        contacts.PHONETYPEBOX.Text = "Cell"
        contacts.STATUSBOX.Text = "Open"
        contacts.LASTNOTEBOX.Text = "call back"
        contacts.DISPODATEBOX.Text = "2024-03-01"
        Ui.Run(Sub() Ui.Invoke(contacts, "log_"))
        Assert.Equal(1, Count("tblcontact_receipt", "root", "PHONE_NUMBER = '5550101' AND STATUS_DESCRIPTION = 'Open' AND CALL_USER = 'root' AND CALL_DIRECTION = 'outbound' AND DISPOSITION_NOTES LIKE 'Type: Cell | Phone: 5550101 | Dispo: 2024-03-01%'"))
    End Sub

    <Fact>
    Public Sub ManagerFormSavesTheOneManagerItRead()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F'), ('7', 'mgr2', 'Bob Ray', 'pw2', 'M')", "maumaudb")
        ClientManagement.ManagerData.LogNameBox.Text = "mgr1"
        Dim manager As App.Dialogs.ManagerForm = Open(Function() New App.Dialogs.ManagerForm)
        Assert.Equal("pw1", manager.MANAGERPASSWORDBOX.Text)
        manager.MANAGERPASSWORDBOX.Text = "newpw"
        Ui.Run(Sub() Ui.Invoke(manager, "ImageButton2_Click"))
        Assert.Equal("newpw", CStr(Ui.Sql("SELECT pword FROM maumaurp WHERE logname = 'mgr1'", "maumaudb")))
        Assert.Equal("pw2", CStr(Ui.Sql("SELECT pword FROM maumaurp WHERE logname = 'mgr2'", "maumaudb")))
    End Sub

    <Fact>
    Public Sub ManagerFormRefusesABlankBox()
        Ui.Sql("DELETE FROM maumaurp", "maumaudb")
        Ui.Sql("INSERT INTO maumaurp (bonusafter, logname, fullname, pword, sexman) VALUES ('5', 'mgr1', 'Ann Lee', 'pw1', 'F')", "maumaudb")
        ClientManagement.ManagerData.LogNameBox.Text = "mgr1"
        Dim manager As App.Dialogs.ManagerForm = Open(Function() New App.Dialogs.ManagerForm)
        manager.BONUSAFTERBOX.Text = ""
        Dim seen = Ui.Run(Sub() Ui.Invoke(manager, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("Required Field(s)", seen.First().Caption)
        Assert.Equal("5", CStr(Ui.Sql("SELECT bonusafter FROM maumaurp WHERE logname = 'mgr1'", "maumaudb")))
    End Sub

    <Fact>
    Public Sub ColumnsChosenInOptionsGoToTheCsv()
        Dim table As New DataTable
        For i As Integer = 0 To 15
            table.Columns.Add("c" & i)
        Next
        table.Rows.Add(Enumerable.Range(0, 16).Select(Function(i) CObj("v" & i)).ToArray())
        table.Rows.Add(Enumerable.Range(0, 16).Select(Function(i) CObj("w" & i)).ToArray())
        Dim options As New App.Dialogs.OptionsForm
        options.Column6Check.Checked = True
        Dim file As String = Path.Combine(Path.GetTempPath(), "options-" & Guid.NewGuid().ToString("N") & ".csv")
        Ui.Run(Sub() options.WriteCsv(file, table, -1))
        Dim lines = System.IO.File.ReadAllLines(file)
        Assert.Equal(3, lines.Length)
        Assert.Contains("v6", lines(1))
        Assert.DoesNotContain("v7", lines(1))
    End Sub

    <Fact>
    Public Sub SortSettingsLoadStopsAtItsHiddenConnection()
        SignIn()
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(New App.Dialogs.MainForm2, "MainForm2_Load", Nothing, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
    End Sub

End Class
