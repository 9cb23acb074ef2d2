' Records a payment against the invoice shown on MainForm. On load, the form shows
' MainForm.EntryTextBox41 as currency and focuses the amount box. On save, it combines that value,
' MainForm.ContactBox2 and the entered amount, and updates table ven in the customers database
' using the login fields on LoginForm. It then refreshes FeeSummaryForm and MainForm and hides.
' Cancel only hides, so the instance and its text persist.
Imports MySql.Data.MySqlClient

Namespace DataEntry
Public Class BillingForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Handles the form's Load event, not a focus change; "0" or blank shows 0.00 without parsing.
    ''' </summary>
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cambio As String
        If Billing.MainForm.EntryTextBox41.Text.Trim = "0" OrElse Billing.MainForm.EntryTextBox41.Text.Trim = "" Then
            cambio = "0.00"
        Else
            Dim valor As Double = CDbl(Billing.MainForm.EntryTextBox41.Text)
            ' For example, 1234.5 displays as $1,234.50.
            cambio = Format(valor, "$#,#,##0.00")

        End If
        GetTotalLabel.Text = cambio
        Me.GetAmountBox.Focus()

    End Sub

    Private Sub ImageButton2_Click() Handles GetCancelButton.Click

        Me.Hide()

    End Sub

    Private Sub ImageButton1_Click() Handles GetSaveButton.Click
        ' The exact text "0" and empty or non-numeric input are rejected before CDbl below.
        If GetAmountBox.Text.Trim = "0" OrElse Not IsNumeric(GetAmountBox.Text) Then
            MessageBox.Show("Favor de Especificar el Abono", "CANTIDAD ERRONEA", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub


        Else
            Dim cn As New MySqlConnection
            Dim cm As New MySqlCommand
            Dim da As New MySqlDataAdapter

            Dim total As Double
            Dim Abonos As Double
            Dim NuevoPago As Double
            Dim Abonostotal As Double
            Dim Saldocapital As Double

            ' Rewrites a blank or "0" on MainForm itself so the CDbl below gets parseable text.
            If Billing.MainForm.EntryTextBox41.Text.Trim = "0" OrElse Billing.MainForm.EntryTextBox41.Text.Trim = "" Then
                Billing.MainForm.EntryTextBox41.Text = "0.00"
            End If


            total = CDbl(Billing.MainForm.EntryTextBox41.Text)
            Abonos = CDbl(Billing.MainForm.ContactBox2.Text)
            NuevoPago = CDbl(Me.GetAmountBox.Text)

            ' Worked example: ContactBox2 500, EntryTextBox41 200, amount 100 gives 500 - 200 =
            ' 300, then 300 + 100 = 400.
            Saldocapital = Abonos - total
            Abonostotal = Saldocapital + NuevoPago

            Abonostotal = Math.Round(Abonostotal, 2)

            cn.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=customers;"

            cm.Connection = cn
            cm.CommandText = "UPDATE ven SET CobranzaCapital = @abono, SaldoCapital=@total WHERE Factura = @factura"

            cm.Parameters.Add("@factura", Billing.MainForm.CodeBox.Text)
            ' SaldoCapital receives the entered amount text as typed, while CobranzaCapital gets
            ' the rounded computed figure.
            cm.Parameters.Add("@total", Me.GetAmountBox.Text)
            cm.Parameters.Add("@abono", Abonostotal.ToString)
            ' Only MySqlException is caught; it ends the save, so the screens below are refreshed
            ' only when the update succeeded.
            Try
                cn.Open()
                cm.ExecuteNonQuery()


            Catch myerror As MySqlException
                MsgBox("error al insertar el registro" + myerror.Message)
                Exit Sub
            Finally
                ' Finally also runs after the Exit Sub in Catch, so the connection is closed on
                ' both paths.
                If cn.State <> ConnectionState.Closed Then cn.Close()

            End Try

            Dim ss As Double
            ' Implicit string-to-Double conversion; the IsNumeric check above makes the text
            ' parseable.
            ss = Me.GetAmountBox.Text

            Dim strOriginalDate As Double

            Dim value As String
            value = Format(ss, "$#,#,##0.00")

            Dim strFormattedDate As String

            strOriginalDate = Abonostotal

            strFormattedDate = Format(strOriginalDate, "$#,#,##0.00")


            Billing.FeeSummaryForm.SharedAdvancedFees.Text = value
            Billing.FeeSummaryForm.SharedCurrentBalance.Text = strFormattedDate

            ' The next save reads these two MainForm fields, so they carry this payment forward.
            Billing.MainForm.EntryTextBox41.Text = Me.GetAmountBox.Text
            Billing.MainForm.ContactBox2.Text = Abonostotal
            Me.Hide()
        End If

    End Sub
End Class
End Namespace
