' Dialogs.RecordForm opened from the card payment window it records,
' the Details-tab clusters' saves past the boxes their openers now point, and the tables they need.

<Collection("ui")>
Public Class CardRecordAndDetailsSaveTests

    <Fact>
    Public Sub CardPaymentRecordShowsTheCardBoxes()
        Login()
        Dim card As New Dialogs.MainForm
        card.Show()
        card.TextBox1.Text = "4111111111111111"
        card.InputTextBox.Text = "07"
        Dim shown As String = Nothing
        Dim seen = Drive(Sub() card.RecordButton.PerformClick(), "Dialogs.RecordForm",
                         Sub(f)
                             Dim r = CType(f, Dialogs.RecordForm)
                             shown = r.TextBox1.Text & "/" & r.MonthBox.Text & "/" & r.TextBox10.Text
                         End Sub)
        card.Hide()
        Assert.Equal("4111111111111111/07/" & Ui.User, shown)
    End Sub

    <Fact>
    Public Sub CardPaymentRecordWithoutAnAmountAsksForIt()
        Login()
        Dim card As New Dialogs.MainForm
        card.Show()
        card.TextBox1.Text = "4111111111111111"
        Dim seen = Drive(Sub() card.RecordButton.PerformClick(), "Dialogs.RecordForm",
                         Sub(f) CType(f, Dialogs.RecordForm).ImageButton1.PerformClick())
        card.Hide()
        Assert.Contains(seen, Function(o) o.Message = "Please enter an amount.")
    End Sub

    <Fact>
    Public Sub FirstLettersPaymentSaveRunsToTheDatabase()
        Ui.Sql("INSERT INTO CUSTOMERS (name, COMPANY, PASSWORD) VALUES ('Ann', 'Acme', 'PAY')", "brirorix")
        Dim customer As String = (Now.Ticks Mod 1000000000000L).ToString()
        Ui.Sql("INSERT INTO customers (FIRSTPAYMENTAMOUNT, SUBSECUENTPAYMENTS, id) VALUES ('0', '0', '" & customer & "')")
        Dim main = OpenDetails(NewId("FL"))
        main.TextSlot01.Text = customer
        main.TextSlot04.Text = "Acme" : main.TextSlot09.Text = "a@b.c" : main.PasswordBox.Text = "1 Main St" : main.PhoneBox2.Text = "555"
        Dim seen As List(Of OpenedForm)
        ' As the start does, an exception is reported and the window goes on (the letters window's
        ' Load stops at its texts, declared empty).
        Dim reports As New List(Of Exception)
        Dim onError As Threading.ThreadExceptionEventHandler = Sub(s, e) reports.Add(e.Exception)
        AddHandler Application.ThreadException, onError
        Try
            seen = Drive(Sub() main.FirstLettersButton.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                {"Payments.LetterForm", Sub(f) CType(f, Payments.LetterForm).OpenButton.PerformClick()},
                {"Payments.DataEntryForm", Sub(f) CType(f, Payments.DataEntryForm).SaveButton.PerformClick()},
                {"Payments.PaymentForm2", Sub(f)
                                              Dim p = CType(f, Payments.PaymentForm2)
                                              p.PaymentNumberBox.Text = "100" : p.PaymentAmountBox.Text = "50" : p.FirstPaymentAmountBox.Text = "3"
                                              p.SaveButton.PerformClick()
                                          End Sub}})
        Finally
            RemoveHandler Application.ThreadException, onError
            main.Hide()
        End Try
        Assert.True(Ui.Opened(seen, "Payments.PaymentForm2"))
        ' The save updates the customer's payments and records the change.
        Assert.Equal("50/100", CStr(Ui.Sql("SELECT CONCAT(FIRSTPAYMENTAMOUNT, '/', SUBSECUENTPAYMENTS) FROM customers WHERE id = '" & customer & "'")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM customershistory WHERE CUSTOMERS_NUMBER = '" & customer & "'"))
    End Sub

    <Fact>
    Public Sub SecondCoDebtorSaveWritesItsColumns()
        Dim id As String = NewId("C2")
        Ui.Sql("INSERT INTO codebtor (USERID) VALUES ('" & id & "')", "sys")
        Dim main = OpenDetails(id)
        Try
            Drive(Sub() main.CoBorrowerButton.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                {"App.Placeholder.CoBorrowerForm", Sub(f)
                                                       Dim c = CType(f, App.Placeholder.CoBorrowerForm)
                                                       c.CoBorrower2FirstName.Text = "Bea"
                                                       c.Button6.PerformClick()
                                                   End Sub},
                {"App.Placeholder.Borrower2Dialog", Sub(f) CType(f, App.Placeholder.Borrower2Dialog).SaveButton.PerformClick()}})
        Finally
            main.Hide()
        End Try
        Assert.Equal("Bea", Ui.Sql("SELECT CODEBTOR2FIRSTNAME FROM codebtor WHERE USERID = '" & id & "'", "sys"))
    End Sub

End Class
