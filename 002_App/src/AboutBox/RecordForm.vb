Imports MySql.Data.MySqlClient

Namespace AboutBox
''' <summary>
''' Lets the signed-in user change the password stored in the usuarios table, then records the
''' change and refreshes data on MainForm. SaveButton_Click drives the sequence: it runs the
''' password update first, and only if that succeeds does it write a log row through Busca_recibo,
''' reload MainForm's DataTable7 through edatos_usuario, and copy the new text back to MainForm.
''' Each database step opens its own MySQL connection from the credentials held on LoginForm and
''' closes it in a Finally block. The form is hidden rather than closed, so the same instance and
''' its control values survive between uses.
''' </summary>
Friend NotInheritable Class RecordForm
    Inherits System.Windows.Forms.Form

    Private Sub RecordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The label reflects AddressBox2 as it was when the form first loaded, because WinForms
        ' raises Load only before the first display, not when a hidden form is shown again.
        ValueLabel.Text = Dialer.MainForm.AddressBox2.Text
    End Sub

    ''' <summary>
    ''' Inserts one row into LogActualizacion built from the current short date and time and values
    ''' from MainForm and LoginForm. MySQL errors are shown in a message box instead of being
    ''' thrown, so SaveButton_Click carries on with the refresh either way.
    ''' </summary>
    Private Sub Busca_recibo()
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim objts As DateTime = DateTime.Now
        Dim timeString As String = objts.ToShortTimeString
        objts = DateTime.Now
        Dim dateString As String = objts.ToShortDateString()

        Dim timestr As String = "Ult Modifica  "
        ' The database name reuses the user name. The password is wrapped in double quotes with
        ' embedded quotes doubled, so a password containing a semicolon or quote parses as one
        ' value, e.g. ab"c becomes "ab""c".
        cn.ConnectionString =
                    "userid=" _
                  + Dialer.LoginForm.SavedUsernameBox.Text _
                  + ";password=" _
                  + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
                  + ";database=" _
                  + Dialer.LoginForm.SavedUsernameBox.Text _
                  + ";server=" + Dialer.LoginForm.SavedServerBox.Text _
                  + ";Connect Timeout=30"
        cmd.Connection = cn
        Dim obs As String

        obs = "DATOS ACTUALIZADOS POR  " + Dialer.MainForm.AddressBox2.Text + " - " + InputBox.Text

        Try
            cn.Open()
            cmd.CommandText = "INSERT INTO LogActualizacion(Impresora, Remision, Usuario, " & _
                "FechaModificacion, id_factura) " & _
                  "VALUES(?Impresora, ?Remision, ?Usuario, ?FechaModificacion, ?id_factura)"

            cmd.Prepare()
            cmd.Parameters.Add("?Impresora", Dialer.MainForm.StatusText.ToString)
            cmd.Parameters.Add("?Remision", Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add("?Usuario", Dialer.MainForm.StatusText.ToString)
            cmd.Parameters.Add("?FechaModificacion", DateTime.Now.ToShortTimeString)
            ' The stored value joins the short date, the fixed text and the short time with no
            ' separator before the text.
            cmd.Parameters.Add("?id_factura", dateString + timestr + timeString)
            cmd.Parameters.Add("?Fecha", dateString.ToString)
            cmd.Parameters.Add("?comentario", obs)
            cmd.ExecuteNonQuery()

        Catch err As MySql.Data.MySqlClient.MySqlException

            MsgBox("Error " & err.Message)

        Finally

            If cn.State <> ConnectionState.Closed Then cn.Close()

        End Try

    End Sub
    ''' <summary>
    ''' Reloads MainForm's DataTable7 with the RECIBOPAGO rows whose Cod_usu matches the user held
    ''' in MainForm.StatusText.
    ''' </summary>
    Private Sub edatos_usuario()
        Dim objts As DateTime = DateTime.Now
        Dim timeString As String = objts.ToShortTimeString
        objts = DateTime.Now
        Dim dateString As String = objts.ToShortDateString()
        Dim timestr As String = "Ult Modifica  "
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

        ' Clearing first makes Fill replace the table's rows instead of appending them to the
        ' previous result.
        Dialer.MainForm.DataTable7.Clear()
        Dim usuario As String = Dialer.MainForm.StatusText
        Dim Cadena_parapago As String = "select Cuenta,Documento,Fecha,Valor,Interes,Seguro,CodigoCartera, " & _
        "Serial,Banco,Nombre_cliente,Doc_fiador,FormaPago,Nombre_fiador,Nom_Cartera,FechaCre," & _
        "Cod_usu,Area,DocPdo1,Pdo1,DocPdo2,Pdo2,DocPdo3,Pdo3,DocPdo4,Pdo4," & _
        "Valor_cxc,NotaCobro,NombreEmpresa,ConHono,RecargM,UsMod from RECIBOPAGO where Cod_usu = ?usuario"

        cn.ConnectionString =
                    "userid=" _
                  + Dialer.LoginForm.SavedUsernameBox.Text _
                  + ";password=" _
                  + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" _
                  + ";database=" _
                  + Dialer.LoginForm.SavedUsernameBox.Text _
                  + ";server=" + Dialer.LoginForm.SavedServerBox.Text _
                  + ";Connect Timeout=30"
        Try
            cn.Open()
            ' The inner Try reports failures of the query itself, the outer one failures of Open;
            ' either way the Finally closes the connection.
            Try
                cmd.Connection = cn
                cmd.CommandText = Cadena_parapago
                cmd.Parameters.Add("?usuario", usuario)
                da.SelectCommand = cmd
                da.Fill(Dialer.MainForm.DataTable7)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error " & ex.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Error " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then cn.Close()
        End Try
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

        cn.ConnectionString = "data source=" & Dialer.LoginForm.SavedServerBox.Text & _
                      ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                    ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                    ";database=" & Dialer.LoginForm.SavedUsernameBox.Text & _
                    ";Connect Timeout=30"
        cmd.Connection = cn
        ' Updates only the usuarios row whose Usu equals MainForm.StatusText, setting its password
        ' to the text typed in InputBox.
        cmd.CommandText = "update usuarios SET Password =?pass where Usu =?usu"
        cmd.Parameters.Add("?usu", Dialer.MainForm.StatusText.ToString)
        cmd.Parameters.Add("?pass", InputBox.Text)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox("Error " & myerror.Message)
            ' Return skips the logging and refresh below, but the Finally still runs first and
            ' closes the connection.
            Return
        Finally
            If cn.State <> ConnectionState.Closed Then cn.Close()
        End Try
        ' Reached only after the update succeeded; both calls open and close their own
        ' connections.
        Busca_recibo()
        edatos_usuario()

        Dialer.MainForm.AddressBox2.Text = InputBox.Text
        Dialer.MainForm.ContextBox.Text = "DATOS ACTUALIZADOS POR  "
        Me.Hide()

    End Sub

End Class
End Namespace
