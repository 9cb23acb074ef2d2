' Prepares the settings form's data from a MySQL configuration table when the form first loads.
' The load handler connects using the server, user and password last entered in the login form's
' shared text boxes, counts the rows in configuration, and then either loads the existing settings
' or first inserts a default row. Both paths end in LoadAndBindData; the seeding method calls it
' itself after closing its own connection. Each database method opens and closes its own
' connection, so the login values are the only state they share. Clicking ImageButton1 only hides
' the form.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hiding keeps the form instance and its bound values alive, and the Load event is raised only
    ''' on the first show, so showing the form again does not reload the configuration.
    ''' </summary>
    Private Sub Dismiss() Handles ImageButton1.Click
        Me.Hide()
    End Sub

    Private Sub OnNoOpClick(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    ''' <summary>
    ''' Runs once, on the form's first load: counts rows, and an empty table is seeded before any
    ''' data is bound.
    ''' </summary>
    Private Sub LoadOrSeedConfiguration(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim conn As MySqlConnection = New MySqlConnection
        Dim cmdQuery As MySqlCommand = New MySqlCommand
        Dim dataAdp As MySqlDataAdapter = New MySqlDataAdapter

        Dim countQuery As String = "Select Count(*) from configuration"

        ' With server "db1", user "u" and password "p", this gives
        ' "server=db1;database=DATABASE_NAME;User Id=u;password=p;".
        conn.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";database=DATABASE_NAME;User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"

        ' The outer Try reports failures to open the connection, and the inner Try reports
        ' failures of the count or load, so the user sees which stage failed.
        Try
            conn.Open()

            Try
                cmdQuery.Connection = conn
                cmdQuery.CommandText = countQuery
                dataAdp.SelectCommand = cmdQuery

                ' Count(*) returns exactly one row, so ExecuteScalar yields a single number, which
                ' CInt narrows: 0 for an empty table, 1 after a seed.
                Dim rowCount As Integer = CInt(cmdQuery.ExecuteScalar())
                If rowCount = 0 Then

                    SeedDefaultData()
                    ' Exit Sub still passes through the Finally below, so this connection is
                    ' closed; the data is loaded inside SeedDefaultData instead of on the next
                    ' line.
                    Exit Sub

                End If

                ' Runs while this method's connection is still open; that connection is closed
                ' only in Finally, after LoadAndBindData returns.
                LoadAndBindData()

            Catch myerror As MySqlException

                MsgBox("Error getting Configuration table list: " + myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " + myerror.Message)
        Finally
            ' If Open failed, the state is already Closed, so Close is called only on the paths
            ' where the connection was opened.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()

            End If

        End Try

    End Sub

    ''' <summary>
    ''' Inserts one default row and then binds the data. It uses its own connection, separate from
    ''' the caller's, which remains open for the whole of this call.
    ''' </summary>
    Private Sub SeedDefaultData()

        Dim conn As MySqlConnection = New MySqlConnection
        Dim cmdQuery As MySqlCommand = New MySqlCommand
        Dim dataAdp As MySqlDataAdapter = New MySqlDataAdapter
        ' Every parameter below is bound to this one value, so the seeded row holds NULL in every
        ' column.
        Dim rocketShare As Object = DBNull.Value
        ' Built from the same login boxes as the load handler, so the row is inserted into the
        ' table that was just counted.
        conn.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";database=DATABASE_NAME;User Id=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";"

        cmdQuery.Connection = conn
        Try
            conn.Open()

            ' Each listed column has a matching @ placeholder in the same order, and the row is
            ' filled only through the parameters added below.
            cmdQuery.CommandText = "INSERT INTO configuration (ConfigId, WinPath, OutputPath, EMailUserName, EMailPassword, EMailReports, SDSignPermission, ISSIsChecked, Fax1, Fax1SignPermission, XRefISCHIsChecked, Fax2, EmailReport1, SDDate1, SDISCHTest1, SDStatus1, SDAdmin1, EMailReport2, SDDate2, SDISCHTest2, SDStatus2, SDAdmin2, EMailReport3, SDDate3, SDISCHTest3, SDStatus3, SDAdmin3, EMailReport4, SDDate4, SDISCHTest4, SDStatus4, SDAdmin4, EMailReport5, SDDate5, SDISCHTest5, SDStatus5, SDAdmin5, EMailReport6, SDDate6, SDISCHTest6, SDStatus6, SDAdmin6, EMailReport7, SDDate7, SDISCHTest7, SDStatus7, SDAdmin7, EMailReport8, SDDate8, SDISCHTest8, SDStatus8, SDAdmin8, EMailReport9)" & _
                " values (@ConfigId, @WinPath, @OutputPath, @EMailUserName, @EMailPassword, @EMailReports, @SDSignPermission, @ISSIsChecked, @Fax1, @Fax1SignPermission, @XRefISCHIsChecked, @Fax2, @EmailReport1, @SDDate1, @SDISCHTest1, @SDStatus1, @SDAdmin1, @EMailReport2, @SDDate2, @SDISCHTest2, @SDStatus2, @SDAdmin2, @EMailReport3, @SDDate3, @SDISCHTest3, @SDStatus3, @SDAdmin3, @EMailReport4, @SDDate4, @SDISCHTest4, @SDStatus4, @SDAdmin4, @EMailReport5, @SDDate5, @SDISCHTest5, @SDStatus5, @SDAdmin5, @EMailReport6, @SDDate6, @SDISCHTest6, @SDStatus6, @SDAdmin6, @EMailReport7, @SDDate7, @SDISCHTest7, @SDStatus7, @SDAdmin7, @EMailReport8, @SDDate8, @SDISCHTest8, @SDStatus8, @SDAdmin8, @EMailReport9)"
            cmdQuery.Prepare()


            ' Parameters are matched to placeholders by name, not by position, so each name here
            ' must equal a placeholder in the values list.
            cmdQuery.Parameters.Add("@ConfigId", rocketShare)
            cmdQuery.Parameters.Add("@WinPath", rocketShare)
            cmdQuery.Parameters.Add("@OutputPath", rocketShare)
            cmdQuery.Parameters.Add("@EMailUserName", rocketShare)
            cmdQuery.Parameters.Add("@EMailPassword", rocketShare)
            cmdQuery.Parameters.Add("@EMailReports", rocketShare)
            cmdQuery.Parameters.Add("@SDSignPermission", rocketShare)
            cmdQuery.Parameters.Add("@ISSIsChecked", rocketShare)
            cmdQuery.Parameters.Add("@Fax1", rocketShare)
            cmdQuery.Parameters.Add("@Fax1SignPermission", rocketShare)
            cmdQuery.Parameters.Add("@XRefISCHIsChecked", rocketShare)
            cmdQuery.Parameters.Add("@Fax2", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport1", rocketShare)
            cmdQuery.Parameters.Add("@SDDate1", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest1", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus1", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin1", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport2", rocketShare)
            cmdQuery.Parameters.Add("@SDDate2", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest2", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus2", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin2", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport3", rocketShare)
            cmdQuery.Parameters.Add("@SDDate3", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest3", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus3", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin3", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport4", rocketShare)
            cmdQuery.Parameters.Add("@SDDate4", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest4", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus4", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin4", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport5", rocketShare)
            cmdQuery.Parameters.Add("@SDDate5", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest5", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus5", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin5", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport6", rocketShare)
            cmdQuery.Parameters.Add("@SDDate6", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest6", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus6", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin6", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport7", rocketShare)
            cmdQuery.Parameters.Add("@SDDate7", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest7", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus7", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin7", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport8", rocketShare)
            cmdQuery.Parameters.Add("@SDDate8", rocketShare)
            cmdQuery.Parameters.Add("@SDISCHTest8", rocketShare)
            cmdQuery.Parameters.Add("@SDStatus8", rocketShare)
            cmdQuery.Parameters.Add("@SDAdmin8", rocketShare)
            cmdQuery.Parameters.Add("@EmailReport9", rocketShare)

            ' Inserts the single row. If it fails, the Catch below shows the server's message and
            ' Finally still closes the connection.
            cmdQuery.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error inserting into Configuration table: " + myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()

            End If

        End Try
        ' Runs after Finally whether or not the insert succeeded, so the form binds whatever the
        ' table now holds, and this method's connection is already closed.
        LoadAndBindData()
    End Sub

End Class
End Namespace
