' A form that takes an address, a contact type and a status, saves them as one row in the MySQL
' contacts table, then reloads all of the current user's contacts into the shared
' DataStore.Records2 table. ImageButton1 checks the text boxes, turns the combo box indexes into
' text, inserts the row, closes the connection, refreshes Records2 through LINKADD2MYSQLDB and
' hides the form. ImageButton2 only hides the form. Both database methods build the same
' connection string from the login form's saved server, username and password fields, and both use
' the main form's StatusText as the user id.
Imports VB = Microsoft.VisualBasic


Namespace AppForms
Friend NotInheritable Class ADDContactForm

    ''' <summary>
    ''' Starting both combo boxes at index 0 means a type and a status string are set on save unless
    ''' the user picks an index the click handler does not map.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.SelectedIndex = 0               'initialize combobox
        ComboBox2.SelectedIndex = 0               'initialize combobox
        Exit Sub
    End Sub

    ''' <summary>
    ''' Clears Records2 and then fills it with this user's rows, so if the connection or query fails
    ''' the shared table is left empty.
    ''' </summary>
    Private Sub LINKADD2MYSQLDB()

        Dim Mytime As System.DateTime = System.DateTime.Now   'time
        Dim timestr As String = Mytime.ToShortTimeString()         'create time  string varible
        Mytime = System.DateTime.Now
        Dim datestr As String = Mytime.ToShortDateString()         'create date  string varible
        Dim extraentryinfo As String = "00:00"

        Dim mysqlconn As New MySql.Data.MySqlClient.MySqlConnection
        Dim mysqlcmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

        DataStore.Records2.Clear()

        Dim userid As String = Dialer.MainForm.StatusText

        'build the command string  (declare containier for string)
        mysqlconn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";UserId=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";port=3306;Pooling=False;" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text


        Dim mysqlqueryend As String = ""
        Dim mysqlquery As String = "SELECT * FROM contacts Where UserId ="
        ' The full query becomes "SELECT * FROM contacts Where UserId =?userid", and the user id
        ' is bound as a parameter instead of being pasted into the text.
        mysqlquery = mysqlquery & "?userid" & mysqlqueryend
        mysqlconn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";UserId=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";port=3306;Pooling=False;" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            mysqlconn.Open()                 'open the connection
            Try
                mysqlcmd.Connection = mysqlconn
                mysqlcmd.CommandText = mysqlquery                 'TRY TO Query the database
                ' This is the same StatusText value that the insert stores as the user id, so a
                ' newly added row is included in this reload.
                mysqlcmd.Parameters.Add("?userid", Dialer.MainForm.StatusText.ToString)

                adapter.SelectCommand = mysqlcmd
                adapter.Fill(DataStore.Records2)

            Catch myerror As MySql.Data.MySqlClient.MySqlException 'errorloop

                MsgBox("Error in data extraction: " & myerror.Message)
                Exit Try
            End Try
        Catch mysqlerror As MySql.Data.MySqlClient.MySqlException  'connection error
            'if connection fails
            MessageBox.Show("CONNECTION Failed: " & mysqlerror.Message)
            ' Leaving the method here still runs the Finally block below.
            Exit Sub

        Finally
            ' The state check also covers the case where Open itself failed and the connection
            ' never opened.
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try
    End Sub
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Dim ADDTYPE, ADDSTATUS As String
        ' The save stops if the first address line, city, state code or zip code is exactly "N/A"
        ' after trimming. The second address line is not checked.
        If Textbox1.Text.Trim = "N/A" Or Textbox2.Text.Trim = "N/A" Or Textbox3.Text.Trim = "N/A" Or Textbox4.Text.Trim = "N/A" Then
            MessageBox.Show("Please Check All Varibles Value are ok", "ERROR-MYSQL", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' An index outside 0 to 4 leaves ADDTYPE as Nothing, and the same holds for ADDSTATUS with
        ' indexes outside 0 to 2.
        If ComboBox1.SelectedIndex = 0 Then
            ADDTYPE = "Tax"
        End If
        If ComboBox1.SelectedIndex = 1 Then
            ADDTYPE = "Tax Penalty"
        End If
        If ComboBox1.SelectedIndex = 2 Then
            ADDTYPE = "Tax Misc"
        End If
        If ComboBox1.SelectedIndex = 3 Then
            ADDTYPE = "Cookies"
        End If
        If ComboBox1.SelectedIndex = 4 Then
            ADDTYPE = "Whore/Hookers"
        End If
        If ComboBox2.SelectedIndex = 0 Then
            ADDSTATUS = "Active"
        End If
        If ComboBox2.SelectedIndex = 1 Then
            ADDSTATUS = "InActive"
        End If
        If ComboBox2.SelectedIndex = 2 Then
            ADDSTATUS = "Paid In Full"
        End If

        Dim mysqlconn As New MySql.Data.MySqlClient.MySqlConnection
        Dim mysqlcmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter

        'CREATE DATE , TIME , ENTRY NAME VAR
        Dim Mytime As System.DateTime = System.DateTime.Now   'time
        Dim timestr As String = Mytime.ToShortTimeString()    'create time  string varible
        Mytime = System.DateTime.Now
        Dim ctimestr As String = Mytime.ToString("HH:mm")
        Mytime = System.DateTime.Now
        Dim ctimestr2 As String = Mytime.ToString("MM:dd:yyyy")
        Mytime = System.DateTime.Now
        Dim ctimestr3 As String = Mytime.ToString("dddd")
        Mytime = System.DateTime.Now
        Dim datestr As String = Mytime.ToShortDateString()              ' create date  string varible
        Dim separator As String = "~"
        ' The value is the weekday name, the 24-hour time such as "14:05", and the month, day and
        ' year joined by colons, with the three parts separated by "~".
        Dim extraentryinfo As Object = ctimestr3 & separator & ctimestr & separator & ctimestr2
        'CREATE SQL OBJECT
        mysqlconn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";UserId=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";port=3306;Pooling=False;" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        mysqlcmd.Connection = mysqlconn

        Try
            mysqlconn.Open()                 'open the connection
            ' With no column list, the ten values go into the table's columns in their defined
            ' order, so the parameters below are added in that sequence.
            mysqlcmd.CommandText = "INSERT INTO contacts VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?)" 'build query string

            mysqlcmd.Prepare()                 'optimize query 
            mysqlcmd.Parameters.Add("?userid", Dialer.MainForm.StatusText.ToString)
            mysqlcmd.Parameters.Add("?address1", Textbox1.Text)
            mysqlcmd.Parameters.Add("?address2", ADDRESS2BOX.Text)
            mysqlcmd.Parameters.Add("?city", Textbox2.Text)
            mysqlcmd.Parameters.Add("?statecode", Textbox3.Text)
            mysqlcmd.Parameters.Add("?zipcode", Textbox4.Text)
            mysqlcmd.Parameters.Add("?extrainfo", extraentryinfo)
            ' The date is the short date in the current culture's format, so the stored text
            ' depends on the machine's regional settings.
            mysqlcmd.Parameters.Add("?date", datestr) 'set current date
            mysqlcmd.Parameters.Add("?type", ADDTYPE)
            mysqlcmd.Parameters.Add("?status", ADDSTATUS)
            mysqlcmd.ExecuteNonQuery()      'create Add contact
        Catch mysqlerror As MySql.Data.MySqlClient.MySqlException 'errorloop
            MsgBox("Command script Issue! " & mysqlerror.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try

        ' This runs after the Finally block whether or not the insert succeeded, so Records2 is
        ' reloaded either way.
        LINKADD2MYSQLDB()
        ' Hiding rather than closing keeps this form instance and its field values for the next
        ' time it is shown.
        Me.Hide()

    End Sub
End Class
End Namespace
