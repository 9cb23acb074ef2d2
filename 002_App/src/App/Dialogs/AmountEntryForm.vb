' Lets the user replace the current customer's fax number. On load, the dialog shows the existing
' fax held in a main-form text box, and its entry box accepts only digits, periods and backspace.
' Saving updates the customer record and appends a note with the old and new values to the
' collections history. It then reloads that history into the main form's table, pushes the new
' value back to the main form and hides the dialog. Each database step opens and closes its own
' connection, built from the login form's saved server, user and password.
Imports MySql.Data.MySqlClient

Namespace App.Dialogs
    Partial Friend NotInheritable Class AmountEntryForm

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()

            'Add any initialization after the InitializeComponent() call

        End Sub

        ''' <summary>
        ''' Shows the current fax. The loop body runs at most once and exits, so it acts as an If. A
        ''' numeric value such as 5551234567 shows as "(555) 123-4567". Text that cannot convert to
        ''' Double is shown as it is.
        ''' </summary>
        Private Sub New_Cust_Contact_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Do While Dialer.MainForm.SharedTextBox32.Text.Trim <> "MULTIPLE CUSTOMERS"
                Dim PhoneNumber As Double
                If Double.TryParse(Dialer.MainForm.SharedTextBox32.Text, PhoneNumber) Then
                    Label2.Text = Format(PhoneNumber, "(###) ###-####")
                Else
                    Label2.Text = Dialer.MainForm.SharedTextBox32.Text
                End If
                Exit Sub
            Loop
            ' Reached only when the shared box, after trimming, reads exactly this marker, so
            ' there is no single number to format.
            Label2.Text = "MULTIPLE CUSTOMERS"
        End Sub

        Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
            Select Case True
                ' Digits are matched as characters strictly between '/' and ':', that is '0'
                ' through '9'. And binds tighter than Or, so the test reads (digit) Or backspace
                ' Or period.
                Case e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ChrW(Keys.Back) Or e.KeyChar = "."c
                    e.Handled = False
                Case Else
                    ' Setting Handled to True drops the key before it reaches the box. Control
                    ' characters other than backspace, such as Enter, are rejected too and raise
                    ' the message.
                    e.Handled = True
                    MessageBox.Show("Please enter numbers only", "Collections MAX", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Select
        End Sub

        ''' <summary>
        ''' Appends one history row to collections_tbl for the current customer, with the logged-in
        ''' user, the time, the date and a note naming the old and new fax. It reads the old fax
        ''' from the main form's shared box, so it must run before ImageButton1_Click overwrites
        ''' that box.
        ''' </summary>
        Private Sub ADD_INFO_TO_COLLECTIONS_TBL()
            Dim clsconnection As New MySqlConnection
            Dim clscommand As New MySqlCommand
            Dim clsadapter As New MySqlDataAdapter
            Dim dt As DateTime = DateTime.Now : Dim LoginTime As String = dt.ToShortTimeString
            dt = DateTime.Now : Dim LoginDate As String = dt.ToShortDateString
            Dim Search_string As String = " "
            ' The password is wrapped in double quotes with embedded quotes doubled, so a ';' or
            ' '"' in it does not split the connection string into extra keys.
            clsconnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & _
          "database=collectionsmaxdb"
            clscommand.Connection = clsconnection
            Dim NOTES As String = "FAX CHANGED ON CONTACT WINDOW FROM: " & Dialer.MainForm.SharedTextBox32.Text & " TO: " & TextBox1.Text
            Try
                clsconnection.Open()
                ' The placeholders are not in numeric order. DATE receives @value4 (the short
                ' date) and FOLLOW receives @value3 (date and time joined by the single space in
                ' Search_string).
                clscommand.CommandText = "insert into collections_tbl (CUST_NUMBER,NAME,TIME,DATE,FOLLOW,NOTES)" & _
                " values(@value,@value1,@value2,@value4,@value3,@VALUE5)"
                clscommand.Prepare()
                clscommand.Parameters.Add("@value", Dialer.MainForm.StatusText.ToString)
                clscommand.Parameters.Add("@value1", Dialer.LoginForm.SavedUsernameBox.Text)
                clscommand.Parameters.Add("@value2", DateTime.Now.ToShortTimeString)
                clscommand.Parameters.Add("@value3", LoginDate & Search_string & LoginTime)
                clscommand.Parameters.Add("@value4", LoginDate.ToString)
                clscommand.Parameters.Add("@value5", NOTES)
                clscommand.ExecuteNonQuery()
            Catch myerror As MySqlException
                MsgBox("Error inserting data: " & myerror.Message)
            Finally
                If clsconnection.State <> ConnectionState.Closed Then
                    clsconnection.Close()
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Rebuilds the main form's DataTable7 from every collections_tbl row for the current
        ''' customer, in ascending FOLLOW order, so the note just inserted appears in the history.
        ''' The table is cleared before the query, so a failed query leaves it empty.
        ''' </summary>
        Private Sub UPDATE_DATABASE()
            Dim dt As DateTime = DateTime.Now : Dim LoginTime As String = dt.ToShortTimeString
            dt = DateTime.Now : Dim LoginDate As String = dt.ToShortDateString
            Dim NOTES As String = "FAX: "
            Dim cls_SQL_Connection As New MySqlConnection
            Dim cls_SQL_Command As New MySqlCommand
            Dim cls_SQL_Adapter As New MySqlDataAdapter
            Dialer.MainForm.DataTable7.Clear()
            Dim CustomerNumber As String = Dialer.MainForm.StatusText
            Dim search_String As String = "select * from collections_tbl where CUST_NUMBER = @value order by FOLLOW asc"
            cls_SQL_Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database=collectionsmaxdb;Connect Timeout=0;"
            Try
                cls_SQL_Connection.Open()
                ' The inner handler catches query and fill errors. The outer one catches a failure
                ' to open the connection.
                Try
                    cls_SQL_Command.Connection = cls_SQL_Connection
                    cls_SQL_Command.CommandText = search_String
                    cls_SQL_Command.Parameters.Add("@value", CustomerNumber)
                    cls_SQL_Adapter.SelectCommand = cls_SQL_Command
                    cls_SQL_Adapter.Fill(Dialer.MainForm.DataTable7)
                Catch myerror As MySqlException
                    MsgBox("Error updating data: " & myerror.Message)
                End Try
            Catch myerror_ As MySqlException
                MessageBox.Show("Error filling the dataadaptor: " & myerror_.Message)
            Finally
                If cls_SQL_Connection.State <> ConnectionState.Closed Then
                    cls_SQL_Connection.Close()
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Saves the typed fax to cust_tbl, then logs the change, reloads the history and updates
        ''' the main form, in that order.
        ''' </summary>
        Private Sub ImageButton1_Click() Handles ImageButton1.Click
            Dim cls_SQL_Connection As New MySqlConnection
            Dim cls_SQL_Command As New MySqlCommand
            Dim cls_SQL_Adapter As New MySqlDataAdapter
            '*****************************************************************UPDATE DATABASE
            cls_SQL_Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & _
          "database=collectionsmaxdb"
            cls_SQL_Command.Connection = cls_SQL_Connection
            Dim updatestring As String = "update cust_tbl set FAX = @value1 where CUST_NUMBER = @value3"

            cls_SQL_Command.CommandText = updatestring
            ' Parameters are matched by name, so adding @value3 before @value1 does not matter.
            cls_SQL_Command.Parameters.Add("@value3", Dialer.MainForm.StatusText.ToString)
            cls_SQL_Command.Parameters.Add("@value1", TextBox1.Text)
            Try
                cls_SQL_Connection.Open()
                cls_SQL_Command.ExecuteNonQuery()
            Catch myerror As MySqlException
                MsgBox("Error updating data: " & myerror.Message)
                ' Exit Sub still runs the Finally block, which closes the connection. The history
                ' note, the reload and the main-form update are skipped, and the dialog stays
                ' open.
                Exit Sub
            Finally
                If cls_SQL_Connection.State <> ConnectionState.Closed Then
                    cls_SQL_Connection.Close()
                End If
            End Try
            Call ADD_INFO_TO_COLLECTIONS_TBL()
            Call UPDATE_DATABASE()
            ' This is copied only after the note is written, because that note reads the old value
            ' from this box.
            Dialer.MainForm.SharedTextBox32.Text = TextBox1.Text
            Dialer.MainForm.ContextBox.Text = "Edited"
            ' Hide keeps the form instance, including the text typed in TextBox1.
            Me.Hide()
        End Sub

        Private Sub ImageButton2_Click() Handles ImageButton2.Click
            ' Hides the dialog without saving, so neither the database nor the main form is
            ' changed.
            Me.Hide()
        End Sub
    End Class
End Namespace
