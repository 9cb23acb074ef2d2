' Takes a payment amount, works out a new balance from MainForm's pending and total fields, writes
' it to the vascua table, and then pushes the figures back to FeeSummaryForm and MainForm. On load
' the label shows the pending amount. The key filter limits typing, and the accept button
' validates, calculates, updates and refreshes in that order. The other button only hides the
' form.
Imports System
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports MySql.Data.Types

Namespace Billing
Public NotInheritable Class CalculatorForm

  Private Sub CalculatorForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    ' The exact text 0.00 and a blank box skip the conversion; other non-numeric text throws.
    If MainForm.EntryTextBox35.Text.Trim = "0.00" OrElse MainForm.EntryTextBox35.Text.Trim = "" Then
      Label2.Text = "Cancelacion"
    Else
      Dim pending As Double = MainForm.EntryTextBox35.Text

      Label2.Text = Format(pending, "###,##0.00")

    End If

    Me.TextBox1.Focus()

  End Sub

  Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
    ' And binds tighter than Or, so this accepts the digits 0 to 9 (the characters between / and
    ' :), backspace (ChrW(8)) and the dot.
    If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
      e.Handled = False
    Else
      e.Handled = True
      MessageBox.Show("No puede escribir letras", "Atencion", MessageBoxButtons.OK, MessageBoxIcon.Stop)
    End If
  End Sub

  Private Sub ImageButton2_Click() Handles ImageButton2.Click
    Me.Hide()
  End Sub

  Private Sub ImageButton1_Click() Handles ImageButton1.Click


    Dim parsedPayment As Double
    ' Blank or unparsable text stops here, before any connection is built.
    If Me.TextBox1.Text.Trim = "" OrElse Not Double.TryParse(Me.TextBox1.Text, parsedPayment) Then
      MessageBox.Show("Ingrese algun numero diferente a cero", "Informacion", MessageBoxButtons.OK, MessageBoxIcon.Stop)
      Exit Sub
    End If

    Dim conn As MySqlConnection = New MySqlConnection()
    Dim cmd As MySqlCommand = New MySqlCommand
    Dim adapter As MySqlDataAdapter = New MySqlDataAdapter

    ' A blank pending field is set to 0.0 so the implicit Double conversion below does not throw;
    ' MainForm's box keeps that text.
    If MainForm.EntryTextBox35.Text.Trim = "" Then
      MainForm.EntryTextBox35.Text = "0.0"
    End If

    Dim pending As Double
    Dim total As Double
    Dim payment As Double
    Dim difference As Double
    Dim newBalance As Double

    pending = MainForm.EntryTextBox35.Text
    total = MainForm.ContactBox2.Text

    payment = Me.TextBox1.Text

    ' With total 500, pending 200 and payment 50, difference is 300 and newBalance is 350.
    difference = total - pending

    newBalance = difference + payment

    newBalance = Math.Round(newBalance, 2)


    conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                            "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
                            "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
                            "database=collectionsmax;"

    cmd.Connection = conn
    ' @db fills all three VEREC columns with the same new balance, VESALDGRD receives the payment
    ' text as typed, and the row is chosen by MainForm.CodeBox.
    cmd.CommandText = "update vascua set VEREC1MT = @db , VEREC2MT = @db , VEREC3MT = @db , VESALDGRD = @c where VEDOCCON = @b"

    cmd.Parameters.Add("@b", MainForm.CodeBox.Text)
    cmd.Parameters.Add("@c", Me.TextBox1.Text)
    cmd.Parameters.Add("@db", newBalance.ToString)

    Try
      conn.Open()
      cmd.ExecuteNonQuery()
    Catch es As MySqlException
      ' Only MySqlException is caught; the handler then leaves, so the screens below are
      ' not refreshed when the update failed.
      MsgBox("Error1 al actualizar: " & es.Message)
      Exit Sub
    Finally
      ' Runs after success and after the caught error alike, before Exit Sub leaves.
      If conn.State <> ConnectionState.Closed Then
        conn.Close()
      End If
    End Try

    Dim prueba As Double

    prueba = Me.TextBox1.Text
    Dim pruebasfg As String
    pruebasfg = Format(prueba, "###,##0.00")
    Dim pruebashdh As Double

    pruebashdh = newBalance
    Dim quht As String
    quht = Format(pruebashdh, "###,##0.00")
    FeeSummaryForm.SharedLateFees.Text = pruebasfg
    FeeSummaryForm.SharedCurrentBalance.Text = quht

    ' The payment becomes MainForm's pending amount and the new balance its total, so the next
    ' load of this form reads them.
    MainForm.EntryTextBox35.Text = TextBox1.Text
    MainForm.ContactBox2.Text = newBalance
    Me.Hide()

  End Sub
End Class
End Namespace
