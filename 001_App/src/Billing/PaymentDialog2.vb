' Payment entry dialog for the bill shown on MainForm. On load it shows the pending amount from
' MainForm.EntryTextBox42. On confirm it works out a new total, writes the entered amount and that
' total to the DBFCT row keyed by MainForm.CodeBox, then copies both values into FeeSummaryForm
' and MainForm before hiding itself.
Namespace Billing
Public NotInheritable Class PaymentDialog2

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub PaymentDialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim pendingText As String
        ' Only the exact text "0.00" gets the fixed message. Any other text goes through CDbl,
        ' which throws on non-numeric input.
        If MainForm.EntryTextBox42.Text.Trim = "0.00" Then
            pendingText = "Nada por Abonar "
        Else
            Dim pendingAmount As Double = CDbl(MainForm.EntryTextBox42.Text)
            pendingText = Format(pendingAmount, "0.00")
        End If

        Label2.Text = pendingText
        TextBox1.Focus()

    End Sub
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' A blank entry stops here, before any database work.
        If TextBox1.Text.Trim = "" Then
            MessageBox.Show("Debe ingresar un monto para abonar!", "Abono", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' A blank paid field becomes "0" so the conversion below succeeds, and the "0" stays on
        ' MainForm.
        If MainForm.EntryTextBox42.Text.Trim = "" Then MainForm.EntryTextBox42.Text = "0"
        Dim paidAmount As Double = MainForm.EntryTextBox42.Text
        Dim totalAmount As Double = MainForm.ContactBox2.Text
        Dim paymentAmount As Double = TextBox1.Text
        ' Example: total 100, paid 40, payment 25 gives difference 60 and newTotal 85.
        Dim difference As Double = totalAmount - paidAmount
        Dim newTotal As Double = difference + paymentAmount
        newTotal = Math.Round(newTotal, 2)

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                                ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & _
                                                ";Database=" & App.Controls.LoginForm._lastUserBox.Text & _
                                                ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"


        command.Connection = connection
        command.CommandText = "update DBFCT set SDOFCT = @Par1, ADLFT = @Par2 where NROFCT = @Par3"

        ' MySQL command parameters are matched by name, so the order they are added in does not
        ' matter.
        command.Parameters.Add("@Par3", MainForm.CodeBox.Text)
        command.Parameters.Add("@Par1", TextBox1.Text)
        command.Parameters.Add("@Par2", newTotal.ToString)

        Try
            connection.Open()
            command.ExecuteNonQuery()


        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox("Se produjo un error SQL al agregar" & ex.Message)

        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        Dim enteredAmount As Double = TextBox1.Text
        ' The entered amount gets thousands separators, but the total does not.
        Dim enteredText As String = Format(enteredAmount, "#,##0.00")
        Dim totalValue As Double = newTotal
        Dim totalText As String = Format(totalValue, "0.00")

        FeeSummaryForm.SharedReimbursedFees.Text = enteredText
        FeeSummaryForm.SharedCurrentBalance.Text = totalText

        MainForm.EntryTextBox42.Text = TextBox1.Text
        MainForm.ContactBox2.Text = newTotal
        ' Hide keeps this instance, so a later Load can show it again.
        Me.Hide()

    End Sub
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub


End Class
End Namespace
