' RegionBox, CityBox, DateBox: the co-debtor's "Automatic", the letters window's settlement
' and own save, and the group window behind the gate read the main window's boxes in those fields'
' places, as their openers now point them.

<Collection("ui")>
Public Class AutomaticAndSettlementTests

    ' The main window on the account, its Details tab forward, with the boxes bound in the order of
    ' RegionBox, CityBox and DateBox (MainForm.AccountLoad.vb) filled, each with the account in it.
    Private Shared Function OpenMain(ByVal account As String) As Dialer.MainForm
        Dim main = OpenDetails(account)
        main.SeventhBox.Text = account & "N" : main.ModeBox.Text = account & "S" : main.SourceBox.Text = account & "D"
        Return main
    End Function

    ' As OpenMain, with a letters customer of the given type for the account and the customer boxes
    ' First Letters' Open asks for filled.
    Private Shared Function OpenLetters(ByVal account As String, ByVal customerType As String) As Dialer.MainForm
        Ui.Sql("INSERT INTO CUSTOMERS (name, COMPANY, PASSWORD) VALUES ('Ann', '" & account & "', '" & customerType & "')", "brirorix")
        Dim main = OpenMain(account)
        main.TextSlot04.Text = "Acme" : main.TextSlot09.Text = "a@b.c" : main.PasswordBox.Text = "1 Main St" : main.PhoneBox2.Text = "555"
        Return main
    End Function

    ' In the letters window's customer list the user picks the account's customer and saves.
    Private Shared Sub SaveCustomer(ByVal f As Form, ByVal company As String)
        Dim d = CType(f, Payments.DataEntryForm)
        Dim table = CType(d.DataGrid.DataSource, DataTable)
        d.DataGrid.CurrentRowIndex = table.Rows.IndexOf(table.Select("COMPANY = '" & company & "'")(0))
        d.SaveButton.PerformClick()
    End Sub

    ' A new account with a co-debtor: its Credit Bureau → Automatic, saved with the given first
    ' payment amount.
    Private Shared Function Automatic(ByVal account As String, ByVal firstAmount As String) As List(Of OpenedForm)
        Ui.Sql("INSERT INTO Accounts (Case_No, CODEBTOR1FIRSTNAME, CODEBTOR1LASTNAME, CODEBTOR1ADDRESS, CODEBTOR1CITY, CODEBTOR1STATE, CODEBTOR1ZIP) VALUES ('" & account & "', 'Ann', 'Lee', '1 Main St', 'Ogdenville', 'OR', '97000')")
        Dim main = OpenMain(account)
        Try
            Return Press(main, main.CoBorrowerButton, New Dictionary(Of String, Action(Of Form)) From {
                {"App.Placeholder.CoBorrowerForm", Sub(f) CType(f, App.Placeholder.CoBorrowerForm).Button7.PerformClick()},
                {"Payments.RecordEntryForm", Sub(f) CType(f, Payments.RecordEntryForm).AutomaticButton.PerformClick()},
                {"Payments.LoanCalculatorForm", Sub(f)
                                                    Dim c = CType(f, Payments.LoanCalculatorForm)
                                                    c.PAYMENTNUMBERBOX.Text = "3" : c.PAYMENTAMOUNTBOX.Text = firstAmount : c.FIRSTPAYMENTAMOUNTBOX.Text = "23.50"
                                                    c.ImageButton1.PerformClick()
                                                End Sub}})
        Finally
            Ui.Sql("DELETE FROM Accounts WHERE Case_No = '" & account & "'")
        End Try
    End Function

    ' First Letters' Open for a MONITOR customer of the account, through the customer list's save to
    ' SettlementForm2, saved with the given amount; the letters window goes to the given step once
    ' its Open has returned.
    Private Shared Function SettleLetters(ByVal account As String, ByVal amount As String, ByVal opened As Action(Of Payments.LetterForm)) As List(Of OpenedForm)
        Dim main = OpenLetters(account, "MONITOR")
        Try
            Return Press(main, main.FirstLettersButton, New Dictionary(Of String, Action(Of Form)) From {
                {"Payments.LetterForm", Sub(f)
                                            CType(f, Payments.LetterForm).OpenButton.PerformClick()
                                            opened(CType(f, Payments.LetterForm))
                                        End Sub},
                {"Payments.DataEntryForm", Sub(f) SaveCustomer(f, account)},
                {"Payments.SettlementForm2", Sub(f)
                                                 Dim s = CType(f, Payments.SettlementForm2)
                                                 s.SETTLEMENTAMOUNTBOX.Text = amount
                                                 s.ImageButton1.PerformClick()
                                             End Sub}})
        Finally
            Ui.Sql("DELETE FROM CUSTOMERS WHERE COMPANY = '" & account & "'", "brirorix")
        End Try
    End Function

    <Fact>
    Public Sub CreditBureauAutomaticWritesTheRegionAndCity()
        Dim id As String = "A" & Now.Ticks.ToString()
        Automatic(id, "23.50")
        Assert.Equal(id & "N/" & id & "S", Ui.Sql("SELECT CONCAT(REGION, '/', CITY) FROM automaticpayments WHERE CUSTOMERID = '" & id & "'", "mimenia"))
    End Sub

    ' A cleared first payment box is refused with its message; nothing throws and no
    ' schedule row is written.
    <Fact>
    Public Sub CreditBureauAutomaticRefusesAnEmptyFirstPayment()
        Dim id As String = NewId("E")
        Dim seen = Automatic(id, "")
        Assert.Contains(seen, Function(o) o.Message = "The customer's first payment amount must be a number.")
        Assert.Equal(0, Count("SELECT COUNT(*) FROM automaticpayments WHERE CUSTOMERID = '" & id & "'", "mimenia"))
    End Sub

    <Fact>
    Public Sub FirstLettersSettlementWritesTheRegionCityAndDate()
        Dim id As String = "S" & Now.Ticks.ToString()
        Dim listed As Integer = -1
        SettleLetters(id, "40", Sub(letters) listed = letters.LetterGrid.VisibleRowCount)
        Assert.Equal(id & "N/" & id & "S/" & id & "D", Ui.Sql("SELECT CONCAT(PNID, '/', NTXX, '/', TXXA) FROM payments WHERE LAM = '" & id & "'", "collectionsmax"))
        ' The letters grid, bound anew, holds the transactions row the save reloaded into its table.
        Assert.Equal(1, listed)
    End Sub

    ' An amount typed with a doubled dot is refused with its message; nothing throws and
    ' no payment row is written.
    <Fact>
    Public Sub FirstLettersSettlementRefusesAnAmountWithTwoDots()
        Dim id As String = NewId("D")
        Dim seen = SettleLetters(id, "12..50", Sub(letters) Return)
        Assert.Contains(seen, Function(o) o.Message = "Payment amount invalid")
        Assert.Equal(0, Count("SELECT COUNT(*) FROM payments WHERE LAM = '" & id & "'", "collectionsmax"))
    End Sub

    ' The letters window's own save (a customer neither PAY nor MONITOR) writes its payment method row, then its request row (IN_REQUEST_INFO, BRIRORIX as the save).
    <Fact>
    Public Sub FirstLettersOwnSaveWritesTheRegionCityAndDate()
        Dim id As String = "M" & Now.Ticks.ToString()
        Dim main = OpenLetters(id, "OTHER")
        Press(main, main.FirstLettersButton, New Dictionary(Of String, Action(Of Form)) From {
            {"Payments.LetterForm", Sub(f) CType(f, Payments.LetterForm).OpenButton.PerformClick()},
            {"Payments.DataEntryForm", Sub(f) SaveCustomer(f, id)}})
        Ui.Sql("DELETE FROM CUSTOMERS WHERE COMPANY = '" & id & "'", "brirorix")
        Assert.Equal(id & "N/" & id & "S/" & id & "D", Ui.Sql("SELECT CONCAT(REGION, '/', CITY, '/', ITEM_DATE) FROM PAYMENT_METHODS WHERE USERNAME = '" & id & "'", "brirorix"))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM IN_REQUEST_INFO WHERE FULLNAME = '" & id & "'", "brirorix"))
    End Sub

    ' Behind the supervisor gate: the section button points the boxes, the gate (after its success)
    ' opens the group window as its dispatch does, and its heading shows the region and city.
    <Fact>
    Public Sub GroupWindowBehindTheGateShowsTheRegionAndCity()
        Dim id As String = "G" & Now.Ticks.ToString()
        Dim main = OpenMain(id)
        main.ErrorInput.Text = "41961717"
        Dim header As String = Nothing
        Press(main, main.Button1, New Dictionary(Of String, Action(Of Form)) From {
            {"App.Forms.LoginForm", Sub(gate)
                                        Dim frmLogin As New App.Login.LoginForm
                                        frmLogin.ShowInTaskbar = False
                                        frmLogin.ShowDialog()
                                    End Sub},
            {"App.Login.LoginForm", Sub(f) header = CType(f, App.Login.LoginForm).HeaderLabel.Text}})
        Assert.StartsWith(id & "N", header)
        Assert.Contains(id & "S", header)
    End Sub

End Class
