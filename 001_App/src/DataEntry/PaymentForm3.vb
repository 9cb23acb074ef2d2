' Lets the user replace the charge held in EntryTextBox33. Loading shows the current charge, the
' text box accepts only digits, a point and backspace, and the accept button saves the new charge
' and a recalculated balance through a parameterized MySQL command, then copies both to MainForm
' and FeeSummaryForm. Cancelling only hides the form, so nothing is written.
Imports MySql.Data.MySqlClient

Namespace DataEntry
Public NotInheritable Class PaymentForm3

    Private Sub Modificar_Cliente_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim sinterese As String
        ' When the stored charge equals s1762, a fixed text is shown and CDbl is not reached.
        If Billing.MainForm.EntryTextBox33.Text.Trim = s1762 Then
            sinterese = s1777
        Else
            Dim od As Double = (CDbl(Billing.MainForm.EntryTextBox33.Text))
            sinterese = Format(od, s3221)
        End If

        Me.Label2.Text = sinterese
        TextBox1.Focus()
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        'Se activan los permisos en el control al solo aceptar numeros.

        If (e.KeyChar < Chr(48) OrElse e.KeyChar > Chr(57)) AndAlso e.KeyChar <> Chr(46) AndAlso Asc(e.KeyChar) <> 8 Then
            ' Setting Handled to True drops the key. Pasted text bypasses this filter, and the
            ' accept button parses the text again with TryParse.
            e.Handled = True
            MessageBox.Show(s3222, s3223, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        e.Handled = False
        Exit Sub

    End Sub
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim nuevo As Double
        If Me.TextBox1.Text.Trim = s790 OrElse Not Double.TryParse(Me.TextBox1.Text, nuevo) Then
            MessageBox.Show(s3224, s122, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim Conectar As New MySqlConnection()
        Dim Comando As New MySqlCommand
        Dim cDataAdapter As New MySqlDataAdapter

        If Billing.MainForm.EntryTextBox33.Text.Trim = s790 Then Billing.MainForm.EntryTextBox33.Text = s874

        Dim pmoratorio As Double = CDbl(Billing.MainForm.EntryTextBox33.Text)
        Dim residuo As Double = CDbl(Billing.MainForm.ContactBox2.Text)

        ' The old charge is taken out of the balance and the new one added. For example, balance
        ' 100, old charge 10 and new charge 15 give 105.
        Dim res As Double = residuo - pmoratorio
        Dim TotalENV As Double = res + nuevo
        TotalENV = Math.Round(TotalENV, 2)

        Conectar.ConnectionString = s3225 & App.Controls.LoginForm._lastServerBox.Text & s630 & App.Controls.LoginForm._lastUserBox.Text & s632 & App.Controls.LoginForm._lastPasswordBox.Text & s3226
        Comando.Connection = Conectar
        Comando.CommandText = s3227
        ' The new charge is sent as the raw typed text, while the total is sent as the string of
        ' the rounded Double.
        Comando.Parameters.Add(s3228, Billing.MainForm.CodeBox.Text)
        Comando.Parameters.Add(s1803, Me.TextBox1.Text)
        Comando.Parameters.Add(s1772, TotalENV.ToString)

        Try
            Conectar.Open()
            Comando.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(s3229 & ex.Message)
            Exit Sub
        Finally
            ' Runs on success and on failure, including the Exit Sub in the catch.
            If Conectar.State <> ConnectionState.Closed Then
                Conectar.Close()
            End If
        End Try
        ' These screen updates run only after a successful save, because the catch leaves the
        ' method.
        Dim inter As Double = CDbl(Me.TextBox1.Text)
        Dim d_cargo As String = Format(inter, s1033)
        Dim r_debe As Double = TotalENV
        Dim s_debe As String = Format(r_debe, s3221)
        Billing.FeeSummaryForm.SharedCollectionFees.Text = d_cargo
        Billing.FeeSummaryForm.SharedCurrentBalance.Text = s_debe
        ' The typed text becomes the stored charge, so the next accept subtracts it from the saved
        ' balance.
        Billing.MainForm.EntryTextBox33.Text = Me.TextBox1.Text
        Billing.MainForm.ContactBox2.Text = TotalENV
        Me.Hide()
        Exit Sub
    End Sub


End Class
End Namespace
