' A payment dialog that shows the main form's last entered amount, puts focus on the amount box
' once the form is up, and on submit sends a new balance to a stored procedure. The new balance is
' the main form's stored balance, minus the last amount, plus the newly entered amount. Only after
' the call succeeds does it write the results back to the fee summary and main forms, then hide
' itself.
Namespace DataEntry
Public Class PaymentForm

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim counter As String
        ' An empty value or "0.00" is shown as "00.00". Any other value is reformatted, so "5"
        ' displays as "05.00".
        If (Billing.MainForm.EntryTextBox39.Text.Trim = "0.00") OrElse Billing.MainForm.EntryTextBox39.Text.Trim = "" Then
            counter = "00.00"
        Else
            counter = Format(CDbl(Billing.MainForm.EntryTextBox39.Text), "00.00")
        End If

        TotalLabel.Text = counter
        ' Focus is set on the timer tick rather than here, so it happens after the form has been
        ' shown.
        DelayTimer.Start()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DelayTimer.Tick


        ' Stopping first makes the tick act once for each time the form loads.
        DelayTimer.Stop()
        AmountBox.Focus()
    End Sub

    Private Sub ImageButton1_Click() Handles CancelButton.Click
        Me.Hide()

    End Sub

    Private Sub ImageButton2_Click() Handles SubmitButton.Click
        ' The literal "00.00" and text that is not a number are rejected, so the amount parses at
        ' the CDbl calls below.
        If AmountBox.Text.Trim = "00.00" OrElse Not IsNumeric(AmountBox.Text) Then
            MessageBox.Show(" !!!MONTO INCORRECTO !!!", "VERIFICAR MONTO A ENVIAR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim cnx As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' Blank or "00.00" is normalised to "0.00" so the CDbl below has a number to parse.
        If Billing.MainForm.EntryTextBox39.Text.Trim = "00.00" OrElse Billing.MainForm.EntryTextBox39.Text.Trim = "" Then
            Billing.MainForm.EntryTextBox39.Text = "0.00"
        End If

        Dim agr As Double = CDbl(Billing.MainForm.EntryTextBox39.Text)

        Dim oldMoney As Double = CDbl(Billing.MainForm.ContactBox2.Text)

        Dim neq As Double = CDbl(AmountBox.Text)


        Dim operator1 As Double
        Dim nwm As Double


        ' For example, a stored balance of 100, a last amount of 20 and a new amount of 35 give 80
        ' + 35 = 115.
        nwm = (oldMoney - agr)
        operator1 = nwm + neq

        operator1 = Math.Round(operator1, 2)


        cnx.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & App.Lookup.LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & App.Lookup.LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & App.Lookup.LookupTables5.GetString(393197366)
        cmd.Connection = cnx
        cmd.CommandText = "sp_UpdateClientCounterNew"
        cmd.CommandType = CommandType.StoredProcedure

        cmd.Parameters.Add("codigoC", Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add("amount", AmountBox.Text)
        ' The amount and the rounded balance are both passed as text.
        cmd.Parameters.Add("SaldoR", operator1.ToString)

        Try
            cnx.Open()

            cmd.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(Messages.StringTables.GetString(1577521119) & ex.Message)
            Exit Sub

        Finally
            ' This runs on success and also after the catch exits early, so the connection is
            ' closed either way.
            If cnx.State <> ConnectionState.Closed Then cnx.Close()

        End Try

        ' These totals update only when the procedure call succeeded, since the catch leaves
        ' early.
        Dim s02 As String = Format(CDbl(AmountBox.Text), App.Lookup.LookupTables3.GetString(393197123))

        Dim num02 As Double = operator1
        Dim s03 As String = Format(num02, App.Lookup.Lexicon.GetString(393197059))

        Billing.FeeSummaryForm.SharedAdjustments.Text = s02
        Billing.FeeSummaryForm.SharedCurrentBalance.Text = s03
        ' The submitted amount becomes the last amount that the next submit subtracts.
        Billing.MainForm.EntryTextBox39.Text = AmountBox.Text


        Billing.MainForm.ContactBox2.Text = CStr(operator1)
        Me.Hide()
    End Sub

End Class
End Namespace
