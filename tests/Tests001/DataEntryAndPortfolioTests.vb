' The jobs of DataEntry, DataEntryApp, ClientManagement and PortfolioApp.

<Collection("ui")>
Public Class DataEntryAndPortfolioTests

    <Fact>
    Public Sub AdminRecordEntrySaveInsertsOneRowPerTickedBox()
        ServerSignIn()
        Ui.Sql("DELETE FROM information_correspondence_form", "DATABASE_NAME")
        Ui.Sql("INSERT INTO information_correspondence_form (form_id, form_name, form_owner, record_owner, name) VALUES ('F1', 'Form one', 'Owner, One', 'OWN', 'Owner, One')", "DATABASE_NAME")
        Ui.Sql("DELETE FROM ePayments", "collectionsdb")
        Ui.Sql("DELETE FROM cxpPagoSocios", "collectionsdb")

        Dim entry As New DataEntryApp.DebtEntryForm
        Ui.Run(Sub() entry.Show(), Function(s) True)
        Assert.Equal("Owner, One", CStr(entry.ComboBoxOne.SelectedValue))
        ' The owner's timer refills the second list with that owner's forms.
        Ui.Run(Sub() entry.ComboBoxOne.SelectedIndex = 0, Function(s) entry.ComboBoxTwo.Items.Count > 0)
        Assert.Equal("Owner, One", CStr(entry.ComboBoxTwo.SelectedValue))

        entry.RadioButtonTwo.Checked = True
        entry.CheckBoxThree.Checked = True
        entry.InterestPercentageBox.Text = "12"
        entry.CheckBoxFour.Checked = True
        entry.ContingencyAmountBox.Text = "300"
        Dim seen = Ui.Run(Sub() entry.ImageButtonOne.PerformClick(), Function(s) s.Any(Function(o) o.Message IsNot Nothing))

        Assert.Equal(1, Count("ePayments", "collectionsdb", "PaymentNum = 'Owner, One' AND TxNum = 'Owner, One'"))
        Assert.Equal(1, Count("cxpPagoSocios", "collectionsdb", "Aprobacion = '300'"))
        Assert.False(entry.Visible)
        entry.Close()
    End Sub

    <Fact>
    Public Sub AdminRecordEntryStopsAtTheFirstEmptyTickedBox()
        ServerSignIn()
        Ui.Sql("DELETE FROM ePayments", "collectionsdb")
        Dim entry As New DataEntryApp.DebtEntryForm
        Ui.Run(Sub() entry.Show(), Function(s) True)
        entry.RadioButtonTwo.Checked = True
        entry.CheckBoxThree.Checked = True
        entry.InterestPercentageBox.Text = " "
        Dim seen = Ui.Run(Sub() entry.ImageButtonOne.PerformClick(), Function(s) s.Any(Function(o) o.Message IsNot Nothing))
        Assert.Equal("Past Due Balance", seen.Single(Function(o) o.Message IsNot Nothing).Caption)
        Assert.Equal(0, Count("ePayments", "collectionsdb"))
        entry.Close()
    End Sub

    <Fact>
    Public Sub AdminRecordEntrySaveWritesThePayeeAuthorisationsAndTheBillingRow()
        ServerSignIn()
        Ui.Sql("DELETE FROM information_correspondence_form", "DATABASE_NAME")
        Ui.Sql("INSERT INTO information_correspondence_form (form_id, form_name, form_owner, record_owner, name) VALUES ('F1', 'Form one', 'Owner, One', 'OWN', 'Owner, One')", "DATABASE_NAME")
        Ui.Sql("DELETE FROM org_user_screenauth", "orgadminMF")
        Ui.Sql("DELETE FROM org_user_roleauth", "orgadminMF")
        Ui.Sql("DELETE FROM billdistrib", "altaria_SubscriptionMF")
        Dim entry As New DataEntryApp.DebtEntryForm
        Ui.Run(Sub() entry.Show(), Function(s) True)
        Ui.Run(Sub() entry.ComboBoxOne.SelectedIndex = 0, Function(s) entry.ComboBoxTwo.Items.Count > 0)

        entry.RadioButtonTwo.Checked = True
        entry.CheckBoxTwo.Checked = True
        entry.CheckBoxNine.Checked = True
        entry.MakePayableToNameBox.Text = "Acme"
        entry.MakePayableToAddressBox.Text = "1 Main St"
        entry.MakePayableToCityBox.Text = "Austin"
        entry.MakePayableToStateBox.Text = "TX"
        entry.MakePayableToZipBox.Text = "2024-01-05"
        entry.CheckBoxEight.Checked = True
        Ui.Run(Sub() entry.ImageButtonOne.PerformClick(), Function(s) s.Any(Function(o) o.Message IsNot Nothing))

        Assert.Equal(1, Count("org_user_screenauth", "orgadminMF", "Company_Code = 'Owner, One' AND Org_Code = 'Acme'"))
        Assert.Equal(1, Count("org_user_roleauth", "orgadminMF", "Company_Code = 'Owner, One' AND Org_Code = 'Acme'"))
        Assert.Equal("Owner, One", CStr(Ui.Sql("SELECT UserInit FROM billdistrib", "altaria_SubscriptionMF")))
        entry.Close()
    End Sub

    <Fact>
    Public Sub PortfolioReassignsTheAccountAndLogsTheAssignment()
        ServerSignIn()
        Ui.Sql("DELETE FROM collection", "collections")
        Ui.Sql("DELETE FROM portfolioaccount", "collections")
        Ui.Sql("DELETE FROM assignmenthistory", "collections")
        Ui.Sql("INSERT INTO collection (assignedto, CollectionName, manager) VALUES ('bob', 'North', 'ann')", "collections")
        Ui.Sql("INSERT INTO portfolioaccount (accountid, AccountNumber, assignedto) VALUES ('A1', '1001', 'old')", "collections")

        Dim portfolio As New PortfolioApp.PortfolioForm
        Ui.Run(Sub() portfolio.Show(), Function(s) True)
        Assert.Equal("A1", portfolio.AccountIdBox.Text)
        portfolio.ActiveCheck.Checked = True
        portfolio.StatusCombo.SelectedIndex = 0
        Ui.Run(Sub() portfolio.SearchButton.PerformClick(), Function(s) True)

        Assert.Equal("bob", CStr(Ui.Sql("SELECT assignedto FROM portfolioaccount WHERE accountid = 'A1'", "collections")))
        Assert.Equal("North", CStr(Ui.Sql("SELECT AccountCollector FROM portfolioaccount WHERE accountid = 'A1'", "collections")))
        Assert.Equal(1, Count("assignmenthistory", "collections", "accountid = 'A1' AND assignedto = 'bob'"))
        portfolio.Close()
    End Sub

    <Fact>
    Public Sub UserAccessProfileListsGroupsAndCreditorsAndSavesThroughTheProcedure()
        ServerSignIn()
        Ui.Sql("DELETE FROM groups", "collectionsmax")
        Ui.Sql("DELETE FROM creditorlist", "collectionsmax")
        Ui.Sql("DELETE FROM users", "collectionsmax")
        Ui.Sql("INSERT INTO users (Login, LogRecID) VALUES ('amy', '7')", "collectionsmax")
        Ui.Sql("INSERT INTO groups (groupID, GroupName, LogRecID) VALUES ('1', 'Legal', '7')", "collectionsmax")
        Ui.Sql("INSERT INTO creditorlist (creditorid, CreditorName) VALUES ('9', 'Acme Bank')", "collectionsmax")
        Dim profile As New DataEntryApp.LoanCalculatorForm
        Ui.Run(Sub() profile.Show(), Function(s) True)
        Assert.Equal("Legal", profile.ComboBox5.Text)
        Assert.Equal("Acme Bank", profile.ComboBox6.Text)

        ' Save calls UserAccessProfileSP for the chosen user, then reloads the profiles.
        Ui.Sql("DELETE FROM UserAccessProfile", "collectionsmax")
        Ui.Run(Sub() Ui.Invoke(profile, "ImageButton1_Click"), Function(s) True)
        Assert.Equal(1, Count("UserAccessProfile", "collectionsmax", "LoginID = '" & CStr(profile.ComboBox1.SelectedValue) & "'"))
        Assert.Equal(1, DataEntryApp.SourceControls.DataSet1.Tables(0).Rows.Count)
        profile.Close()
    End Sub

    <Fact>
    Public Sub ClientEditorSavesEachBoxToItsOwnColumn()
        ServerSignIn()
        Ui.Sql("DELETE FROM client_tbl", "collections")
        Ui.Sql("INSERT INTO client_tbl (username_txt, clientname_txt, clientstreet_txt, clientaddress1_txt, clientcity_txt, clientzip_txt, clientcontactperson_txt, clientnotes_txt) VALUES ('u', 'Acme', '1 Main St', 'Suite 2', 'Springfield', '12345', 'Joe', 'pays late')", "collections")
        DataEntryApp.DataCache.SelectedClientBox.Text = "Acme"
        Dim editor As New ClientManagement.ClientEntryForm
        Ui.Run(Sub() editor.Show(), Function(s) True)
        Assert.Equal("Springfield", editor.CityBox.Text)
        editor.CityBox.Text = "Shelbyville"
        Ui.Run(Sub() editor.SaveButton.PerformClick(), Function(s) True)
        Assert.Equal("Shelbyville", CStr(Ui.Sql("SELECT clientcity_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        Assert.Equal("1 Main St", CStr(Ui.Sql("SELECT clientstreet_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        Assert.Equal("Suite 2", CStr(Ui.Sql("SELECT clientaddress1_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        Assert.Equal("12345", CStr(Ui.Sql("SELECT clientzip_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        ' The owner and the notes are kept, not overwritten with the client name and the zip.
        Assert.Equal("u", CStr(Ui.Sql("SELECT username_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
        Assert.Equal("pays late", CStr(Ui.Sql("SELECT clientnotes_txt FROM client_tbl WHERE clientname_txt = 'Acme'", "collections")))
    End Sub

    Private Shared Function OpenPayments() As DataEntry.ExportForm
        Ui.Sql("DELETE FROM clientstbl", "QUANOVANACCOUNTS")
        Ui.Sql("DELETE FROM leadstbl", "QUANOVANACCOUNTS")
        Ui.Sql("DELETE FROM detailpaymenttbl", "QUANOVANACCOUNTS")
        Ui.Sql("DELETE FROM paymenttbl", "QUANOVANACCOUNTS")
        Ui.Sql("INSERT INTO clientstbl (ClientNumber, businessname, businessnumber, State) VALUES ('C1', 'Biz', '77', 'TX'), ('C2', 'Other', '88', 'TX')", "QUANOVANACCOUNTS")
        Ui.Sql("INSERT INTO leadstbl (ID, ClientNumber, BusinessLocation) VALUES (1, 'C1', 'TX'), (2, 'C2', 'TX')", "QUANOVANACCOUNTS")
        Ui.Sql("INSERT INTO detailpaymenttbl (Name, ACHNumber, Reference, LeadID, State) VALUES ('Ann', '111', '222', 1, 'TX'), ('Bo', '333', '444', 2, 'TX')", "QUANOVANACCOUNTS")
        Ui.Sql("INSERT INTO paymenttbl VALUES ('111', '222'), ('333', '444')", "QUANOVANACCOUNTS")
        Dim payments As New DataEntry.ExportForm
        payments.Show()
        Return payments
    End Function

    <Fact>
    Public Sub PaymentsListsAClientsRowsAndExportsThemToExcel()
        ServerSignIn()
        Dim payments = OpenPayments()
        payments.ClientBox.Text = "Biz"
        payments.PortfolioBox.Text = "77"
        Ui.Run(Sub() Ui.Invoke(payments, "LoadSourceData", Nothing, EventArgs.Empty), Function(s) True)
        Assert.Equal({"Ann"}, DataEntry.ExportForm.MainTable.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Name"))))
        Assert.Same(DataEntry.ExportForm.MainTable, payments.DataGrid1.DataSource)
        Assert.Equal("1 Records Found", payments.CounterLabel.Text)

        Dim saved As String = IO.Path.Combine(IO.Path.GetTempPath(), "payments-export.xls")
        IO.File.Delete(saved)
        DataEntry.ExportForm.ExportFilePath = saved
        ' The conversion runs on a timer tick; an error there goes to the thread-exception handling.
        Dim tickError As Exception = Nothing
        Dim handler As System.Threading.ThreadExceptionEventHandler = Sub(o, a) tickError = a.Exception
        AddHandler Application.ThreadException, handler
        Dim seen As List(Of OpenedForm)
        Try
            seen = Ui.Run(Sub() Ui.Invoke(payments, "OnStartClick", Nothing, EventArgs.Empty), Function(s) tickError IsNot Nothing OrElse s.Any(Function(o) o.Message IsNot Nothing))
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Assert.Null(tickError)
        Assert.Equal("Export to Excel is Complete", seen.Single(Function(o) o.Message IsNot Nothing).Message)
        Assert.True(IO.File.Exists(saved))
        payments.Close()
    End Sub

    <Fact>
    Public Sub PaymentsImportStopsAtTheEmptyConnectionOfThePosting()
        ServerSignIn()
        Dim payments = OpenPayments()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), "payments-import.txt")
        IO.File.WriteAllText(file, "DonorID" & vbTab & "First_Name" & vbTab & "Last_Name" & vbTab & "SSN" & vbTab & "Sex" & vbLf & "9" & vbTab & "MISSING" & vbTab & "Lee" & vbTab & "123" & vbTab & "F" & vbLf)
        payments.TabControl1.SelectedTab = payments.TabPage2
        payments.FileDialog.FileName = file
        Ui.Invoke(payments, "OnProgressComplete", Nothing, EventArgs.Empty)
        Assert.Equal("MISSING", payments.NEWADDRESSFLAGBOX.Text)
        Dim stopped = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(payments, "OnRunClick", Nothing, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(stopped.InnerException)
        Assert.Contains("SaveRecordWithFields", stopped.InnerException.StackTrace)
        payments.Close()
    End Sub

    <Fact>
    Public Sub AdminReceiptsStopAtTheHiddenConnectionOfTheirLoad()
        ServerSignIn()
        Dim loadError As Exception = Nothing
        Dim handler As System.Threading.ThreadExceptionEventHandler = Sub(o, a) loadError = a.Exception
        AddHandler Application.ThreadException, handler
        Try
            Dim receipts As New DataEntryApp.MainForm2
            Ui.Run(Sub() receipts.Show(), Function(s) True)
        Finally
            RemoveHandler Application.ThreadException, handler
        End Try
        Assert.IsType(Of ArgumentException)(loadError)
        Assert.Contains("MainForm2_Load", loadError.StackTrace)
    End Sub

    <Fact>
    Public Sub StartupInfoShowsTheActiveDatabase()
        App.Controls.AppState.ActiveDatabase = "collections"
        Dim info As New ClientManagement.StartupForm
        Ui.Run(Sub() info.Show(), Function(s) True)
        Assert.Equal("collections", info.SubtitleLabel.Text)
        info.Close()
    End Sub

    <Fact>
    Public Sub FeePostingUpdatesTheInvoiceAndWritesTheTotalsBack()
        ServerSignIn()
        Ui.Sql("DELETE FROM ven", "customers")
        Ui.Sql("INSERT INTO ven (Factura, CobranzaCapital, SaldoCapital) VALUES ('F1', 0, 0)", "customers")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "F1"}
        Billing.MainForm.EntryTextBox41 = New TextBox With {.Text = "100"}
        Billing.MainForm.ContactBox2 = New TextBox With {.Text = "500"}
        Billing.FeeSummaryForm.SharedAdvancedFees = New TextBox
        Billing.FeeSummaryForm.SharedCurrentBalance = New TextBox
        Dim posting As New DataEntry.BillingForm
        Ui.Run(Sub() posting.Show(), Function(s) True)
        posting.GetAmountBox.Text = "150"
        Ui.Run(Sub() Ui.Invoke(posting, "ImageButton1_Click"), Function(s) True)
        Assert.Equal(550D, CDec(Ui.Sql("SELECT CobranzaCapital FROM ven WHERE Factura = 'F1'", "customers")))
        Assert.Equal(150D, CDec(Ui.Sql("SELECT SaldoCapital FROM ven WHERE Factura = 'F1'", "customers")))
        Assert.Equal("550", Billing.MainForm.ContactBox2.Text)
        posting.Close()
    End Sub

    <Fact>
    Public Sub ClientSettingsUpdateTheClientAndReloadTheList()
        ServerSignIn()
        Ui.Sql("DELETE FROM CMAD_ClientData", "CMSDB")
        Ui.Sql("INSERT INTO CMAD_ClientData (CLIENTNUM, NICKNAME, compare_nickname, CITY) VALUES ('1', 'Old', 'acme', 'Dallas')", "CMSDB")
        App.Login.SessionState.DialogBox1 = ""
        App.Forms2.DataContext.DialogBox1 = ""
        Dim editor As New ClientManagement.ClientEntryForm2
        Ui.Run(Sub() editor.Show(), Function(s) True)
        editor.ClientNameBox.Text = "acme"
        editor.NicknameBox.Text = "Acme Co"
        editor.ClientCityBox.Text = "Austin"
        Ui.Run(Sub() Ui.Invoke(editor, "CancelButton_Click"), Function(s) True)
        Assert.Equal("Austin", CStr(Ui.Sql("SELECT CITY FROM CMAD_ClientData WHERE compare_nickname = 'acme'", "CMSDB")))
        Assert.Equal("Acme Co", CStr(DataEntryApp.DataCache.ClientDataSet.Rows(0)("NICKNAME")))
        editor.Close()
    End Sub

    ' The payment entry saves the amount, the date and the comments into their own columns.
    <Fact>
    Public Sub PaymentEntrySavesTheAmountDateAndComments()
        ServerSignIn()
        Ui.Sql("DELETE FROM ScheduleDatePulldown", "vallarex")
        Ui.Sql("INSERT INTO ScheduleDatePulldown (PaymentAmt) VALUES ('0')", "vallarex")
        Ui.Sql("DELETE FROM account", "vallarex")
        Ui.Sql("INSERT INTO account (AccountName) VALUES ('Acme')", "vallarex")
        Dim entry As New ClientManagement.DebtEntryForm2
        Ui.Run(Sub() entry.Show(), Function(s) True)
        entry.PortfolioBox.Text = "150"
        entry.DatePicker.Value = New Date(2024, 3, 7)
        entry.CommentsBox.Text = "called"
        Ui.Run(Sub() Ui.Invoke(entry, "SaveButton_Click"))
        Assert.Equal(1, Count("ScheduleDatePulldown", "vallarex", "PaymentAmt = '150' AND PaymentDt = '2024-3-7' AND Notes = 'called'"))
        entry.Close()
    End Sub

End Class
