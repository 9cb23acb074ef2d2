' Issue 12: the jobs of App/Ui and Billing.

<Collection("ui")>
Public Class Issue12Tests

    ' The program's server login fills the shared login boxes that every job's connection reads.
    Private Shared Sub SignIn()
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UserNameBox.Text = Ui.User
        login.PasswordBox.Text = Ui.Password
        Ui.Invoke(login, "AttemptLogin")
    End Sub

    ' Billing.MainForm as built; its Load stops at the grid's hidden data member, so the jobs
    ' below run on the form the constructor gives (which already shows the day view).
    Private Shared Function OpenBilling() As Billing.MainForm
        SignIn()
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

End Class
