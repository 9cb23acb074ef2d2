Imports MySql.Data.MySqlClient
Imports App.Text

Namespace App.Dialogs
Friend Class LoginForm
    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the value currently in CodeBox. CancelButton_Click compares this label with the
        ' newly entered text, so the label's value on load decides whether a submitted password
        ' counts as unchanged.
        Me.UserNameLabel.Text = Dialer.MainForm.CodeBox.Text
    End Sub

    ''' <summary>
    ''' Writes the entered password to setup_table for the user identified by MainForm.StatusText.
    ''' On success it logs the change, refreshes the console grid, copies the new password into
    ''' CodeBox and hides the dialog. A MySqlException shows a message and returns before any of
    ''' those follow-up steps run, but Finally still closes the connection.
    ''' </summary>
    Private Sub AddPassword()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' The saved password is wrapped in double quotes, and each embedded quote is doubled, so a
        ' semicolon or quote inside it cannot split the connection string. The database name is
        ' taken from the same box as the user id. The same string is rebuilt in each method here.
        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                            "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                            "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        cmd.Connection = conn
        cmd.CommandText = "UPDATE setup_table SET User_Password = @Password WHERE User_Name = @Name"
        cmd.Parameters.Add("@Name", Dialer.MainForm.StatusText.ToString)
        cmd.Parameters.Add("@Password", PasswordTextBox.Text)
        Try
            conn.Open()
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error Reported : " & myerror.Message)
            Exit Sub
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' Insert_USERLOG runs before CodeBox is overwritten below, so its CodeBox comparison sees
        ' the value from before the update.
        Insert_USERLOG()
        Load_Console()

        Dialer.MainForm.CodeBox.Text = PasswordTextBox.Text
        Dialer.MainForm.ContextBox.Text = "Password has been Updated"
        Me.Hide()

    End Sub

    Private Sub Insert_USERLOG()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' Both parts use the current culture's short formats. DaTime joins the date and time with
        ' a tab.
        Dim Time As String = Date.Now.ToShortTimeString
        Dim Today As String = Date.Now.ToShortDateString
        Dim DaTime As String = Today & vbTab & Time

        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                           "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                           "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        cmd.Connection = conn

        Dim PasswordMask As String = "********"
        Dim New_Line As String
        ' This branch only decides how the masked log text is built. One form holds a single mask,
        ' and the other holds two masks joined by a separator, so the real password never enters
        ' the log.
        If Dialer.MainForm.CodeBox.Text.Trim() = StringDecryptor.DecryptString(41961799) Then
            New_Line = LookupTables2.Decode(41961734) & PasswordMask
        Else
            New_Line = StringTable.Decode(41961745) & PasswordMask & StringDecryptor.DecryptString(41961848) & PasswordMask
        End If

        ' Unlike AddPassword, a failure here only shows a message. The caller still goes on to
        ' refresh the console and update CodeBox.
        Try
            conn.Open()
            cmd.CommandText = StringDecryptor.DecryptString(41961849)
            ' Prepare is called before the parameters are added, and the parameter values are
            ' bound when ExecuteNonQuery runs.
            cmd.Prepare()
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961849), Dialer.MainForm.StatusText.ToString)
            cmd.Parameters.Add(LookupTables4.Decode(41961807), Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41961793), Date.Now.ToShortTimeString)
            cmd.Parameters.Add(StringDecoder.GetString(41961794), DaTime)
            cmd.Parameters.Add(StringDecoder2.GetString(41961801), Today.ToString)
            cmd.Parameters.Add(LookupTables3.DecodeString(41961793), New_Line)
            cmd.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error Reported : " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub
    Private Sub Load_Console()

        Dim Time As String = Date.Now.ToShortTimeString
        Dim Dated As String = Date.Now.ToShortDateString
        Dim Time_Part As String = "Password Change"
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' The table is cleared first so that Fill leaves only the rows for the current CCtrl_ID,
        ' rather than appending them to the earlier results.
        Dialer.MainForm.DataTable7.Clear()

        Dim Grid_ID As String = Dialer.MainForm.StatusText

        Dim query As String
        query = "SELECT * FROM console_count"
        query = query + " WHERE " + "CCtrl_ID = @Grid_ID;"

        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                       "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                       "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            conn.Open()
            ' The inner handler reports query or fill errors. The outer handler catches failures
            ' to open the connection. Either way, Finally closes the connection.
            Try
                cmd.Connection = conn
                cmd.CommandText = query
                cmd.Parameters.Add("@Grid_ID", Grid_ID)
                da.SelectCommand = cmd
                da.Fill(Dialer.MainForm.DataTable7)
            Catch myerror As MySqlException
                MsgBox(LookupTables.Decode(41961826) & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to Database: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' Despite its name, this handler submits the new password. It counts the setup_table rows
    ''' whose password equals the entered text and then takes one of three paths. If the entry
    ''' equals the label value from load, the dialog just hides. Otherwise, a count above zero shows
    ''' an error, and a count of zero calls AddPassword.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Dim Check_Count As Integer
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim find As String = "select count(*)" & _
                             " from setup_table" & _
                             " where setup_table.User_Password=@Password"

        conn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                         "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                         "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try

            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = find
                cmd.Parameters.Add("@Password", PasswordTextBox.Text)
                da.SelectCommand = cmd
                ' count(*) returns a 64-bit integer, and CInt narrows it for the comparison below.
                Check_Count = CInt(cmd.ExecuteScalar())
            Catch myerror As MySqlException
                MsgBox(LookupTables2.Decode(41961816) & myerror.Message)
                ' Both error paths return before the decision below runs, so Check_Count is never
                ' read after a failed query.
                Exit Sub
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Connecting to Database: " & myerror.Message)
            Exit Sub
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        If UserNameLabel.Text = PasswordTextBox.Text Then
            Me.Hide()
        Else
            If Check_Count > 0 Then
                ErrorLabel.Text = "Password Already Exist"
            Else
                AddPassword()
            End If
        End If
    End Sub
End Class
End Namespace
