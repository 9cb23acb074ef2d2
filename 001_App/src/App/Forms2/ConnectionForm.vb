' Lets the user pick a database from a list and stores that choice against the current user.
' Loading the form connects to MySQL with the server, user and password text from LoginForm's
' shared boxes, runs a looked-up query, and binds the rows to DatabaseCombo with one extra row
' placed first. OK either writes a looked-up value into MainForm4.SharedEntryBox8 without touching
' the database, or runs a parameterized update and then copies the combo text there. Both buttons
' only hide the form, so the instance and its bound list stay alive for the next showing.
Imports App.Controls
Imports App.Lookup

Namespace App.Forms2
Partial Public NotInheritable Class ConnectionForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        ' Hiding rather than closing keeps this instance, and WinForms raises Load only before the
        ' first display, so the list is not queried again when the form is shown later.
        Me.Hide()
    End Sub


    Private Sub ConnectionForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Populate the DB Drop Down box here
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim dataadp As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim datatable As New DataTable
        Dim strsql As String = LookupTables2.Decode(393196696)


        ' The connection string is read from LoginForm's shared text boxes, so LoginForm must
        ' already hold the server, user and password when this form loads.
        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        Try
            conn.Open()

            ' The inner Try reports query and binding errors with their own message, while the
            ' outer Catch handles a failed Open; Finally closes the connection in either case.
            Try
                comm.Connection = conn
                comm.CommandText = strsql

                dataadp.SelectCommand = comm
                dataadp.Fill(datatable)

                ' Only the display column of the extra row is filled, and inserting it at index 0
                ' makes it the combo's first item, ahead of every queried row.
                Dim fixedRow As DataRow = datatable.NewRow()
                fixedRow(LookupTables3.GetString(393196788)) = Messages.StringTables.GetString(1577519750)
                datatable.Rows.InsertAt(fixedRow, 0)


                DatabaseCombo.DataSource = datatable
                DatabaseCombo.DisplayMember = LookupTables3.GetString(393196788)
                DatabaseCombo.ValueMember = LookupTables2.Decode(393196435)

            Catch msg As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables6.GetString(393197401) & msg.Message)
            End Try

        Catch msg As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & msg.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ' When the displayed text matches this looked-up string, no database write happens and the
        ' shared box gets a looked-up value instead.
        If DatabaseCombo.Text = LookupTables6.GetString(393196452) Then
            MainForm4.SharedEntryBox8.Text = LookupTables2.Decode(393197357)
            Me.Hide()

            Exit Sub
        End If


        'Write the new value to the database HERE
        Dim conn As New MySql.Data.MySqlClient.MySqlConnection
        Dim comm As New MySql.Data.MySqlClient.MySqlCommand
        Dim dataadp As New MySql.Data.MySqlClient.MySqlDataAdapter

        conn.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text & StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)
        comm.Connection = conn


        Try
            ' Open and ExecuteNonQuery errors share one Catch, and because Finally still runs
            ' after Exit Sub, the connection is closed before the method returns.
            conn.Open()

            comm.CommandText = LookupTables2.Decode(393196434)

            ' Both values are bound as named parameters, the current user's id and the combo's
            ' visible text, not its ValueMember.
            comm.Parameters.Add(LookupTables7.GetString(393197398), CurrentUser.UserId)
            comm.Parameters.Add(LookupTables6.GetString(393196443), DatabaseCombo.Text)

            comm.ExecuteNonQuery()
        Catch msg As MySql.Data.MySqlClient.MySqlException
            MsgBox(LookupTables3.GetString(393197368) & msg.Message)
            Exit Sub
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' This runs only when the update succeeded, because a caught error shows a message
        ' and leaves the sub.
        MainForm4.SharedEntryBox8.Text = DatabaseCombo.Text
        Me.Hide()
    End Sub
End Class
End Namespace
