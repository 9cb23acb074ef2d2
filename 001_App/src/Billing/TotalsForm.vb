' Lets the user replace the amount held in MainForm's BatchBox with a newly typed one and records
' the change. On load the current amount appears formatted in Label2 and focus moves to TextBox1,
' whose key presses are limited to digits, periods and backspace. Accepting removes the old amount
' from the total in ContactBox2 and adds the new one, writes the new amount to the Pagos row whose
' Numero matches CodeBox, then pushes the new values to MainForm and FeeSummaryForm and hides.
' Cancelling only hides the form.
Imports MySql.Data.MySqlClient
Imports App.Controls
Namespace Billing
Public NotInheritable Class TotalsForm


    Private Sub TotalsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' "0.00" and a blank box show "0.00". Any other value is parsed and regrouped, so 1234.5
        ' becomes "1,234.50".
        If MainForm.BatchBox.Text.Trim = "0.00" OrElse MainForm.BatchBox.Text.Trim = "" Then
            Label2.Text = "0.00"
        Else
            Dim ccamb As Double = CDbl(MainForm.BatchBox.Text)
            Dim camb As String = Format(ccamb, "###,##0.#0")
            Label2.Text = camb
        End If
        TextBox1.Focus()
    End Sub


    Private Sub NumericEnteros(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Numeric characters and the backspace are allowed
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            ' All other keys are ignored
            e.Handled = True
            ' A message box appears for every rejected key press.
            MessageBox.Show("Por favor ingrese solo numeros", "¡Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hiding rather than closing keeps this instance and its field values for the next
        ' showing.
        Me.Hide()

    End Sub


    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' The IsNumeric check keeps the CDbl conversions of TextBox1 further down from throwing.
        If TextBox1.Text.Trim = "" OrElse Not IsNumeric(TextBox1.Text) Then
            MessageBox.Show("No puede dejar un campo vacio,", "¡Error!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim micon As New MySqlConnection
        Dim micommand As New MySqlCommand
        Dim sda As New MySqlDataAdapter


        ' A blank batch box counts as zero so the CDbl below succeeds.
        If MainForm.BatchBox.Text.Trim = "" Then
            MainForm.BatchBox.Text = "0.00"
        End If


        Dim ca As Double = CDbl(MainForm.BatchBox.Text)

        Dim mpp As Double = CDbl(MainForm.ContactBox2.Text)
        Dim mpg As Double = CDbl(TextBox1.Text)

        ' The old amount is swapped for the new one in the total: a total of 100 with an old
        ' amount of 30 and a new amount of 50 gives 70, then 120.
        Dim mpc As Double = mpp - ca
        Dim mpn As Double = mpc + mpg
        mpn = Math.Round(mpn, 2)

        Dim CONEXIOn As String
        CONEXIOn = "Data Source=" + LoginForm._lastServerBox.Text + ";Persist Security Info=yes;username=" + LoginForm._lastUserBox.Text + ";password=" + LoginForm._lastPasswordBox.Text + ";database=" + App.Controls.LoginForm._lastUserBox.Text + ";"

        micon.ConnectionString = CONEXIOn
        micommand.Connection = micon
        micommand.CommandText = "Update Pagos set Monto = @ee1 where Numero = @ee2 "
        micommand.Parameters.Add("@ee2", MainForm.CodeBox.Text)
        micommand.Parameters.Add("@ee1", TextBox1.Text)
        micommand.Parameters.Add("@ee3", mpn.ToString)

        Try
            micon.Open()
            micommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error al conectar" & myerror.Message)
            Exit Sub
        Finally
            If micon.State = ConnectionState.Closed Then
            Else
                micon.Close()
            End If
        End Try

        Dim mids As Double = CDbl(TextBox1.Text)
        Dim mido As String = Format(mids, "###,##0.#0")

        Dim midt As Double = mpn
        Dim mide As String = Format(midt, "###,##0.#0")

        FeeSummaryForm.SharedNsfFees.Text = mido
        FeeSummaryForm.SharedCurrentBalance.Text = mide
        ' Once the new amount is stored here, the next run subtracts it as the old amount.
        MainForm.BatchBox.Text = TextBox1.Text
        MainForm.ContactBox2.Text = CStr(mpn)
        Me.Hide()
    End Sub
End Class
End Namespace
