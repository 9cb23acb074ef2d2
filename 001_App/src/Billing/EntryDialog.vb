' Edits the court fees of the account shown on MainForm. On load, the dialog shows the current
' fees and focuses TextBox1, whose key filter admits only digits, backspace and periods. Saving
' replaces the old fees with the new ones inside the balance held in MainForm.ContactBox2. It
' writes the fees and the balance to the accounts row keyed by MainForm.CodeBox, then copies both
' into FeeSummaryForm and MainForm. Cancel and a successful save both hide the dialog rather than
' close it.
Imports MySql.Data.MySqlClient

Namespace Billing
Partial Public NotInheritable Class EntryDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub EntryDialog_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim amountText As String
        Dim amount As Double
        ' An empty fee field shows as 0.00; otherwise a value such as 1234.5 is shown as 1,234.50.
        If MainForm.EntryTextBox34.Text.Trim() = "" Then
            amountText = "0.00"
        Else
            amount = CDbl(MainForm.EntryTextBox34.Text)
            amountText = Format(amount, "#,##0.00")
        End If
        Label2.Text = amountText
        Me.TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' And binds tighter than Or, so this admits a character between '/' and ':' (the digits 0
        ' to 9), a backspace or a period; repeated periods still pass here and are caught by
        ' IsNumeric on save.
        If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Please enter numbers only.", "Invalid Input", MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If TextBox1.Text.Trim() = "" OrElse Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("Please enter the court fees amount.", "Missing Amount", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' An empty old-fees field is written back as 0 so that CDbl below does not fail on it.
        If MainForm.EntryTextBox34.Text.Trim() = "" Then
            MainForm.EntryTextBox34.Text = "0"
        End If
        Dim oldFees As Double = CDbl(MainForm.EntryTextBox34.Text)
        Dim total As Double = CDbl(MainForm.ContactBox2.Text)
        Dim newFees As Double = CDbl(TextBox1.Text)
        ' Removes the old fees from the total and adds the new ones: a total of 1000, old fees of
        ' 200 and new fees of 350 give 800, then a balance of 1150.
        Dim difference As Double = total - oldFees
        Dim balance As Double = difference + newFees
        balance = Math.Round(balance, 2)
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=" & App.Controls.LoginForm._lastUserBox.Text & ";"
        cmd.Connection = conn
        cmd.CommandText = "UPDATE accounts SET courtfees = ?courtfees, balance = ?balance WHERE accountno = ?accountno"
        cmd.Parameters.Add("?accountno", MainForm.CodeBox.Text)
        cmd.Parameters.Add("?courtfees", TextBox1.Text)
        cmd.Parameters.Add("?balance", balance.ToString())
        ' A database error is shown in a message and ends the save, so the summary and main form
        ' below are updated only after a successful update.
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " & ex.Message, MsgBoxStyle.OkOnly)
            Return
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        Dim fees As Double = CDbl(TextBox1.Text)
        Dim feesText As String = Format(fees, "#,##0.00")
        Dim balanceValue As Double = balance
        Dim balanceText As String = Format(balanceValue, "#,##0.00")
        ' ContactBox2 now holds the new total including these fees, so a later save subtracts them
        ' again as the old fees.
        FeeSummaryForm.SharedCourtFees.Text = feesText
        FeeSummaryForm.SharedCurrentBalance.Text = balanceText
        MainForm.EntryTextBox34.Text = TextBox1.Text
        MainForm.ContactBox2.Text = CStr(balance)
        Me.Hide()
    End Sub

End Class
End Namespace
