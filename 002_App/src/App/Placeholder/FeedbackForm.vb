' Records a call-back note for the contact shown on the main form. On load the dialog shows that
' contact's phone text and preselects the first time slot. Saving builds a MySQL connection from
' values on the login form and inserts a row into the notes table from main-form fields and this
' dialog's inputs. Only after a successful insert does it hide, set a saved flag on another form
' and possibly start a timer on the main form.
Imports MySql.Data.MySqlClient

Namespace App.Placeholder
Friend Class FeedbackForm

    Private Sub FeedbackForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This is the same country and quantity string that is later stored as CONTACT_ID.
        Label2.Text = Dialer.MainForm.CountryBox.Text + " - " + Dialer.MainForm.QuantityBox.Text
        ' Preselects the first call-back time so SelectedItem has a value at save time; an empty
        ' list would make this throw.
        ListBox1.SelectedIndex = 0
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hides rather than closes, so the form instance and its inputs survive for the next
        ' showing.
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim CONN As New MySqlConnection
        Dim CMND As New MySqlCommand
        Dim MSDA As New MySqlDataAdapter
        Dim TIME As String = DateTime.Now.ToShortTimeString
        Dim DATE_NOW As String = DateTime.Now.ToShortDateString
        Dim PHONE As String
        Dim CALL_DATE As String
        ' Month and day are not zero-padded, so month 3 and day 5 produce year/3/5.
        CALL_DATE = DateTimePicker1.Value.Year & "/" & DateTimePicker1.Value.Month & "/" & DateTimePicker1.Value.Day

        PHONE = Dialer.MainForm.CountryBox.Text + " - " + Dialer.MainForm.QuantityBox.Text
        ' The password is wrapped in double quotes with inner quotes doubled, so a semicolon or
        ' quote inside it stays part of the one value.
        CONN.ConnectionString = "Server=" + Dialer.LoginForm.SavedServerBox.Text + ";" + _
                                       "Database=" + Dialer.LoginForm.SavedUsernameBox.Text + ";" + _
                                       "User Id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";" + _
                                       "Password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";"

        CMND.Connection = CONN
        Try
            CONN.Open()
            CMND.CommandText = "INSERT INTO notes(SALESREP_LOGON,COMMENTS,SUBJECT,CALL_BACK_DATE,CALL_BACK_TIME," + _
                "CONTACT_ID,ACCOUNT_ID)" + _
                " VALUES(@SALESREP_LOGON,@COMMENTS,@SUBJECT,@CALL_BACK_DATE,@CALL_BACK_TIME," + _
                "@CONTACT_ID,@ACCOUNT_ID)"

            '---------'Add parameters 
            CMND.Prepare()

            CMND.Parameters.Add("@SALESREP_LOGON", Dialer.MainForm.CurrentUserId.ToString)
            CMND.Parameters.Add("@CONTACT_ID", PHONE)
            CMND.Parameters.Add("@SUBJECT", Dialer.MainForm.CodeBox.Text)
            CMND.Parameters.Add("@NAME", Dialer.MainForm.NameBox.Text)
            CMND.Parameters.Add("@ACCOUNT_ID", Dialer.MainForm.EighthBox.Text)
            CMND.Parameters.Add("@MAILING_CODE", Dialer.MainForm.NinthBox.Text)
            CMND.Parameters.Add("@DATE_TEXT", DateTimePicker1.Text)
            CMND.Parameters.Add("@CALL_BACK_TIME", ListBox1.SelectedItem)
            CMND.Parameters.Add("@COMMENTS", COMMENTSBOX.Text)
            CMND.Parameters.Add("@CALL_BACK_DATE", CALL_DATE)
            CMND.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Exit Sub skips the success steps, but Finally still closes the connection, and the
            ' dialog stays open for another try.
            MsgBox("ERROR: " + ex.Message)
            Exit Sub
        Finally
            ' close connection to database
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If

        End Try
        ' This runs only when the insert succeeded. Only MySqlException is caught, so any
        ' other exception leaves the method before reaching here.
        Me.Hide()
        CodeEntry.TabbedDialog.NotesSavedFlag.Text = "TRUE"
        ' The timer only starts when the picker's text matches today's short date, meaning the
        ' call-back is scheduled for today.
        If DateTimePicker1.Text = DATE_NOW Then
            Dialer.MainForm.SharedTimer1.Start()
        End If

    End Sub


End Class
End Namespace
