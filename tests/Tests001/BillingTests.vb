' The jobs of App/Ui and Billing.

<Collection("ui")>
Public Class BillingTests

    ' Billing.MainForm as built; its Load stops at the grid's hidden data member, so the jobs
    ' below run on the form the constructor gives (which already shows the day view).
    Private Shared Function OpenBilling() As Billing.MainForm
        Jobs.ServerSignIn()
        Dim billingForm As Billing.MainForm = Nothing
        Ui.Run(Sub()
                   billingForm = New Billing.MainForm
               End Sub)
        Return billingForm
    End Function

    <Fact>
    Public Sub DayViewListsThatDaysPaymentsAndRangeViewThoseBetweenTheDates()
        Ui.Sql("DELETE FROM tblpayment", "dbcollectmax")
        Ui.Sql("INSERT INTO tblpayment (AccountNo, TransDate, IdDelete) VALUES ('A1', '2024-03-05', 1), ('A2', '2024-03-05', 0), ('A3', '2024-03-06', 1), ('A4', '2024-04-01', 1)", "dbcollectmax")
        Dim billingForm As Billing.MainForm = OpenBilling()

        billingForm.DateTimePicker1.Value = New Date(2024, 3, 5)
        Ui.Run(Sub() billingForm.RadioButton2.Checked = True)
        Ui.Run(Sub() billingForm.RadioButton1.Checked = True)
        Assert.Equal({"A1"}, Billing.MainForm.MainTable.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("AccountNo"))).ToArray())

        billingForm.StartDatePicker.Value = New Date(2024, 3, 1)
        billingForm.EndDatePicker.Value = New Date(2024, 3, 31)
        Ui.Run(Sub() billingForm.RadioButton2.Checked = True)
        Assert.Equal({"A1", "A2", "A3"}, Billing.MainForm.MainTable.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("AccountNo"))).OrderBy(Function(a) a).ToArray())
        billingForm.Dispose()
    End Sub

    <Fact>
    Public Sub SaveWithABlankCodeAsksForTheTransactionCode()
        Dim billingForm As Billing.MainForm = OpenBilling()
        billingForm.EmailTextBox.Text = ""
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm, "HandleSaveClick", billingForm.SubmitButton2, EventArgs.Empty), Function(s) s.Count > 0)
        Assert.Equal("Transaction Code", seen.First().Message)
        billingForm.Dispose()
    End Sub

    <Fact>
    Public Sub LateFeeRecomputesTheBalanceAndWritesItToVascua()
        Ui.Sql("DELETE FROM vascua", "collectionsmax")
        Ui.Sql("INSERT INTO vascua (VEDOCCON, VEREC1MT, VEREC2MT, VEREC3MT, VESALDGRD) VALUES ('ACC1', 0, 0, 0, 0), ('ACC2', 0, 0, 0, 0)", "collectionsmax")
        Dim billingForm As Billing.MainForm = OpenBilling()
        billingForm.NameTextBox.Text = "ACC1"
        billingForm.SearchTextBox.Text = "1000"
        billingForm.TotalBox.Text = "30"
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm, "OnOpenRecordClick", billingForm.SubmitButton, EventArgs.Empty), Function(s) Ui.Opened(s, "Billing.FeeSummaryForm"))
        Dim summary = seen.Single(Function(o) o.TypeName = "Billing.FeeSummaryForm").Form
        seen = Ui.Run(Sub() Ui.Invoke(summary, "ActionButton6_Click", Nothing, EventArgs.Empty), Function(s) Ui.Opened(s, "Billing.CalculatorForm"))
        Dim lateFee = CType(seen.Single(Function(o) o.TypeName = "Billing.CalculatorForm").Form, Billing.CalculatorForm)
        lateFee.TextBox1.Text = "50"
        Ui.Run(Sub() Ui.Invoke(lateFee, "ImageButton1_Click"))
        Assert.Equal("1,020.00", Billing.FeeSummaryForm.SharedCurrentBalance.Text)
        Assert.Equal("1020", billingForm.SearchTextBox.Text)
        Assert.Equal(1020D, CDec(Ui.Sql("SELECT VEREC1MT FROM vascua WHERE VEDOCCON = 'ACC1' AND VEREC2MT = 1020 AND VEREC3MT = 1020 AND VESALDGRD = 50", "collectionsmax")))
        Assert.Equal(0D, CDec(Ui.Sql("SELECT VEREC1MT FROM vascua WHERE VEDOCCON = 'ACC2'", "collectionsmax")))
        billingForm.Dispose()
    End Sub

    <Fact>
    Public Sub DetailDialogAndPaymentRecordsStopAtTheActivationCheck()
        Dim billingForm As Billing.MainForm = OpenBilling()
        Dim seen = Ui.Run(Sub() Ui.Invoke(billingForm.PrintButton, "OnClick", EventArgs.Empty), Function(s) s.Count > 0)
        Assert.Equal({"Activation.ActivationForm"}, seen.Select(Function(o) o.TypeName).ToArray())
        seen = Ui.Run(Sub() Ui.Invoke(billingForm.ResetButton2, "OnClick", EventArgs.Empty), Function(s) s.Count > 0)
        Assert.Equal({"Activation.ActivationForm2"}, seen.Select(Function(o) o.TypeName).ToArray())
        billingForm.Dispose()
    End Sub

    ' Late fee: a lone dot passes the key filter; it is refused with the message, not converted.
    <Fact>
    Public Sub LateFeeRefusesADotAlone()
        Jobs.SignIn()
        Billing.MainForm.EntryTextBox35 = New TextBox With {.Text = "30"}
        Billing.MainForm.ContactBox2 = New TextBox With {.Text = "1000"}
        Dim lateFee As New Billing.CalculatorForm
        lateFee.TextBox1.Text = "."
        Dim seen = Ui.Run(Sub() Ui.Invoke(lateFee, "ImageButton1_Click"), Function(s) s.Count > 0)
        Assert.Equal("Ingrese algun numero diferente a cero", seen.First().Message)
        Assert.Equal("1000", Billing.MainForm.ContactBox2.Text)
    End Sub

    ' Penalty fee: the amount paid and the new balance (1000 - 20 + 35) go to their own columns.
    <Fact>
    Public Sub PenaltyFeeStoresTheAmountPaidAndTheNewBalance()
        Jobs.SignIn()
        Ui.Sql("DELETE FROM cms_customer_pay")
        Ui.Sql("INSERT INTO cms_customer_pay (paid_im) VALUES ('ACC1')")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "ACC1"}
        Billing.MainForm.EntryTextBox37 = New TextBox With {.Text = "20"}
        Billing.MainForm.ContactBox2 = New TextBox With {.Text = "1000"}
        Billing.FeeSummaryForm.SharedPenaltyFees = New TextBox
        Billing.FeeSummaryForm.SharedCurrentBalance = New TextBox
        Dim penalty As New Billing.ChangeForm
        Ui.Run(Sub() penalty.Show(), Function(s) True)
        penalty.TextBox1.Text = "35"
        Ui.Run(Sub() Ui.Invoke(penalty, "ImageButton1_LinkClicked"))
        Assert.Equal(1, Count("cms_customer_pay", "root", "paid_im = 'ACC1' AND ast_note = '35' AND paid_amt_paid = '35' AND ast_bal = '1015'"))
        penalty.Close()
    End Sub

    ' Display Options (App.Ui.LauncherForm; the claim window's Button1 points the shared box at its
    ' FIREBOX, then opens it): "Set as Default" clears the other boxes, and Connect hands on "ALL".
    <Fact>
    Public Sub DisplayOptionsSetAsDefaultHandsOnAll()
        App.Ui.ClaimStatusForm.SelectedTextBox = New TextBox
        Dim options = Jobs.Open(Function() New App.Ui.LauncherForm)
        options.ManualEntryCheckBox.Checked = True
        Ui.Run(Sub() Ui.Invoke(options.ConnectButton, "OnClick", EventArgs.Empty))
        Assert.Equal("ALL", App.Ui.ClaimStatusForm.SelectedTextBox.Text)
        options.Close()
    End Sub

    ' A sort choice is saved in FILES\user11.config, so the options open with it ticked next time.
    <Fact>
    Public Sub DisplayOptionsKeepTheSortChoiceForTheNextOpening()
        Dim folder As String = IO.Path.Combine(Application.StartupPath, "FILES")
        If IO.Directory.Exists(folder) Then IO.Directory.Delete(folder, True)
        App.Ui.ClaimStatusForm.SelectedTextBox = New TextBox
        Dim options = Jobs.Open(Function() New App.Ui.LauncherForm)
        options.AutoConnectCheckBox.Checked = True
        Ui.Run(Sub() Ui.Invoke(options.ConnectButton, "OnClick", EventArgs.Empty))
        options.Close()
        Dim again = Jobs.Open(Function() New App.Ui.LauncherForm)
        Assert.True(again.AutoConnectCheckBox.Checked)
        Assert.False(again.ReuseCredentialsCheckBox.Checked)
        again.Close()
    End Sub

End Class
