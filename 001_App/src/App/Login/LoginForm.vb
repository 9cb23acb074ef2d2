Imports MySql.Data.MySqlClient
Namespace App.Login
Public NotInheritable Class LoginForm

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        EjecutarScript()
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Treats the text in TextBox1 as the root password. A test connection is opened and disposed
    ''' first, so a failed login is reported in Label5 without running the insert. Import runs next,
    ''' and the form hides with the success message only if Import does not throw.
    ''' </summary>
    Private Sub EjecutarScript()

        Dim cn As New MySqlConnection()
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' Only this exact prompt text stops the run; an empty box still goes on and connects with
        ' an empty password.
        If TextBox1.Text = "Ingresar Script" Then
            MessageBox.Show("Ingrese el Scrip que debe de ejecutar")
            TextBox1.Focus()
            Exit Sub
        End If

        cn = New MySqlConnection
        cn.ConnectionString = "Persist Security Info=False;Database=maxadmin;server=localhost;user id=root" & _
                ";pwd=" + TextBox1.Text + ";"

        Try
            cn.Open()
        Catch ex As MySqlException
            ' Each listed MySqlException number sets its own Label5 message, and any other number
            ' gets the generic one.
            Select Case ex.Number
                Case 0
                    Label5.Text = "No se puede conectar al Servidor"
                Case 1045
                    Label5.Text = "Acceso Denegado. Por favor revise el Script."
                Case 2000
                    Label5.Text = "Error desconocido"
                Case 2001
                    Label5.Text = "Error al Abrir la Conexion"
                Case 2002

                    Label5.Text = "Tipo Desconocidos de Parametros"
                Case 2003
                    Label5.Text = "Error en la Lectura de Datos"
                Case Else
                    Label5.Text = "Error, Intente Nuevamente"
            End Select
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            cn.Dispose()
        End Try

        ' Import has already shown its own error box before rethrowing, so this catch only skips
        ' hiding the form and the success message.
        Try
            Import()
        Catch ex As MySqlException
            Exit Sub
        End Try

        Me.Hide()
        MessageBox.Show("Se ha resgistrado el Administrador en la Base de Datos", "Informacion", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Inserts one fixed users row over its own connection, built from the same password. On a
    ''' MySqlException it shows the message and rethrows, and the command and connection are
    ''' disposed either way.
    ''' </summary>
    Private Sub Import()

        Dim cn As New MySqlConnection()
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        cmd.Connection = cn
        cmd.CommandText = "INSERT INTO users(UserID,Nombres,Pass,Nivel,Estado) VALUES ('Administrador','Administrador Maxadmin','1','Administrador','1')"
        cn.ConnectionString = "Persist Security Info=False;Database=maxadmin;server=localhost;user id=root" & _
                ";pwd=" + TextBox1.Text + ";"

        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error" + ex.Message)
            Throw
        Finally
            cmd.Dispose()
            cn.Dispose()
        End Try

    End Sub

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Stopping on the first tick makes this run once, moving focus to TextBox1 shortly after Load
    ''' started the timer.
    ''' </summary>
    Private Sub Timer1_Tick_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()
        TextBox1.Focus()
    End Sub

End Class

End Namespace
