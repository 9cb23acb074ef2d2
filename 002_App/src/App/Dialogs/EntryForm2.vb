' Dialog for changing a stored prepayment amount on the main form's current order. On load it
' shows the current amount from MainForm.SharedTextBox53, and the amount box accepts only numeric
' keystrokes. Confirming runs registrar_cobro, which updates mod_pos_debitos, logs the change
' through registrar_pay, reloads MainForm.DataTable7 through llenar_datagrid, and then writes the
' new amount back to the main form. Every database method opens its own connection from the login
' form's saved server and credentials and closes it in Finally.
Imports Dialer
Imports MySql.Data.MySqlClient

Namespace App.Dialogs
Friend NotInheritable Class EntryForm2

    Private Sub EntryForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A blank amount shows as "0.00"; otherwise the text is parsed and redisplayed with two
        ' decimals, so "12.5" becomes "12.50".
        If MainForm.SharedTextBox53.Text.Trim = "" Then
            Label2.Text = "0.00"
        Else
            Dim doble As Double = 0.0
            doble = CDbl(MainForm.SharedTextBox53.Text)
            Label2.Text = Format(doble, "0.00")
        End If
    End Sub


    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' VB's And binds tighter than Or, so this allows digits '0' through '9' (the characters
        ' between '/' and ':'), Backspace (8) and '.' (46). Any other key is swallowed and
        ' reported.
        If Not (e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = Microsoft.VisualBasic.ChrW(8) Or e.KeyChar = Microsoft.VisualBasic.ChrW(46)) Then
            e.Handled = True
            MessageBox.Show("Invalid value!", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            e.Handled = False
        End If
    End Sub

    Private Sub registrar_pay()
        Dim cmd As New MySqlCommand
        Dim dal As New MySqlConnection
        Dim da As New MySqlDataAdapter
        Dim hora As String = Date.Now.ToShortTimeString
        Dim Fecha As String = Date.Now.ToShortDateString
        Dim separador As String = " "
        ' Old and new amounts form the log text, for example "Modify amount. 10-->15". This is
        ' only correct while SharedTextBox53 still holds the old value.
        Dim desc As String = "Modify amount. " & MainForm.SharedTextBox53.Text & "-->" & TextBox1.Text
        ' The password is wrapped in double quotes with embedded quotes doubled, so a ';' or '='
        ' inside it cannot split the connection string.
        dal.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Server=" & Dialer.LoginForm.SavedServerBox.Text & ";Uid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Pwd=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """"
        cmd.Connection = dal
        Try

            dal.Open()
            cmd.CommandText = "INSERT INTO mod_historial_log(id_orden,factura,hora_mod,hora,fecha_mod,Descripcion) " & _
                              "VALUES(@id_orden,@factura,@hora_mod,@hora,@fecha_mod,@Descripcion)"
            cmd.Prepare()
            cmd.Parameters.Add("@id_orden", MainForm.StatusText.ToString)
            cmd.Parameters.Add("@factura", Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add("@hora_mod", Date.Now.ToShortTimeString)
            ' Date and time are joined with a space into one value, for example a short date, a
            ' space, then a short time.
            cmd.Parameters.Add("@hora", Fecha + separador + hora)
            cmd.Parameters.Add("@fecha_mod", Fecha.ToString)
            cmd.Parameters.Add("@Descripcion", desc)
            cmd.ExecuteNonQuery()
        Catch es As MySqlException
            MsgBox("Error in connection with the database. " & es.Message)
        Finally
            If dal.State <> ConnectionState.Closed Then dal.Close()
        End Try

    End Sub
    Private Sub llenar_datagrid()
        ' The column name comes from StatusText. Doubling any backtick keeps it a single quoted
        ' identifier, and the alias means the result column is always named Prepayments.
        Dim command As String = "SELECT `" & Replace(MainForm.StatusText, "`", "``") & "` as Prepayments  FROM mod_pos_debitos"
        Dim cr As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adp As New MySqlDataAdapter
        ' Clearing first makes the fill replace the table's rows instead of appending to them.
        MainForm.DataTable7.Clear()
        cr.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """"
        Try
            cr.Open()
            ' The inner catch reports query failures, such as a missing column, separately from
            ' failures to open the connection.
            Try
                cmd.Connection = cr
                cmd.CommandText = command
                adp.SelectCommand = cmd
                adp.Fill(MainForm.DataTable7)
            Catch ex As MySqlException
                MsgBox("Confirm existing pos: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error in connection with the database. " & ex.Message)
        Finally
            If cr.State <> ConnectionState.Closed Then cr.Close()
        End Try
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hide keeps this form instance alive for reuse instead of disposing it.
        Me.Hide()
    End Sub

    Private Sub registrar_cobro()
        Dim dal As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        dal.ConnectionString = "Database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Server=" & Dialer.LoginForm.SavedServerBox.Text & ";Uid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Pwd=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """"
        cmd.Connection = dal
        cmd.CommandText = "UPDATE mod_pos_debitos SET Prepayments=@Prepayments WHERE id_orden=@id_orden"
        cmd.Parameters.Add("@id_orden", MainForm.StatusText.ToString)
        cmd.Parameters.Add("@Prepayments", TextBox1.Text)
        Try
            dal.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error in connection with the database. " & ex.Message)
        Finally
            If dal.State <> ConnectionState.Closed Then dal.Close()
        End Try
        ' The log must run before the next lines overwrite SharedTextBox53, because registrar_pay
        ' reads the old amount from it. These steps also run after a failed update, since the
        ' catch only shows a message.
        Me.registrar_pay()
        Me.llenar_datagrid()
        MainForm.SharedTextBox53.Text = TextBox1.Text
        MainForm.ContextBox.Text = "Amount Modify"
        Me.Hide()
    End Sub


    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Me.registrar_cobro()
    End Sub
End Class
End Namespace
