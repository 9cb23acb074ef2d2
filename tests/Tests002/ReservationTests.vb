' SharedTextBox48–52: First Letters → StartupForm → ReservationForm and the two saves it
' opens, past the boxes the letters opener now points.
<Collection("ui")>
Public Class ReservationTests

    ' From the main window's Details tab on a new account, with the attorney letters flag that sends
    ' First Letters' Open to StartupForm, through to ReservationForm's OK with the given type; the
    ' window of the given type name takes the given step.
    Private Shared Function OpenReservation(ByVal account As String, ByVal type As String, ByVal typeName As String, ByVal stepFn As Action(Of Form)) As List(Of OpenedForm)
        Dim main = OpenDetails(account)
        main.ATTORNEYLETTERSBOX.Text = "1"
        main.TextSlot04.Text = "Acme" : main.ValueBox.Text = "Acme Two" : main.TextSlot09.Text = "a@b.c" : main.PasswordBox.Text = "1 Main St" : main.PhoneBox2.Text = "555"
        Dim steps As New Dictionary(Of String, Action(Of Form)) From {
            {"Payments.LetterForm", Sub(f) CType(f, Payments.LetterForm).OpenButton.PerformClick()},
            {"Payments.StartupForm", Sub(f) CType(f, Payments.StartupForm).ImageButton1.PerformClick()},
            {"Payments.ReservationForm", Sub(f)
                                             Dim r = CType(f, Payments.ReservationForm)
                                             r.TypeTextBox.Text = type
                                             r.OkButton.PerformClick()
                                         End Sub}}
        If typeName IsNot Nothing Then steps.Add(typeName, stepFn)
        Try
            Return Answer(Sub() main.FirstLettersButton.PerformClick(), steps)
        Finally
            main.Hide()
        End Try
    End Function

    ' OpenReservation to the patient payment window, saved with the given monthly amount.
    Private Shared Function PatientPayment(ByVal account As String, ByVal amount As String) As List(Of OpenedForm)
        Return OpenReservation(account, "Patient", "Payments.PaymentForm",
                               Sub(f)
                                   Dim p = CType(f, Payments.PaymentForm)
                                   p.PAYMENTNUMBERBOX.Text = "12" : p.PAYMENTAMOUNTBOX.Text = amount : p.FIRSTPAYMENTAMOUNTBOX.Text = "50"
                                   p.ImageButton1.PerformClick()
                               End Sub)
    End Function

    <Fact>
    Public Sub ReservationSaveRunsToItsHiddenConnection()
        Dim seen = OpenReservation(NewId("R"), "Renewal", Nothing, Nothing)
        ' Its insert's connection string ends in a hidden suffix (refused); then its history entry's.
        Assert.Contains(seen, Function(o) o.Message IsNot Nothing AndAlso o.Message.StartsWith("HISTORY EDITED COLLECTIONS"))
    End Sub

    <Fact>
    Public Sub PatientPaymentSavesTheMainWindowBoxes()
        Dim id As String = NewId("P")
        PatientPayment(id, "150")
        Dim saved = Ui.Sql("SELECT CONCAT_WS('/', UPDATER4, UPDATER8, UPDATER28) FROM accounts WHERE ID = '" & id & "'", "alphacorp")
        Ui.Sql("DELETE FROM accounts WHERE ID = '" & id & "'; DELETE FROM autonotes WHERE ACCOUNTNUM = '" & id & "'; DELETE FROM convos.notes WHERE ACCOUNTNUM = '" & id & "'", "alphacorp")
        Assert.Equal("Acme/555/Acme-Acme Two-a@b.c / 1 Main St-555", saved)
    End Sub

    ' An empty monthly amount is refused with its message; nothing throws and no account
    ' row is written.
    <Fact>
    Public Sub PatientPaymentRefusesAnEmptyAmount()
        Dim id As String = NewId("Q")
        Dim seen = PatientPayment(id, "")
        Assert.Contains(seen, Function(o) o.Message = "MUST INCLUDE A PAYMENT AMOUNT")
        Assert.Equal(0, Count("SELECT COUNT(*) FROM accounts WHERE ID = '" & id & "'", "alphacorp"))
    End Sub

    <Fact>
    Public Sub ThirdPartySettlementWritesItsStatements()
        Dim id As String = NewId("S")
        Dim seen = OpenReservation(id, "Third Party", "Payments.SettlementForm",
                                   Sub(f)
                                       Dim s = CType(f, Payments.SettlementForm)
                                       s.AmountTextBox.Text = "12.5"
                                       s.SaveButton.PerformClick()
                                   End Sub)
        ' Its IMPORTPAY insert names 37 columns and 38 values, so the server refuses it (left as written).
        Assert.Contains(seen, Function(o) o.Message IsNot Nothing AndAlso o.Message.Contains("Column count"))
        Dim rows = Jobs.Count("SELECT COUNT(*) FROM AGENTSTATEMENT WHERE CASHWAVEID = '" & id & "'", "collectionsmax")
        Ui.Sql("DELETE FROM AGENTSTATEMENT WHERE CASHWAVEID = '" & id & "'; DELETE FROM POLICYHOLDERSTATEMENT WHERE POLICYHOLDERID = '" & id & "'", "collectionsmax")
        Assert.Equal(1, rows)
    End Sub

End Class
