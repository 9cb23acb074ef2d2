Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports DataEntryApp
Imports App.Forms2
Imports App.Login
Imports App.Controls
Imports System.Text.RegularExpressions
Namespace ClientManagement
''' <summary>
''' Edits one row of CMAD_ClientData. CancelButton_Click writes the field values back and then
''' reloads whichever cached data set the DialogBox1 flag calls for. SaveButton_Click only hides the
''' form.
''' </summary>
Public NotInheritable Class ClientEntryForm2

    ''' <summary>
    ''' Focus is not set here. The timer sets it on its first tick, after this load handler has
    ''' returned.
    ''' </summary>
    Private Sub ClientEntryForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.RefreshTimer.Start()

    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick

        ' Stopping the timer first makes the tick fire once per load, and each load starts it
        ' again.
        Me.RefreshTimer.Stop()
        Me.ClientNameBox.Focus()

    End Sub

    ''' <summary>
    ''' Reloads DataCache.ClientDataSet with clients whose delete_DateTime is NULL. CAST sorts
    ''' CLIENTNUM as a number, so "10" comes after "9" rather than after "1".
    ''' </summary>
    Private Sub MYSQL_UPDATE_CLIENT_TABLE()
        Dim conn As MySqlConnection = New MySqlConnection()
        Dim comm As MySqlCommand = New MySqlCommand()
        Dim da As MySqlDataAdapter = New MySqlDataAdapter()

        ' The set is cleared before Fill so rows are not appended to the last load. If the
        ' connection or query fails, the set stays empty.
        DataCache.ClientDataSet.Clear()

        Dim s As String
        s = "SELECT CLIENTNUM,NICKNAME, NAME, ADDRESS, CITY, STATE, ZIP, PHONENUM, CONTACTPERSON, NOTES FROM CMAD_ClientData where delete_DateTime is NULL order by CAST(CLIENTNUM as SIGNED)"
        ' The connection takes its server, user and password from the login form's text boxes and
        ' uses database CMSDB, as the other methods here do.
        conn.ConnectionString = _
       "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
       ";USER ID=" & App.Controls.LoginForm._lastUserBox.Text & _
       ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
       ";DATABASE=" & "CMSDB" & _
       ";OLD GUIDS=true"
        ' The outer catch reports connection failures and the inner catch reports query failures.
        ' Neither rethrows, so the caller carries on either way.
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = s
                da.SelectCommand = comm
                da.Fill(DataCache.ClientDataSet)

            Catch myerror As MySqlException

                MsgBox("Error getting data from CMAD_ClientData" & _
                       myerror.Message)
            End Try


        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            '   closing the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes nothing to the database; both branches just hide the form.
    ''' </summary>
    Private Sub SaveButton_Click() Handles SaveButton.Click


        If SessionState.DialogBox1 = "New Client" Then
            SessionState.DialogBox1 = "New Client"
            Me.Hide()
        Else

            Me.Hide()
        End If

    End Sub
    ''' <summary>
    ''' This handler performs the update. It refuses to write while either box still holds its
    ''' placeholder text: "New Client" in ClientNameBox or "New Client Name" in NicknameBox.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click

        If Me.ClientNameBox.Text = "New Client" Then
            MessageBox.Show("Please change the nickname as it cannot be New Client", "STOP!", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If

        If Me.NicknameBox.Text = "New Client Name" Then
            MessageBox.Show("Please update the new client's name", "STOP!", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim conn As MySqlConnection = New MySqlConnection()
        Dim comm As MySqlCommand = New MySqlCommand()
        Dim da As MySqlDataAdapter = New MySqlDataAdapter()

        conn.ConnectionString = _
           "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
           ";USER ID=" & App.Controls.LoginForm._lastUserBox.Text & _
           ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
           ";DATABASE=" & "CMSDB" & _
           ";OLD GUIDS=true"


        comm.Connection = conn
        Dim TREPLACE As String
        ' The row is found by matching compare_nickname to the sanitized ClientNameBox text, so
        ' the stored key must be in the same form. For example, typing O'Brien matches a stored
        ' O!@!Brien.
        TREPLACE = SanitizeInput(Me.ClientNameBox.Text)

        Try
            conn.Open()
            comm.CommandText = _
          "UPDATE CMAD_ClientData " & _
          "SET Nickname = @name, Address = @address, City = @city, " & _
          "State = @state, Zip = @zip, PhoneNum = @phonenum, " & _
          "ContactPerson = @contactperson, Notes = @notes, Password = @password where compare_nickname = @nickname"

            comm.Prepare()
            ' Parameters bind by name, so the order of these Add calls does not matter. @name
            ' writes the NicknameBox text to the Nickname column, while @nickname appears only in
            ' the WHERE clause. If no row matches, zero rows change and no error is raised.
            comm.Parameters.Add("@nickname", TREPLACE)
            comm.Parameters.Add("@address", Me.ClientAddressBox.Text)
            comm.Parameters.Add("@city", Me.ClientCityBox.Text)
            comm.Parameters.Add("@state", Me.ClientStateBox.Text)
            comm.Parameters.Add("@zip", Me.ClientZipBox.Text)
            comm.Parameters.Add("@phonenum", Me.ClientPhoneBox.Text)
            comm.Parameters.Add("@contactperson", Me.ContactPersonBox.Text)
            comm.Parameters.Add("@notes", Me.ClientNotesBox.Text)
            comm.Parameters.Add("@password", Me.PasswordBox.Text)
            comm.Parameters.Add("@name", Me.NicknameBox.Text)

            comm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("IN HERE OWNER0! Error connecting to the server: " & myerror.Message)
            ' On failure the form stays open and no cache is reloaded; the Finally block still
            ' closes the connection.
            Exit Sub

        Finally
            '   closing the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' The flag picks which cache to rebuild for the flow that opened the form. Clearing it
        ' afterwards sends later saves down the default path. This check reads SessionState, while
        ' the next one reads DataContext.
        If SessionState.DialogBox1 = "ADD_CLIENT_FROM_IMPORT" Then
            ADD_LOAD_REPORT_CLIENT_RECORD()
            SessionState.DialogBox1 = ""
            Me.Hide()
        Else

            If DataContext.DialogBox1 = "ADD_CLIENT_FROM_TIME_REPORT" Then

                ADD_TIME_REPORT_CLIENT_RECORD()
                DataContext.DialogBox1 = ""

                Me.Hide()

            Else

                ' Default path: reload the client list so it shows the edited values.
                Call MYSQL_UPDATE_CLIENT_TABLE()
                Me.Hide()

            End If


        End If
    End Sub
    ''' <summary>
    ''' Fills SessionState.ClientSelectDataSet with every row. Unlike MYSQL_UPDATE_CLIENT_TABLE, it
    ''' does not leave out rows whose delete_DateTime is set.
    ''' </summary>
    Private Sub ADD_LOAD_REPORT_CLIENT_RECORD()
        Dim conn As MySqlConnection = New MySqlConnection()
        Dim comm As MySqlCommand = New MySqlCommand()
        Dim da As MySqlDataAdapter = New MySqlDataAdapter()
        SessionState.ClientSelectDataSet.Clear()

        Dim s As String
        s = "SELECT * FROM CMAD_ClientData"
        conn.ConnectionString = _
       "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
       ";USER ID=" & App.Controls.LoginForm._lastUserBox.Text & _
       ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
       ";DATABASE=" & "CMSDB" & _
       ";OLD GUIDS=true"
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = s
                da.SelectCommand = comm
                da.Fill(SessionState.ClientSelectDataSet)


            Catch myerror As MySqlException

                MsgBox("Error getting data from CMAD_ClientData" & _
                       myerror.Message)
            End Try


        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            '   closing the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the time-report client lists by joining clients to time records where
    ''' compare_nickname equals CMRAClient. Deleted time records are left out, and GROUP BY keeps
    ''' one row per CMRAClientID, ordered by CMRAClient.
    ''' </summary>
    Private Sub ADD_TIME_REPORT_CLIENT_RECORD()
        Dim conn As MySqlConnection = New MySqlConnection()
        Dim comm As MySqlCommand = New MySqlCommand()
        Dim da As MySqlDataAdapter = New MySqlDataAdapter()
        DataContext.TimeReportDataSet.Clear()
        ReportDialog.ReportDataSet.Clear()

        Dim s As String
        s = "select CMAD_ClientData.ClientNum, CMAD_ClientData.Nickname,
        CMAD_TimeData.ID, CMAD_TimeData.Cmraclient, CMAD_TimeData.Cmraclientid, CMAD_ClientData.compare_nickname,
        CMAD_TimeData.delete_datetime
        from CMAD_ClientData INNER JOIN CMAD_TimeData
        ON CMAD_ClientData.compare_nickname = CMAD_TimeData.CMRAClient
        WHERE CMAD_TimeData.delete_datetime Is Null
        GROUP BY CMAD_TimeData.CMRAClientID
        ORDER BY CMAD_TimeData.CMRAClient;"
        conn.ConnectionString = _
       "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
       ";USER ID=" & App.Controls.LoginForm._lastUserBox.Text & _
       ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
       ";DATABASE=" & "CMSDB" & _
       ";OLD GUIDS=true"
        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = s
                da.SelectCommand = comm
                ' The same query is run once for each data set, so each set is filled with its own
                ' rows.
                da.Fill(DataContext.TimeReportDataSet)
                comm.Connection = conn
                comm.CommandText = s
                da.SelectCommand = comm
                da.Fill(ReportDialog.ReportDataSet)


            Catch myerror As MySqlException

                MsgBox("Error getting data from CMAD_ClientData" & _
                       myerror.Message)
            End Try


        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            '   closing the connection
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Rewrites characters before they are used as a lookup key. ' becomes !@!, and " becomes !@@!,
    ''' so He said "hi" becomes He said !@@!hi!@@!. The literal text %0D%0A becomes the four
    ''' characters \r\n, since VB does not treat backslash as an escape. Empty input skips all of
    ''' these replacements.
    ''' </summary>
    Public Function SanitizeInput(ByVal rc As String) As String


        If rc = "" Then
        Else
            rc = Replace(rc, "'", "!@!")
            rc = Replace(rc, "%0D%0A", "\r\n")
            rc = Replace(rc, """", "!@@!")
        End If
        ' Without the Multiline option, ^ and $ anchor to the whole string. So only an
        ' all-whitespace value such as "   " comes back empty; any value with other characters
        ' keeps its text.
        Return Regex.Replace(rc, "^\s+$[\r\n]*", "")

    End Function
    ''' <summary>
    ''' Letters, digits, separators such as space, and control keys such as Backspace reach the box.
    ''' Other keys, such as ' or -, are marked handled and dropped.
    ''' </summary>
    Private Sub ClientNameBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ClientNameBox.KeyPress
        If Char.IsDigit(e.KeyChar) Or Char.IsControl(e.KeyChar) Or Char.IsLetter(e.KeyChar) Or Char.IsSeparator(e.KeyChar) Then
        Else
            e.Handled = True
        End If
    End Sub
End Class
End Namespace
