' The windows, handlers and timers that nothing opened, started or wired,
' each opened through the control that now joins it.

<Collection("ui")>
Public Class WindowOpenersTests

    ' Billing.MainForm as the licence gate's dispatch opens it (the gate itself stays in force).
    Private Shared Function OpenBilling() As Billing.MainForm
        SignIn()
        Dim billingForm As Billing.MainForm = Nothing
        Ui.Run(Sub()
                   billingForm = New Billing.MainForm
               End Sub)
        Return billingForm
    End Function

    Private Shared Function OpenedForm(Of T As Form)(ByVal seen As List(Of OpenedForm)) As T
        Return CType(seen.First(Function(o) o.TypeName = GetType(T).FullName).Form, T)
    End Function

    ' The payment plan (App.Ui.MainForm) stops in its constructor at ZipTextBox's hidden text: the
    ' digits reach its amount-in-words converter, whose word lists they overrun.
    <Fact>
    Public Sub BillingOpensThePaymentPlanWhichStopsAtItsHiddenAmountText()
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim ex = Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(billingForm.HelpButton, "OnClick", EventArgs.Empty))
        Assert.IsType(Of IndexOutOfRangeException)(ex.InnerException)
        Assert.Contains("App.Ui.MainForm..ctor", ex.InnerException.StackTrace)
        billingForm.Dispose()
    End Sub

    <Fact>
    Public Sub BillingOpensTheLogOfTheAccount()
        Ui.Sql("DELETE FROM Logs", "collections")
        Ui.Sql("INSERT INTO Logs (GUID_Client, Log_Entry, Date) VALUES ('K19', 'called back', '2024-01-02'), ('K20', 'other', '2024-01-03')", "collections")
        Dim billingForm As Billing.MainForm = OpenBilling()
        billingForm.NameTextBox.Text = "K19"
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm.CancelButton3, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Controls.LogViewerForm"))
        Assert.Equal("called back", OpenedForm(Of App.Controls.LogViewerForm)(seen).TextBox1.Text)
        billingForm.Dispose()
    End Sub

    ' The three windows that work on Billing's transaction list open from its Print menu.
    <Theory>
    <InlineData("ReportMenuItem", "App.Ui.PaymentForm", "UNPAID CUSTOMERS")>
    <InlineData("HelpMenuItem", "App.Ui.PaymentReportForm", "Import CASH Payments")>
    <InlineData("ExportMenuItem", "Activation.MainForm", "Transaction Processing")>
    Public Sub BillingsPrintMenuOpensTheTransactionListWindows(ByVal item As String, ByVal window As String, ByVal caption As String)
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim menuItem = CType(GetType(Billing.MainForm).GetProperty(item, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(billingForm), MenuItem)
        Dim seen = Ui.Run(Sub() menuItem.PerformClick(), Function(s) Ui.Opened(s, window))
        Assert.Equal(caption, seen.First(Function(o) o.TypeName = window).Caption)
        ' Disposing stops the window's timers (the cash import's first pass waits on one).
        seen.First(Function(o) o.TypeName = window).Form.Dispose()
        billingForm.Dispose()
    End Sub

    ' The loan fees window adds to the case's stored ledger row and writes each total into the
    ' column that names it.
    <Fact>
    Public Sub LoanFeesWriteEachTotalIntoItsOwnColumn()
        SignIn()
        Ui.Sql("DELETE FROM LEDGER", "collections")
        Ui.Sql("DELETE FROM col10base", "daltenix_userdata")
        Ui.Sql("INSERT INTO LEDGER (CASENO, AMOUNT, ATTORNEYFEES, NSFFEES, PENALTYFEES, MISCFEES) VALUES ('L1', '1', '2', '3', '4', '5')", "collections")
        App.Ui.ClaimStatusForm.ClaimId = "L1"
        ' Billing's entry handler points these at its boxes before the claim status opens (behind hidden values).
        For Each box In {"EntryTextBox71", "EntryTextBox32", "EntryTextBox33", "EntryTextBox34", "EntryTextBox35", "CityBox2", "EntryTextBox37", "BatchBox", "EmailBox2", "EntryTextBox41", "EntryTextBox42", "CategoryBox2"}
            GetType(Billing.MainForm).GetField(box).SetValue(Nothing, New TextBox)
        Next
        Dim fees As New App.Ui.LoanFeesForm
        Ui.Run(Sub() fees.Show())
        Ui.Run(Sub() Ui.Invoke(fees, "StartupTimer_Tick", fees, EventArgs.Empty))
        Ui.Run(Sub() Ui.Invoke(fees, "LoadDataTimer_Tick", fees, EventArgs.Empty))
        Assert.Equal("4|6|4|2", Ui.Sql("SELECT CONCAT_WS('|', ATTORNEYFEES, NSFFEES, PENALTYFEES, MISCFEES) FROM LEDGER WHERE TOTAL IS NOT NULL", "collections"))
        ' The cash entry is dated today and holds the amount and the balance after (both read from AMOUNT) in their columns.
        Assert.Equal(Date.Now.ToShortDateString & "|1|1", Ui.Sql("SELECT CONCAT_WS('|', TRANSDATE, AMOUNT, BALANCE) FROM col10base WHERE CASENO = 'L1'", "daltenix_userdata"))
        fees.Dispose()
        Ui.Sql("DELETE FROM LEDGER", "collections")
    End Sub

    ' The cash import reads the pending payments' idreference, which its hidden box shows.
    <Fact>
    Public Sub CashImportShowsTheIdReferenceOfThePendingPayment()
        Ui.Sql("DELETE FROM paymentdetails2", "billresults")
        Ui.Sql("INSERT INTO paymentdetails2 (idreference, cardnum, status) VALUES ('R7', '4111', '1')", "billresults")
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim menuItem = CType(GetType(Billing.MainForm).GetProperty("HelpMenuItem", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(billingForm), MenuItem)
        Dim seen = Ui.Run(Sub() menuItem.PerformClick(), Function(s) Ui.Opened(s, "App.Ui.PaymentReportForm"))
        Dim report = OpenedForm(Of App.Ui.PaymentReportForm)(seen)
        Assert.Equal("R7", report.SettingsBox2.Text)
        report.Dispose()
        billingForm.Dispose()
        Ui.Sql("DELETE FROM paymentdetails2", "billresults")
    End Sub

    ' Its delete button stays enabled once the list is empty: a click then removes nothing.
    <Fact>
    Public Sub CashImportDeleteOnAnEmptyListRemovesNothing()
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim menuItem = CType(GetType(Billing.MainForm).GetProperty("HelpMenuItem", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(billingForm), MenuItem)
        Dim report = OpenedForm(Of App.Ui.PaymentReportForm)(Ui.Run(Sub() menuItem.PerformClick(), Function(s) Ui.Opened(s, "App.Ui.PaymentReportForm")))
        Ui.Invoke(report, "DeleteImportError", report.DeleteRowButton2, EventArgs.Empty)
        Assert.Empty(Billing.MainForm.MainTable.Rows)
        report.Dispose()
        billingForm.Dispose()
    End Sub

    ' With the manual reference ticked, the cash export refuses a reference that is no number
    ' (the key filter lets dots through) before its save dialog, as its parse would throw later.
    <Fact>
    Public Sub CashExportRefusesAManualReferenceThatIsNoNumber()
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim menuItem = CType(GetType(Billing.MainForm).GetProperty("HelpMenuItem", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(billingForm), MenuItem)
        Dim seen = Ui.Run(Sub() menuItem.PerformClick(), Function(s) Ui.Opened(s, "App.Ui.PaymentReportForm"))
        Dim report = OpenedForm(Of App.Ui.PaymentReportForm)(seen)
        report.ManualReferenceCheckBox2.Checked = True
        report.ReferenceBox2.Text = "1.2.3"
        seen = Ui.Run(Sub() Ui.Invoke(report, "BeginImport", report.BrowseButton2, EventArgs.Empty))
        Assert.Equal("This is not a valid file.", seen.Single().Message)
        report.Dispose()
        billingForm.Dispose()
    End Sub

    ' Daily Run's report list opens a new record (MainForm4), which opens its connection picker.
    <Fact>
    Public Sub ReportListOpensTheNewRecordAndItsConnectionPicker()
        SignIn()
        Dim menu As New App.Login.MainMenuForm
        menu.Show()
        Dim seen = Ui.Run(Sub() Ui.Invoke(menu.SecondaryButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.ReportDialog"))
        Dim list = OpenedForm(Of App.Forms2.ReportDialog)(seen)
        seen = Ui.Run(Sub() Ui.Invoke(list.NewButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.MainForm4"))
        Dim record = OpenedForm(Of App.Forms2.MainForm4)(seen)
        seen = Ui.Run(Sub() Ui.Invoke(record.SecondaryButton2, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.ConnectionForm"))
        Assert.True(Ui.Opened(seen, "App.Forms2.ConnectionForm"))
        menu.Close()
    End Sub

    ' The data file check (MainForm3, which Tools' ValidateFile opens behind a hidden value): its
    ' Filter button runs RunFilter over the loaded record, lists what fails and opens MessageForm.
    ' Tools' import publishes its dropdowns, then stops at its hidden file filter; the check's own
    ' load stops at its grid's hidden column names, so the test hands it one loaded record.
    <Fact>
    Public Sub DataFileCheckFilterListsTheFailingRecordAndShowsTheMessage()
        SignIn()
        Dim tools As New App.Forms2.MainForm
        Ui.Run(Sub() tools.Show())
        Assert.ThrowsAny(Of Exception)(Sub() Ui.Invoke(tools, "RunImport", tools.ApplyButton, EventArgs.Empty))
        Dim check As New App.Forms2.MainForm3
        check.RefreshTimer2.Stop()
        Dim rows As New DataTable
        rows.Columns.Add("record")
        rows.Rows.Add("1")
        App.Forms2.MainForm3.LoadedData = rows
        check.ResultsGrid.DataSource = rows
        Ui.Run(Sub() check.Show())
        Dim seen = Ui.Run(Sub() Ui.Invoke(check.ConfirmButton, "OnClick", EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms2.MessageForm"))
        Assert.True(Ui.Opened(seen, "App.Forms2.MessageForm"))
        Assert.NotEmpty(check.ItemsList.Items)
        check.Close()
        tools.Close()
    End Sub

    ' MainForm2's StartTimer watches QueryBox, the box the client settings write their choice into.
    <Fact>
    Public Sub MemberRecordStartsTheReceiptSavesWhenItsQueryBoxAsksForThem()
        SignIn()
        Dim member As New App.Forms2.MainForm2
        ' Shown and drawn first, so that the refresh timer the query box starts can't come due while the window draws.
        Ui.Run(Sub() member.Show())
        Ui.Run(Sub() member.QueryBox.Text = "Single Payment", Function(s) Not member.OptionControl1.Visible)
        member.RefreshTimer.Stop()
        member.StartTimer.Stop()
        Assert.False(member.OptionControl1.Visible)
        member.Close()
    End Sub

    <Fact>
    Public Sub AccountsToolsMenuShowsTheProgramsTitleAndVersion()
        SignIn()
        Dim grids As App.Grids.MainForm = Nothing
        Ui.Run(Sub()
                   grids = New App.Grids.MainForm
                   Dim handle As IntPtr = grids.Handle
                   grids.Show()
               End Sub)
        Dim seen = Ui.Run(Sub() grids.ToolsMenuItem.PerformClick(), Function(s) Ui.Opened(s, "App.Controls.AboutDialog"))
        Dim about = OpenedForm(Of App.Controls.AboutDialog)(seen)
        Assert.NotEqual("", about.TitleLabel.Text)
        Assert.Equal("About " & about.TitleLabel.Text, about.Text)
        Assert.StartsWith("Version ", about.VersionLabel.Text)
        grids.Close()
    End Sub

End Class
