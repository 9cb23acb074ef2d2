Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages
Namespace App.Forms
Public NotInheritable Class DatabaseSelectForm

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub

    Private Sub RightButton_Click() Handles RightButton.Click
        Call Me.Hide()
    End Sub

    ''' <summary>
    ''' On load, queries the server using the login form's last-entered server, user and password,
    ''' and binds the returned rows to ServerComboBox.
    ''' </summary>
    Private Sub DatabaseSelectForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim table As New DataTable

        Dim sql As String = LookupTables6.Ⴃ(393197488)
        sql = sql

        ' The connection string joins text pieces with the login form's shared text boxes, so
        ' those boxes must hold values before this form loads.
        conn.ConnectionString = LookupTables2.jip(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.Ⴃ(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.Ⴃ(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.Ⴃ(1577521044)

        Try
            conn.Open()

            ' The inner handler reports query failures, and the outer one reports failures to open
            ' the connection.
            Try
                ' Define the Command
                cmd.Connection = conn
                cmd.CommandText = sql
                'Define the DataAdapter
                adapter.SelectCommand = cmd
                ' Fill loads every result row into the table before the table is bound as the data
                ' source.
                adapter.Fill(table)

                ' SET THE CONTROL'S DATASOURCE TO THE DATATABLE
                ServerComboBox.DataSource = table
                ServerComboBox.DisplayMember = LookupTables3.Ⴃ(393197458)
                ServerComboBox.ValueMember = LookupTables2.jip(393197468)
            Catch myerror As MySqlException
                MsgBox(LookupTables6.Ⴃ(393197401) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTable.Ⴃ(393197383) & myerror.Message)
        Finally
            ' Runs on success and on failure, and closes the connection only if it is not already
            ' closed.
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try
    End Sub

    Private Sub LeftButton_Click() Handles LeftButton.Click
        ' Copies the shown combo box text to ReminderForm before hiding, whereas RightButton hides
        ' without copying.
        ReminderForm.ActiveLetterBox.Text = ServerComboBox.Text
        Call Me.Hide()
    End Sub
End Class
End Namespace
