Imports MySql.Data.MySqlClient


Imports MySql.Data

Namespace Billing
Public NotInheritable Class PaymentDialog

    Private Sub lanvira_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim adont As String

        If MainForm.CityBox2.Text.Trim = "" Then

            adont = "0.00"
        Else

            Dim adon As Double = CDbl(MainForm.CityBox2.Text)
            ' Pads to 42 integer digits, e.g. 12.5 shows as leading zeros then 12.50.
            adont = Format(adon, "000000000000000000000000000000000000000000.00")

        End If

        Label2.Text = adont

        TextBox1.Focus()

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress


        ' And binds tighter than Or, so this accepts digits 0 to 9, backspace (8) and the period
        ' (46) only.
        If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then


            e.Handled = False

        Else

            e.Handled = True

            MessageBox.Show("SOLO PUEDES INTRODUCIR NUMEROS", "Entrada Invalida", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End If
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click

        Me.Hide()

    End Sub


    Private Sub ImageButton1_Click() Handles ImageButton1.Click


        If TextBox1.Text.Trim = "" OrElse Not IsNumeric(TextBox1.Text) Then


            MessageBox.Show("Debe colocar la cantidad a Otorgar por Lanvira", "Datos Incompletos", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If

        Dim dbconnect As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim comst As Double
        Dim comstring As String
        Dim bfsc As Double
        Dim current As Double
        Dim sf As Double
        Dim mult As Double

        ' A blank CityBox2 becomes "0" so the CDbl below can parse it.
        If MainForm.CityBox2.Text.Trim = "" Then
            MainForm.CityBox2.Text = "0"
        End If

        comst = CDbl(MainForm.CityBox2.Text)
        bfsc = CDbl(MainForm.ContactBox2.Text)
        current = CDbl(TextBox1.Text)
        ' The previous grant in CityBox2 is taken back out of ContactBox2 before the new amount is
        ' added, so a repeat grant replaces it. Example: 1500 - 200 + 300 = 1600.
        mult = bfsc - comst
        sf = mult + current
        sf = System.Math.Round(sf, 2)

        dbconnect.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
           & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
         & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
         & "database=maxadmin;" _
         & "Connect Timeout=120"

        cmd.Connection = dbconnect

        cmd.CommandText = "UPDATE renta SET enero  = (@enero), balance = (@febrero)  WHERE cmax = (@cmax) "

        cmd.Parameters.Add("@cmax", MainForm.CodeBox.Text)
        cmd.Parameters.Add("@enero", TextBox1.Text)
        cmd.Parameters.Add("@febrero", sf.ToString)


        Try

            dbconnect.Open()
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException

            MsgBox("SE GENERO EL SIGUIENTE ERROR " & myerror.Message)
            Exit Sub

        Finally

            ' Closes the connection whether the update succeeded or threw.
            If dbconnect.State <> ConnectionState.Closed Then

                dbconnect.Close()

            End If

        End Try

        Dim adonet As Double

        Dim adon As String

        adonet = CDbl(TextBox1.Text)
        adon = Format(adonet, "000000000000000000000000000000000000000000.00")

        Dim cmax As Double

        Dim cmp As String

        cmax = sf
        cmp = Format(cmax, "00000000000000.00")


        FeeSummaryForm.SharedMiscFees.Text = adon
        FeeSummaryForm.SharedCurrentBalance.Text = cmp

        ' Storing the entered amount here is what the next calculation subtracts again.
        MainForm.CityBox2.Text = TextBox1.Text
        MainForm.ContactBox2.Text = sf

        Me.Hide()


    End Sub


End Class
End Namespace
