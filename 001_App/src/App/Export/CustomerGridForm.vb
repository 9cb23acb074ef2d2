' Shows customer rows from a MySQL database in a read-only grid and lets the user run a confirmed
' command against the data, then refresh the grid. On load, four text columns are styled, the rows
' are queried, and the result is bound to the grid and also kept in the shared CustomersTable.
' After the Delete button's confirmation, DataView runs one command and then calls NewDataView,
' which refills that same shared table in place so the still-bound grid shows the new rows. Each
' database call opens its own connection built from the server, user and password text currently
' in LoginForm's shared boxes.
Imports MySql.Data.MySqlClient

Namespace App.Export
Public NotInheritable Class CustomerGridForm

    ''' <summary>
    ''' Shared, so it outlives the form instance; NewDataView clears and refills it, so the form
    ''' must have loaded first or it is Nothing.
    ''' </summary>
    Public Shared CustomersTable As DataTable

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

    Private Sub OkButton_Click() Handles OkButton.Click
        ' Hiding rather than closing keeps the instance and its bound table alive for reuse.
        Hide()
    End Sub

    Private Sub CustomerGridForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim table As New DataTable
        Dim tableStyle As New DataGridTableStyle

        tableStyle.AlternatingBackColor = Color.GhostWhite
        tableStyle.SelectionBackColor = Color.LightSteelBlue

        Dim column1 As New DataGridTextBoxColumn

        column1.MappingName = App.Lookup.LookupTables6.Ⴃ(393196566)
        column1.HeaderText = App.Lookup.LookupTables2.jip(393197090)
        column1.Width = 100
        column1.NullText = App.Lookup.StringTable.Ⴃ(393197363)
        column1.Alignment = HorizontalAlignment.Left
        column1.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column1)

        ' The style is attached before columns two to four are added, which still works because
        ' the grid holds the same style object.
        CustomerGrid.TableStyles.Add(tableStyle)

        Dim column2 As New DataGridTextBoxColumn

        column2.MappingName = App.Lookup.LookupTables2.jip(393196564)
        column2.HeaderText = App.Lookup.LookupTables5.Ⴃ(393196658)
        column2.Width = 100
        column2.NullText = App.Lookup.LookupTables4.Ⴃ(393197363)
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column2)

        Dim column3 As New DataGridTextBoxColumn

        column3.MappingName = App.Lookup.LookupTables4.Ⴃ(393196609)
        column3.HeaderText = Messages.StringTables.Ⴃ(1577520291)
        column3.Width = 100
        column3.NullText = App.Lookup.LookupTables7.Ⴃ(393197369)
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column3)

        Dim column4 As New DataGridTextBoxColumn

        column4.Alignment = HorizontalAlignment.Left
        column4.ReadOnly = True
        column4.MappingName = App.Lookup.LookupTables5.Ⴃ(393197281)
        column4.HeaderText = App.Lookup.LookupTables3.Ⴃ(393197489)
        column4.Width = 155
        column4.NullText = App.Lookup.LookupTables6.Ⴃ(393197354)
        tableStyle.GridColumnStyles.Add(column4)

        Dim query As String = App.Lookup.LookupTables2.jip(393196555)
        conn.ConnectionString = App.Lookup.LookupTables6.Ⴃ(393197373) + App.Controls.LoginForm._lastServerBox.Text + App.Lookup.LookupTables4.Ⴃ(393197375) + App.Controls.LoginForm._lastUserBox.Text + App.Lookup.LookupTables4.Ⴃ(393197374) + App.Controls.LoginForm._lastPasswordBox.Text + App.Lookup.LookupTables4.Ⴃ(393197373)
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                adapter.SelectCommand = cmd
                ' The inner handler reports a failed query, while the outer one reports a failed
                ' open; in both cases the table stays empty.
                adapter.Fill(table)
            Catch ex As MySqlException
                MsgBox(App.Lookup.LookupTables5.Ⴃ(393197425) & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(Messages.StringTables.Ⴃ(1577521048) & ex.Message)
        Finally
            ' Closing only a connection that is not already closed avoids closing a connection
            ' that never opened.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Binding happens even after an error, so the grid shows an empty table rather than
        ' staying unbound.
        CustomerGrid.DataSource = table
        CustomersTable = table
    End Sub

    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        ' Only a Yes answer runs the command; No leaves the data untouched.
        If MessageBox.Show(Messages.StringTables.Ⴃ(1577520300), App.Lookup.LookupTables2.jip(393196554), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            DataView()
        End If
    End Sub

    Private Sub DataView()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        conn.ConnectionString = Messages.StringTables.Ⴃ(1577521052) + App.Controls.LoginForm._lastServerBox.Text + App.Lookup.LookupTables2.jip(393197433) + App.Controls.LoginForm._lastUserBox.Text + App.Lookup.LookupTables2.jip(393197432) + App.Controls.LoginForm._lastPasswordBox.Text + App.Lookup.LookupTables2.jip(393197439)
        cmd.Connection = conn
        cmd.CommandText = App.Lookup.LookupTables4.Ⴃ(393196608)
        Try
            conn.Open()
            ' A failure here is only reported; the refresh below still runs because it sits
            ' outside the Try.
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(App.Lookup.LookupTables4.Ⴃ(393197312) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        NewDataView()
    End Sub

    Private Sub NewDataView()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' Clearing rows keeps the columns and the grid binding, so the refill shows up without
        ' reassigning DataSource.
        CustomersTable.Clear()

        Dim query As String = Messages.StringTables.Ⴃ(1577520301)

        conn.ConnectionString = App.Lookup.LookupTables3.Ⴃ(393197404) + App.Controls.LoginForm._lastServerBox.Text + App.Lookup.LookupTables.Ⴃ(393197431) + App.Controls.LoginForm._lastUserBox.Text + App.Lookup.LookupTables.Ⴃ(393197430) + App.Controls.LoginForm._lastPasswordBox.Text + App.Lookup.LookupTables.Ⴃ(393197429)
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                adapter.SelectCommand = cmd
                ' Fill adds rows to the existing shared table, which works because the Clear above
                ' emptied it first.
                adapter.Fill(CustomersTable)
            Catch ex As MySqlException
                MsgBox(App.Lookup.StringTable.Ⴃ(393197361) & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(App.Lookup.LookupTables3.Ⴃ(393197367) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

End Class
End Namespace
