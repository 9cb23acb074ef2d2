' Loads one client record from the collections database into the form's text boxes and writes the
' edited values back. On Load, the client named in DataCache.SelectedClientBox is read into a
' DataTable. Its owner column is kept in ownerName, and each box is bound to a column of that
' table. The save button cleans the name and issues an UPDATE keyed on the client name. Only if
' that succeeds does it refill the shared users table and hide the form. Each database method
' opens its own connection from the login form's server, user and password boxes and closes it in
' Finally.
Imports MySql.Data.MySqlClient
Imports System.Text.RegularExpressions
Namespace ClientManagement
Public NotInheritable Class ClientEntryForm

    ' The owner (username_txt) of the loaded client, written back unchanged by the save.
    Private ownerName As Object = DBNull.Value

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ClientEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection  'connection object
        Dim cmd As New MySqlCommand     'command object
        Dim adapter As New MySqlDataAdapter 'adapter object
        Dim table As New DataTable
        ' The client name is passed as the @clientname parameter rather than joined into the SQL
        ' text.
        Dim whereClause As String = "WHERE clientname_txt = @clientname"
        Dim query As String = "SELECT username_txt,clientname_txt,clientstreet_txt,clientaddress1_txt,clientcity_txt,clientstate_txt,clientzip_txt,clientcontactperson_txt,clientphone_txt,clientnotes_txt FROM collections.client_tbl "
        query = query + whereClause

        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=collections" 'connection string
        Try
            conn.Open() 'open connection
            Try
                cmd.Connection = conn 'associate inside dataadapter
                cmd.CommandText = query 'pass query into dataadapter
                ' The value is read from the shared DataCache, so that box must already hold the
                ' client's name before this form loads.
                cmd.Parameters.AddWithValue("@clientname", DataEntryApp.DataCache.SelectedClientBox.Text)
                adapter.SelectCommand = cmd 'associate data adapter with command object
                adapter.Fill(table) 'fill datatable with the data
                ' If several rows share the client name, only the first row's owner is kept.
                If table.Rows.Count > 0 Then ownerName = table.Rows(0)("username_txt")
            Catch ex As MySqlException
                MsgBox("Command Failed: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Connection Failed: " & ex.Message)
        Finally
            ' This parses as (conn.State = ConnectionState.Closed) = False, so the connection is
            ' closed whenever it is in any state other than Closed.
            If conn.State = ConnectionState.Closed = False Then
                conn.Close()
            End If
        End Try

        'BIND CONTENTS TO CONTROLS
        NameBox.DataBindings.Add(New Binding("Text", table, "clientname_txt"))
        AddressBox.DataBindings.Add(New Binding("Text", table, "clientstreet_txt"))
        CityBox.DataBindings.Add(New Binding("Text", table, "clientcity_txt"))
        StateBox.DataBindings.Add(New Binding("Text", table, "clientstate_txt"))
        ZipBox.DataBindings.Add(New Binding("Text", table, "clientzip_txt"))
        PhoneBox.DataBindings.Add(New Binding("Text", table, "clientphone_txt"))
        ContactPersonBox.DataBindings.Add(New Binding("Text", table, "clientcontactperson_txt"))
        NotesBox.DataBindings.Add(New Binding("Text", table, "clientaddress1_txt"))
        PasswordBox.DataBindings.Add(New Binding("Text", table, "clientnotes_txt"))
        NicknameBox.DataBindings.Add(New Binding("Text", table, "clientname_txt"))

    End Sub


    Private Sub LoadUsers()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' The shared table is cleared first so the refill replaces the user list instead of adding
        ' to it.
        DataEntryApp.DataCache.UsersTable.Clear()
        Dim query As String
        query = "SELECT username_txt FROM users_tbl"
        query = query
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=collections" 'connection string 
        Try
            conn.Open() 'open connection
            Try
                cmd.Connection = conn 'associate inside dataadapter
                cmd.CommandText = query 'pass query into dataadapter
                adapter.SelectCommand = cmd 'associate data adapter with command object
                adapter.Fill(DataEntryApp.DataCache.UsersTable) 'fill datatable with the data
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox("Error in Program Type DataSet: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error in Program Type DataSet: " & ex.Message)
        Finally
            If conn.State = ConnectionState.Closed = False Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The replacements run in sequence on the same string, so "Lil Wayne" becomes "Birdman" and
    ''' then "Burrel". They are skipped only when the input is exactly the excluded phrase. Without
    ''' the Multiline option, the regex matches only a string made entirely of whitespace, so "   "
    ''' returns "" while "Bob " is returned unchanged.
    ''' </summary>
    Public Function SanitizeInput(ByVal input As String) As String
        If input <> "I'm a beast" Then
            input = Replace(input, "Lil Wayne", "Birdman", 1, -1, CompareMethod.Binary)
            input = Replace(input, "Birdman", "Burrel", 1, -1, CompareMethod.Binary)
            input = Replace(input, "Rick Ross", "Mista", 1, -1, CompareMethod.Binary)
        End If
        Return Regex.Replace(input, "^\s+$[\r\n]*", "")

    End Function


    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim conn As New MySqlConnection  'connection object
        Dim cmd As New MySqlCommand     'command object
        Dim adapter As New MySqlDataAdapter 'adapter object
        Dim clientName As String = SanitizeInput(NameBox.Text)
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "userid=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "database=collections" 'connection string
        cmd.Connection = conn
        ' Parameters are added in the order of the SET list, then the WHERE value last, which is
        ' taken from NicknameBox and so from the loaded clientname_txt.
        cmd.CommandText = "UPDATE client_tbl SET username_txt = ?, clientname_txt =? ,clientstreet_txt=?,clientaddress1_txt=?,clientcity_txt=?,clientstate_txt=?,clientzip_txt=?,clientphone_txt=?,clientcontactperson_txt=?,clientnotes_txt=? WHERE clientname_txt = ?"
        ' The owner read at load time is written back, so saving leaves username_txt as it was.
        cmd.Parameters.Add("@user", ownerName)
        cmd.Parameters.Add("@name", clientName)
        cmd.Parameters.Add("@street", AddressBox.Text)
        cmd.Parameters.Add("@address", NotesBox.Text)
        cmd.Parameters.Add("@city", CityBox.Text)
        cmd.Parameters.Add("@state", StateBox.Text)
        cmd.Parameters.Add("@zip", ZipBox.Text)
        cmd.Parameters.Add("@phone", PhoneBox.Text)
        cmd.Parameters.Add("@conperson", ContactPersonBox.Text)
        cmd.Parameters.Add("@notes", PasswordBox.Text)
        cmd.Parameters.Add("@clientname", NicknameBox.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Database operation failed: " & ex.Message)
            ' Exit Sub skips the reload and the hide, but Finally still runs and closes the
            ' connection.
            Exit Sub
        Finally
            If conn.State = ConnectionState.Closed = False Then
                conn.Close()
            End If
        End Try
        ' This reload runs only after the update succeeded.
        LoadUsers()
        ' Hiding keeps the instance alive, and Load is raised only before the form is first shown,
        ' so showing it again does not re-query or re-bind.
        Me.Hide()
    End Sub


    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

End Class
End Namespace
