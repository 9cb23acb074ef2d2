Namespace Dialogs
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can update controls directly,
    ''' but a slow handler freezes the form while it runs.
    ''' </summary>
    Friend WithEvents _statusTimer As System.Windows.Forms.Timer

    ' Dialogs.RecordForm records this window's card payment (its save names the card boxes in
    ' SaveTransaction's order): the shared boxes it reads are pointed at this window's boxes first.
    Private Sub OnRecordClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecordButton.Click
        TaxBox = _transactionDateBox
        TipBox = Dialer.LoginForm.SavedUsernameBox
        DiscountBox = TextBox1
        SubtotalBox = TextBox2
        ChangeBox = TextBox3
        BalanceBox = TextBox4
        DepositBox = TextBox5
        ConfirmationBox = InputTextBox
        ReferenceBox = SecondaryTextBox
        OrderBox = InputBox
        InvoiceBox = PathBox
        ReceiptBox = QuaternaryTextBox
        Dim record As New RecordForm
        record.ShowInTaskbar = False
        record.ShowDialog()
    End Sub
End Class
End Namespace
