Imports MySql.Data.MySqlClient
Imports System.Diagnostics.Process
Imports App.Controls
Namespace App.LinkEditor
''' <summary>
''' Form that shows and edits the website link and title stored for the current ident, opens that
''' link in a browser, and reloads the shared locker table after saving.
''' </summary>
Public NotInheritable Class EMAIL_CON

    ''' <summary>
    ''' Hides the form rather than closing it, so the instance and its data bindings stay in memory.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Reads the custom_websites rows whose IDENT_CONTROL equals AppState.CurrentIdent into a local
    ''' table and binds the two boxes to it. Each handler here builds its connection string from the
    ''' server, user and password text on LoginForm.
    ''' </summary>
    Private Sub EMAIL_CON_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim conn As MySqlConnection = New MySqlConnection
        Dim comm As MySqlCommand = New MySqlCommand
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        Dim dt As DataTable = New DataTable
        Dim mkstring As String = ("SELECT * FROM dbase.custom_websites WHERE IDENT_CONTROL = '")
        mkstring = mkstring & AppState.CurrentIdent & "'"

        conn.ConnectionString = "Database=dbase;Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";User Id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                    ";Password=" _
                            & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Try
            conn.Open()

            Try
                comm.Connection = conn
                comm.CommandText = mkstring
                da.SelectCommand = comm
                da.Fill(dt)

            Catch ex As MySqlException
                MsgBox("Error loading database: " & ex.Message)
                ' Returning here skips the bindings below, so both boxes stay empty; the outer
                ' Finally still closes the connection.
                Return
            End Try

        Catch myerror As MySqlException

            MessageBox.Show("Error connecting to the server: " & myerror.Message)
            Return

        Finally
            ' Runs on the success path and on both early Return paths.
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

        ' A binding to the table shows the row at the current position, which is the first row.
        ' When no row matches the ident, both boxes stay blank.
        URLBOX.DataBindings.Add(New Binding("TEXT", dt, "WEBSITE_BOX"))
        DESCRIPTIONBOX.DataBindings.Add(New Binding("TEXT", dt, "WEBSITE_TITLE"))


    End Sub

    ''' <summary>
    ''' Handles Button3's click. It writes both boxes back for the current ident, then refreshes the
    ''' lockers and hides the form. If no row has that ident, the UPDATE changes nothing and raises
    ''' no error.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        Dim conn As MySqlConnection = New MySqlConnection
        Dim comm As MySqlCommand = New MySqlCommand
        Dim da As MySqlDataAdapter = New MySqlDataAdapter
        conn.ConnectionString = "Database=dbase;Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";User Id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                    ";Password=" _
                            & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        comm.Connection = conn
        Try

            conn.Open()

            comm.CommandText = "UPDATE dbase.custom_websites SET WEBSITE_TITLE = ?WEBSITE_TITLE, WEBSITE_BOX = ?WEBSITE_BOX WHERE IDENT_CONTROL = ?IDENT_CONTROL"

            ' Parameters are matched by name, so these Add calls need not follow the order used in
            ' the SQL text.
            comm.Parameters.Add("?IDENT_CONTROL", AppState.CurrentIdent)
            comm.Parameters.Add("?WEBSITE_BOX", URLBOX.Text)
            comm.Parameters.Add("?WEBSITE_TITLE", DESCRIPTIONBOX.Text)


            'Execute the NonQuery.  
            comm.ExecuteNonQuery()

        Catch myerror As MySqlException

            MsgBox("Error updating the database: " & myerror.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then conn.Close()

        End Try

        ' Runs even when the update failed, because the Try above only reports errors.
        REFILL_LOCKERS()

        Me.Hide()


    End Sub

    ''' <summary>
    ''' Clears AppState.LockerTable before connecting, so a failed connection or query leaves the
    ''' shared table empty, with only a message shown.
    ''' </summary>
    Private Sub REFILL_LOCKERS()
        Dim conn As MySqlConnection = New MySqlConnection
        Dim comm As MySqlCommand = New MySqlCommand
        Dim da As MySqlDataAdapter = New MySqlDataAdapter


        AppState.LockerTable.Clear()

        Dim UPDATE_SECURE As String = ("DISCONNECT")

        Dim GETTM As String = ("SELECT * FROM icicle.storage_lockers")




        conn.ConnectionString = "Database=icicle;Data Source=" & App.Controls.LoginForm._lastServerBox.Text & ";User Id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                    ";Password=" _
                            & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Try
            conn.Open()


            Try
                comm.Connection = conn
                comm.CommandText = GETTM

                da.SelectCommand = comm
                da.Fill(AppState.LockerTable)
            Catch ex As MySqlException
                MsgBox("Error loading database: " & ex.Message)
            End Try


        Catch ex As MySqlException
            MessageBox.Show("Error connecting to the server: " & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then conn.Close()

        End Try

    End Sub

    ''' <summary>
    ''' Handles Button1's click. It opens the URL box's address with the system's default handler
    ''' through Process.Start, which is imported at file level.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The text is trimmed, and the comparison is case-sensitive, so "disconnect" in lower case
        ' goes on to the address check.
        If URLBOX.Text.Trim = "DISCONNECT" Then
            MessageBox.Show("Access Denied, Restricted." & " Under investigation.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        Else
            Dim address As Uri = Nothing
            If Not TryGetWebAddress(URLBOX.Text, address) Then
                MessageBox.Show("The address is not a valid web address.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            Start(address.AbsoluteUri)
        End If
    End Sub

    Private Shared Function TryGetWebAddress(ByVal text As String, ByRef address As Uri) As Boolean
        ' Nothing becomes an empty string, so a null box yields False instead of an exception.
        Dim value As String = If(text, String.Empty).Trim()
        If Not Uri.TryCreate(value, UriKind.Absolute, address) Then
            If Not Uri.TryCreate("http://" & value, UriKind.Absolute, address) Then Return False
        End If
        ' When this line is reached, address has been set by whichever TryCreate call succeeded.
        ' On the early False return it is Nothing.
        Return address.Scheme = Uri.UriSchemeHttp OrElse address.Scheme = Uri.UriSchemeHttps
    End Function
End Class
End Namespace
