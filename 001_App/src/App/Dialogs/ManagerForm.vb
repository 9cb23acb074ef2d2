Imports MySql.Data.MySqlClient
Imports Excel = Microsoft.Office.Interop.Excel
Namespace App.Dialogs
''' <summary>
''' Holds the editor for one manager row: Load fills its boxes from the row whose logname matches
''' ManagerData.LogNameBox, and ImageButton2 writes them back, then reloads the shared list.
''' </summary>
Public Class ManagerForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Reloads every row of the table into ClientManagement.ManagerData.ManagerTable. It is Shared
    ''' so it can be called without a form instance, and the save handler calls it after each
    ''' update.
    ''' </summary>
    Friend Shared Sub fulllist()
        Dim sqlServerConnection As New MySqlConnection
        Dim sqlServerCommand As New MySqlCommand
        Dim sqlServerDataAdapter As New MySqlDataAdapter

        Dim sqlServerStatement As String
        ' The table is cleared before connecting, so a failed connection or query leaves it empty
        ' rather than showing old rows.
        ClientManagement.ManagerData.ManagerTable.Clear()
        sqlServerStatement = "SELECT * FROM maumaurp"
        sqlServerStatement = sqlServerStatement
        ' The connection string uses whatever text is currently in LoginForm's last server, user
        ' and password boxes, with the database name fixed. The other two methods build the same
        ' string, so a change to where credentials come from must be made in all three places.
        sqlServerConnection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text _
                + ";User Id = " & App.Controls.LoginForm._lastUserBox.Text _
                + ";Password = " & App.Controls.LoginForm._lastPasswordBox.Text _
                + ";Database = " & "maumaudb"

        Try

            ' The outer Try catches a failure to open, and the inner Try catches query errors.
            ' Finally closes the connection in every case.
            sqlServerConnection.Open()
            Try
                'set up the commands
                sqlServerCommand.Connection = sqlServerConnection
                sqlServerCommand.CommandText = sqlServerStatement

                sqlServerDataAdapter.SelectCommand = sqlServerCommand
                ' The connection is already open here, so Fill leaves it open, and the Finally
                ' block closes it.
                sqlServerDataAdapter.Fill(ClientManagement.ManagerData.ManagerTable)
            Catch ex As MySqlException

                MsgBox("Error Retrieving Data: " + ex.Message)

            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException

            MessageBox.Show("CONNECTION TO DATABASE NOT ESTABLISHED : " + ex.Message)
        Finally
            If sqlServerConnection.State <> ConnectionState.Closed Then
                sqlServerConnection.Close()
            End If
        End Try

    End Sub


    ''' <summary>
    ''' Runs when the form is first shown and loads the single row for the login name held in
    ''' ManagerData.LogNameBox into a local table.
    ''' </summary>
    Private Sub ManagerForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim sqlServerConnection As New MySqlConnection
        Dim managerCommand As New MySqlCommand
        Dim managerAdapter As New MySqlDataAdapter
        Dim managerDataSet As New DataTable
        Dim sqlServerStatement As String
        Dim sqlServerProcedure As String
        sqlServerConnection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text _
                       + ";User Id = " & App.Controls.LoginForm._lastUserBox.Text _
                       + ";Password = " & App.Controls.LoginForm._lastPasswordBox.Text _
                       + ";Database = " & "maumaudb"

        ' LIMIT 1 caps the result at one row, even if several rows share the same logname.
        sqlServerProcedure = " limit 1"
        sqlServerStatement = "SELECT bonusafter, logname, fullname, pword, tmpcash, sexman FROM maumaurp"
        sqlServerStatement = sqlServerStatement + " WHERE logname = @logname" + sqlServerProcedure
        Try

            sqlServerConnection.Open()
            Try
                'set up the commands
                managerCommand.Connection = sqlServerConnection
                managerCommand.CommandText = sqlServerStatement
                managerCommand.Parameters.AddWithValue("@logname", ClientManagement.ManagerData.LogNameBox.Text)

                managerAdapter.SelectCommand = managerCommand
                managerAdapter.Fill(managerDataSet)
            Catch ex As MySqlException

                MsgBox("Error Retrieving Data: " + ex.Message)
                ' Return still runs Finally but skips the bindings below, so the boxes stay
                ' unbound and empty.
                Return

            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException

            MessageBox.Show("CONNECTION TO DATABASE NOT ESTABLISHED : " + ex.Message)
            Return
        Finally
            If sqlServerConnection.State <> ConnectionState.Closed Then
                sqlServerConnection.Close()
            End If
        End Try

        ' The box named for the login name shows the fullname column, and the full-name box shows
        ' sexman. The save handler writes these boxes back to the same columns, so loading and
        ' saving stay consistent.
        Me.MANAGERLOGINNAMEBOX.DataBindings.Add(New Binding("Text", managerDataSet, "fullname"))
        Me.MANAGERFULLNAMEBOX.DataBindings.Add(New Binding("Text", managerDataSet, "sexman"))
        Me.MANAGERPASSWORDBOX.DataBindings.Add(New Binding("Text", managerDataSet, "pword"))
        ' "BONUSAFTER" still resolves to the bonusafter column because DataTable column lookup
        ' ignores case when only one column matches.
        Me.BONUSAFTERBOX.DataBindings.Add(New Binding("Text", managerDataSet, "BONUSAFTER"))

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' Hiding keeps this instance alive. Load fires only on the first show, so the boxes are
        ' not re-read from the database if the form is shown again.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' The four boxes are checked in order. The first empty one gets a message and focus, and
    ''' nothing is sent to the database until all four have text.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click

        If MANAGERLOGINNAMEBOX.Text = "" Then
            MessageBox.Show("Please check that you Entered Values into the Field: Login Name!", "Required Field(s)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MANAGERLOGINNAMEBOX.Focus()
            Exit Sub
        End If
        If MANAGERFULLNAMEBOX.Text = "" Then
            MessageBox.Show("Please check that you Entered Values into the Field: Full Name!", "Required Field(s)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MANAGERFULLNAMEBOX.Focus()
            Exit Sub
        End If
        If MANAGERPASSWORDBOX.Text = "" Then
            MessageBox.Show("Please check that you Entered Values into the Field: Password!", "Required Field(s)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            MANAGERPASSWORDBOX.Focus()
            Exit Sub
        End If
        If BONUSAFTERBOX.Text = "" Then
            MessageBox.Show("Please check that you Entered Values into the Field: Bonus After", "Required Field(s)", MessageBoxButtons.OK, MessageBoxIcon.Error)
            BONUSAFTERBOX.Focus()
            Exit Sub
        End If


        Dim sqlServerConnection As New MySqlConnection
        Dim sqlServerCommand As New MySqlCommand
        Dim sqlServerDataAdapter As New MySqlDataAdapter

        Dim sqlServerStatement As String
        sqlServerConnection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text _
                        + ";User Id = " & App.Controls.LoginForm._lastUserBox.Text _
                        + ";Password = " & App.Controls.LoginForm._lastPasswordBox.Text _
                        + ";Database = " & "maumaudb"

        sqlServerCommand.Connection = sqlServerConnection

        Try
            'open the connection to the SQLServer
            sqlServerConnection.Open()

            ' logname is both set from and matched against @lognames, so this update never changes
            ' a row's login name; it only rewrites the other four columns.
            sqlServerStatement = "update maumaurp set fullname=@fullnames, logname=@lognames, pword=@pswords, sexman=@fullman, bonusafter=@bonuses WHERE logname=@lognames"


            sqlServerCommand.CommandText = sqlServerStatement

            sqlServerCommand.Parameters.Add("@lognames", ClientManagement.ManagerData.LogNameBox.Text)
            sqlServerCommand.Parameters.Add("@fullman", MANAGERFULLNAMEBOX.Text)
            sqlServerCommand.Parameters.Add("@fullnames", MANAGERLOGINNAMEBOX.Text)
            sqlServerCommand.Parameters.Add("@pswords", MANAGERPASSWORDBOX.Text)
            sqlServerCommand.Parameters.Add("@bonuses", BONUSAFTERBOX.Text)

            ' If no row matches the logname, zero rows are updated and no error is raised.
            sqlServerCommand.ExecuteNonQuery()
        Catch ex As MySqlException

            MsgBox("Error Updating Users in SQL Server: " + ex.Message)

        Finally
            If sqlServerConnection.State <> ConnectionState.Closed Then
                sqlServerConnection.Close()
            End If
        End Try
        ' The list reload and hide run even after an update error, because the Catch only shows a
        ' message.
        fulllist()

        Me.Hide()

    End Sub
End Class
End Namespace
