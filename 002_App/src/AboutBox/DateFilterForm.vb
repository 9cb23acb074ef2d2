' Looks up credito rows for the date text and logged-in user, and loads them into the main form's
' archive table. The connection uses the server, username and password saved on the login form,
' and the username also serves as the client id filter. The query runs once to count matches: with
' none, the user is told and the form stays open. Otherwise it runs again, the results replace the
' archive table's contents, the context caption is set and the form hides.
Imports MySql.Data.MySqlClient
Namespace AboutBox
Friend NotInheritable Class DateFilterForm

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps the form and its entered date for the next showing.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub


    Private Sub QueryButton_Click() Handles QueryButton.Click
        Dim oConn As New MySqlConnection
        Dim oCommand As New MySqlCommand
        Dim ods As New MySqlDataAdapter
        Dim odt As New DataTable
        Dim sSql As String
        Dim nUsuarios As Integer

        sSql = "SELECT * FROM credito Where codigo = @codigo" _
          & " AND idcliente= @idcliente" _
          & " order by codigo"
        ' Values are bound as parameters, so the date text and username never become part of the
        ' SQL text.
        oCommand.Parameters.AddWithValue("@codigo", DatePicker.Text)
        oCommand.Parameters.AddWithValue("@idcliente", Dialer.LoginForm.SavedUsernameBox.Text)

        oConn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text _
                & ";Persist Security Info=yes " _
                & ";User Id=" & Dialer.LoginForm.SavedUsernameBox.Text _
                & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" _
                & ";Database=sam"

        Try
            oConn.Open()
            Try
                oCommand.Connection = oConn
                oCommand.CommandText = sSql
                ods.SelectCommand = oCommand
                ods.Fill(odt)
            Catch myerror As MySqlException
                MsgBox("Se ha producido el siguiente error: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Problemas al conectar con la base de datos. " & myerror.Message)
        Finally
            ' Both failure paths reach this Finally, so the connection is closed before any
            ' reopening below.
            If oConn.State <> ConnectionState.Closed Then
                oConn.Close()
            End If
        End Try

        ' If the first query failed, odt stays empty and the no-credits message follows.
        nUsuarios = BindingContext(odt).Count
        Select Case CInt(nUsuarios.ToString)
            Case 0
                MessageBox.Show( _
                "No existen créditos para " + DatePicker.Text, _
                "Historial de Créditos", _
                MessageBoxButtons.OK, _
                MessageBoxIcon.Information)
                Exit Sub
            Case Else
        End Select


        Dim odtArchive As New DataTable
        Try
            ' The same command and SQL run again on the reopened connection.
            oConn.Open()
            Try
                oCommand.Connection = oConn
                oCommand.CommandText = sSql
                ods.SelectCommand = oCommand
                ods.Fill(odtArchive)
                ' Clear first; otherwise the new rows would add to rows already in the table.
                Dialer.MainForm.ArchiveTable.Clear()
                Dialer.MainForm.ArchiveTable.Merge(odtArchive)
            Catch myerror As MySqlException
                MsgBox(" Error al consultar la base de datos. " + myerror.Message)
                ' Each failure exits early, leaving the archive table, caption and form as they
                ' were.
                Exit Sub
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Problemas al conectar con la base de datos. " + myerror.Message)
            Exit Sub
        Finally
            If oConn.State <> ConnectionState.Closed Then
                oConn.Close()
            End If
        End Try

        ' The caption is set only when the second query succeeded.
        Dialer.MainForm.ContextBox.Text = "Créditos"
        Me.Hide()

    End Sub

End Class
End Namespace
