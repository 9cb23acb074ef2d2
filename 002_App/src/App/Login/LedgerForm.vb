Imports MySql.Data.MySqlClient
Imports System.Data
Imports Dialer
Namespace App.Login
''' <summary>
''' Dialog that saves a new public price for the product keyed by MainForm.StatusText, logs it to
''' concepto and reloads that product's history.
''' </summary>
Friend NotInheritable Class LedgerForm
    Private Sub LedgerForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim valor As Double

        ' A plain "0" is shown as is; any other value is parsed and shown with grouping and two
        ' decimals, so 1234.5 appears as "1,234.50".
        If MainForm.SharedTextBox35.Text.Trim = "0" Then
            Me.Label2.Text = "0"
        Else
            valor = CDbl(MainForm.SharedTextBox35.Text)
            Me.Label2.Text = Format(valor, "#,##0.00")
        End If

    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' And binds tighter than Or, so this accepts '0' to '9', backspace (ChrW(8)) and '.'.
        If (e.KeyChar > "/" And e.KeyChar < ":" Or e.KeyChar = Microsoft.VisualBasic.ChrW(8) Or e.KeyChar = ".") Then
            e.Handled = False

        Else
            e.Handled = True
            MessageBox.Show("Solo pueden introducirse dígitos", App.Text.LookupTables3.DecodeString(41961775), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Captura()
        Dim Cone As New MySqlConnection
        Dim Micm As New MySqlCommand
        Dim Mida As New MySqlDataAdapter

        Dim s_time As String
        Dim s_Fecha As String
        s_time = Date.Now.ToShortTimeString
        s_Fecha = Date.Now.ToShortDateString

        Dim Hora As String = "Se Actualizó el Producto"

        'Conexion
        Cone.ConnectionString = _
        "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        ";Database=" & "pvdb" & _
        ";Connect Timeout=30"

        Micm.Connection = Cone

        Dim Descripcion As String

        ' Built from SharedTextBox35 before the click handler overwrites it with the new price.
        Descripcion = "Código Prod:" & MainForm.SharedTextBox35.Text & " El precio anterior fué: " & Me.TextBox1.Text

        Try

            Cone.Open()
            Micm.CommandText = "INSERT INTO concepto (folio,usuario,fecha_hora,concepto,fecha,comentarios,importe) VALUES (@FOLIO, @USUARIO, @FECHA_HORA, @CONCEPTO, @FECHA, @COMENTARIOS, @IMPORTE)"
            Micm.Prepare()
            Micm.Parameters.Add("@FOLIO", MainForm.StatusText.ToString)
            Micm.Parameters.Add("@USUARIO", Dialer.LoginForm.SavedUsernameBox.Text)
            Micm.Parameters.Add("@FECHA_HORA", Date.Now.ToShortTimeString)
            Micm.Parameters.Add("@CONCEPTO", s_Fecha + Hora + s_time)
            Micm.Parameters.Add("@FECHA", s_Fecha.ToString)
            Micm.Parameters.Add("@COMENTARIOS", Descripcion)
            Micm.ExecuteNonQuery()

        Catch myException As MySqlException
            MsgBox("Ocurrio un error en la tabla concepto: " & myException.Message)
        Finally
            ' Closes on both success and failure; exceptions other than MySqlException still leave
            ' the method after this runs.
            If Cone.State <> ConnectionState.Closed Then
                Cone.Close()
            End If
        End Try

    End Sub


    Private Sub ConsultaHistorial()
        'Consulta Historial
        Dim s_time As String
        Dim s_Fecha As String
        s_time = Date.Now.ToShortTimeString
        s_Fecha = Date.Now.ToShortDateString
        Dim Concepto As String = "Se Actualizó el Producto"

        Dim Con As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim Adaptador As New MySqlDataAdapter

        'Limpia DataSets
        MainForm.DataTable7.Clear()

        ' The same value is written as folio in Captura, so the reload includes the entry just
        ' inserted.
        Dim cod As String = MainForm.StatusText

        Dim cadena As String = "SELECT * FROM concepto WHERE folio = @FOLIO"

        'Conexion
        Con.ConnectionString = _
        "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        ";Database=" & "pvdb" & _
        ";Connect Timeout=30"

        Try

            Con.Open()
            ' The inner block reports query errors apart from connection errors raised by Open.
            Try
                Command.Connection = Con
                Command.CommandText = cadena
                Command.Parameters.Add("@FOLIO", cod)
                Adaptador.SelectCommand = Command
                Adaptador.Fill(MainForm.DataTable7)

            Catch myException As MySqlException
                MsgBox("Error en Tabla Concepto" & myException.Message)
            End Try

        Catch myException As MySqlException
            MessageBox.Show("Ocurrio un error en la conexion" & myException.Message)
        Finally
            If Con.State <> ConnectionState.Closed Then
                Con.Close()
            End If
        End Try

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim Cone As New MySqlConnection
        Dim Micm As New MySqlCommand
        Dim Mida As New MySqlDataAdapter

        'Conexion
        Cone.ConnectionString = _
        "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
        ";Database=" & "pvdb" & _
        ";Connect Timeout=30"

        Micm.Connection = Cone

        'MOdificamos.
        Micm.CommandText = "UPDATE inventario SET precio_publico = @PRECIO WHERE cod_prod = @CODIGO"
        ' Named parameters bind by name, so their order need not follow the SQL.
        Micm.Parameters.Add("@CODIGO", MainForm.StatusText.ToString)
        Micm.Parameters.Add("@PRECIO", Me.TextBox1.Text)

        Try

            Cone.Open()
            Micm.ExecuteNonQuery()

        Catch myException As MySqlException
            MsgBox("Ocurrio un error: " & myException.Message)
        Finally
            If Cone.State <> ConnectionState.Closed Then
                Cone.Close()
            End If
        End Try

        ' Runs after the update and before SharedTextBox35 changes, so the audit text sees the
        ' value from before this save.
        Call Captura()
        Call ConsultaHistorial()
        MainForm.SharedTextBox35.Text = Me.TextBox1.Text
        MainForm.ContextBox.Text = "Precio Actualizado"
        Me.Hide()
    End Sub
End Class
End Namespace
