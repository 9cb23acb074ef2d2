' Records a follow-up date for the account shown on the main form. On load it copies the main
' form's SharedTextBox19 into Label2 and presets the picker. Saving runs these steps in order:
' write the picked date to the account's follow column, append a note row, refill the main form's
' DataTable7 from accounts, push the date back to the main form, then hide. Each database step
' opens its own connection to the collections database with the login form's saved credentials and
' closes it in a Finally block.
Imports MySql.Data.MySqlClient
Namespace App.Login
Friend NotInheritable Class RecordEntryForm2

    Private Sub RecordEntryForm2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = Dialer.MainForm.SharedTextBox19.Text
        ' The picker starts twenty years before today.
        DateTimePicker1.Text = Today.AddYears(-20)
    End Sub

    Private Sub SaveFollowUpNote()
        'save fup info in collections db
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim timeText As String = Date.Now.ToShortTimeString()
        Dim dateText As String = Date.Now.ToShortDateString()
        Dim separator As String = " : "
        Dim note As String
        ' The password is wrapped in double quotes with embedded quotes doubled, so characters
        ' such as semicolons stay inside the value.
        conn.ConnectionString = "Server=" + Dialer.LoginForm.SavedServerBox.Text + ";" + "User Id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";" + "password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=" + "collections"
        cmd.Connection = conn
        ' Only the exact text "Collection Completed" gets the completion wording. Any other value
        ' is treated as a follow-up label.
        If Dialer.MainForm.SharedTextBox19.Text = "Collection Completed" Then
            note = "Collection Completed; " + DateTimePicker1.Text
        Else
            note = "Follow Up for " + Dialer.MainForm.SharedTextBox19.Text + "; " + DateTimePicker1.Text
        End If

        Try
            conn.Open()
            ' The @case parameter fills both casenumber and user, so both columns receive the
            ' logged-in username.
            cmd.CommandText = "INSERT INTO notes(case_id,casenumber,noteid,date,time,user,note) VALUES (@pid,@case,@noteid,@date," + "@time,@case,@followup)"
            cmd.Prepare()
            cmd.Parameters.Add("@pid", Dialer.MainForm.StatusText.ToString)
            cmd.Parameters.Add("@case", Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add("@time", Date.Now.ToShortTimeString())
            ' The note id joins the date and time with " : " between them.
            cmd.Parameters.Add("@noteid", dateText + separator + timeText)
            cmd.Parameters.Add("@date", dateText.ToString)
            cmd.Parameters.Add("@followup", note)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error: " + ex.Message)
        Finally
            ' Close runs only if Open got far enough to change the state.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub ReloadAccount()
        Dim timeText As String = Date.Now.ToShortTimeString()
        Dim dateText As String = Date.Now.ToShortDateString()
        Dim separator As String = " : "

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' Clearing first leaves DataTable7 holding only the reloaded row, since the query returns
        ' at most one row.
        Dialer.MainForm.DataTable7.Clear()
        Dim caseId As String = Dialer.MainForm.StatusText
        Dim query As String = "SELECT * FROM accounts WHERE case_id = @case_id LIMIT 1"
        conn.ConnectionString = "Server=" + Dialer.LoginForm.SavedServerBox.Text + ";" + "User Id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";" + "password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=" + "collections"
        Try
            conn.Open()

            ' Query or fill errors show a "User Error" message here. Failures to open the
            ' connection reach the outer handler instead.
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                cmd.Parameters.AddWithValue("@case_id", caseId)

                adapter.SelectCommand = cmd
                adapter.Fill(Dialer.MainForm.DataTable7)

            Catch innerEx As MySqlException
                MsgBox("User Error: " + innerEx.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show("Error: " + ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Cancel hides the form without writing anything.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = "Server=" + Dialer.LoginForm.SavedServerBox.Text + ";" + "User Id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";" + "password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=" + "collections"

        cmd.Connection = conn

        ' The update runs before the note and reload, so the reloaded row shows the new follow
        ' value. If the update fails, the message is shown and the later steps still run.
        cmd.CommandText = "UPDATE accounts SET follow=@follow WHERE case_id=    @case_id"

        cmd.Parameters.Add("@case_id", Dialer.MainForm.StatusText.ToString)
        cmd.Parameters.Add("@follow", DateTimePicker1.Text)

        Try
            conn.Open()

            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox("User Error: " + ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        SaveFollowUpNote()
        ReloadAccount()

        ' The main form then shows the chosen date. The next load of this form copies it into
        ' Label2.
        Dialer.MainForm.SharedTextBox19.Text = DateTimePicker1.Text
        Dialer.MainForm.ContextBox.Text = "Phone Call"

        Me.Hide()
    End Sub

End Class
End Namespace
