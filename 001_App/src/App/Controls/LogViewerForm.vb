Imports MySql.Data.MySqlClient

Namespace App.Controls

Partial Public NotInheritable Class LogViewerForm

    ''' <summary>
    ''' Set only by the Load handler. reloadLOGDATA clears and refills it, so Load must run first.
    ''' </summary>
    Public Shared _logTable As System.Data.DataTable

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Runs once on form load. It builds the read-only column styles, loads this client's notes and
    ''' binds the detail boxes.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim dTableStyle As New DataGridTableStyle
        dTableStyle.AlternatingBackColor = Color.GhostWhite
        dTableStyle.SelectionBackColor = Color.LightSteelBlue
        '''' ENABLE TABLE STYLE to READ-ONLY
        dTableStyle.ReadOnly = True

        Dim customerIDTB As New DataGridTextBoxColumn
        customerIDTB.MappingName = "LogID"
        customerIDTB.HeaderText = "ID #"
        customerIDTB.Width = 140
        customerIDTB.NullText = ""
        customerIDTB.Alignment = HorizontalAlignment.Left
        customerIDTB.ReadOnly = True

        dTableStyle.GridColumnStyles.Add(customerIDTB)

        ' Add this table style object to the data grid's collection of table styles.
        DataGrid1.TableStyles.Add(dTableStyle)

        Dim customerIDTB0 As New DataGridTextBoxColumn
        customerIDTB0.MappingName = "Date"
        customerIDTB0.HeaderText = "Date"
        customerIDTB0.Width = 100
        customerIDTB0.NullText = ""
        customerIDTB0.Alignment = HorizontalAlignment.Left
        customerIDTB0.ReadOnly = True

        dTableStyle.GridColumnStyles.Add(customerIDTB0)

        Dim customerIDTB2 As New DataGridTextBoxColumn
        customerIDTB2.MappingName = "Log_Entry"
        customerIDTB2.HeaderText = "Log_Entry"
        customerIDTB2.Width = 222
        customerIDTB2.NullText = ""
        customerIDTB2.Alignment = HorizontalAlignment.Left

        customerIDTB2.ReadOnly = True

        dTableStyle.GridColumnStyles.Add(customerIDTB2)
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim Dt As New DataTable

        Dim SQL As String

        Dim strIDCB As String = Billing.MainForm.CodeBox.Text

        SQL = "Select LogID, Log_Entry, Date from Logs where GUID_Client = ?client"

        ' These options let rows with zero dates load instead of raising an error on Fill. The
        ' insert and delete connections read no dates and leave them out.
        con.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";Database=collections;Allow Zero Datetime=True;Convert Zero Datetime=True"
        ' The inner Catch reports query errors and the outer one reports connection errors.
        ' Finally closes the connection either way.
        Try
            con.Open()
            Try
                cmd.Connection = con
                cmd.CommandText = SQL
                cmd.Parameters.Add("?client", strIDCB)
                da.SelectCommand = cmd

                da.Fill(Dt)
                Dim count1 As Integer = Me.BindingContext(Dt).Count
                Dim val As String = count1.ToString()
                DataGrid1.DataSource = Dt
            Catch myError As MySqlException
                MsgBox("An error has occurred in submitting the information to the database. The error says: " & myError.Message, MsgBoxStyle.OkOnly)

            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If

        End Try

        ' These bindings share the grid's table and follow its current row. LOGIDBOX therefore
        ' holds the ID that DeleteLOG removes.
        TextBox1.DataBindings.Add(New Binding("Text", Dt, "Log_Entry"))
        LOGIDBOX.DataBindings.Add(New Binding("Text", Dt, "LogID"))
        _logTable = Dt
    End Sub


    Private Sub addLOG(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim timer1 As String = DateTime.Now.ToShortTimeString
        Dim date1 As String = DateTime.Now.ToShortDateString
        Dim composite As String = "/"
        Dim space As String = " "
        conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "Database=collections"
        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = "INSERT INTO Logs(GUID_Client,Log_Entry, Date, TimeStamp,Entered_by) VALUES (?id , ?li, ?timer1, ?date1,?newname)"

            cmd.Prepare()
            cmd.Parameters.Add("?id", Billing.MainForm.CodeBox.Text)
            cmd.Parameters.Add("?li", editLOG.Text)

            ' Parameters bind by name, not by order. The Date column gets the short time, and
            ' TimeStamp gets the short date and time joined by "/".
            cmd.Parameters.Add("?timer1", DateTime.Now.ToShortTimeString)
            cmd.Parameters.Add("?date1", date1 & composite & timer1)
            cmd.Parameters.Add("?date0", date1.ToString)
            cmd.Parameters.Add("?newname", space)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("An error has occurred in submitting the information to the database. The error says: " & ex.Message, MsgBoxStyle.OkOnly)

        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Runs after Finally whether or not the insert succeeded.
        reloadLOGDATA()
    End Sub
    Private Sub reloadLOGDATA()

        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' Fill appends rows to the table, so it is emptied first. Refilling the same shared table
        ' keeps the grid and both bound text boxes attached without rebinding them.
        _logTable.Clear()

        Dim SQL As String

        ' Read at call time, so the reload follows whatever client the main form shows at that
        ' moment.
        Dim strIDCB As String = Billing.MainForm.CodeBox.Text

        SQL = "Select LogID, Log_Entry, Date from Logs where GUID_Client = ?client"

        con.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";Database=collections;Allow Zero Datetime=True;Convert Zero Datetime=True"
        Try
            con.Open()
            Try
                cmd.Connection = con
                cmd.CommandText = SQL
                cmd.Parameters.Add("?client", strIDCB)
                da.SelectCommand = cmd

                da.Fill(_logTable)

            Catch myError As MySqlException
                MsgBox("An error has occurred in submitting the information to the database. The error says: " & myError.Message, MsgBoxStyle.OkOnly)

            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If

        End Try
    End Sub

    Private Sub DeleteLOG(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim result As Integer = MessageBox.Show("Are You Sure?", "Delete a Log", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Nothing is deleted unless Yes is chosen.
        If result = DialogResult.Yes Then

            reallydelLOG()
        End If
    End Sub
    Private Sub reallydelLOG()
        Dim conn6 As New MySqlConnection
        Dim cmd6 As New MySqlCommand
        Dim da6 As New MySqlDataAdapter

        conn6.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & "User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";" & "Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & "Database=collections"

        cmd6.Connection = conn6

        cmd6.CommandText = "Delete from Logs where LogID = @spyro"
        cmd6.Parameters.Add("@spyro", LOGIDBOX.Text)

        Try
            conn6.Open()
            cmd6.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("An error has occurred in submitting the information to the database. The error says: " & ex.Message, MsgBoxStyle.OkOnly)

        Finally
            If conn6.State <> ConnectionState.Closed Then
                conn6.Close()
            End If
        End Try

        ' Reloads even when the delete failed.
        reloadLOGDATA()

    End Sub

    ''' <summary>
    ''' Hiding keeps this instance, its table and its bindings, and Load does not run again if it is
    ''' shown once more.
    ''' </summary>
    Private Sub CloseButton_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

End Class

End Namespace
