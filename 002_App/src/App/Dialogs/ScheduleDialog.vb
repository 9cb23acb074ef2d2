' Schedules a follow-up call for the account shown on MainForm. OK writes the picked date into the
' reminder column of the important table, then inserts a row into table a, then reloads that
' account's rows from table a into MainForm.DataTable7. Each step opens its own connection to the
' messagesfortoday database using the server, user and password saved on LoginForm, and closes it
' in a Finally block. Cancel only hides the dialog.
Imports MySql.Data.MySqlClient
Imports MySql.Data
Imports Dialer

Namespace App.Dialogs
Friend NotInheritable Class ScheduleDialog

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Shows the value currently in MainForm.SharedTextBox34. The OK handler later puts the picked
    ''' date into that box, so the date appears here the next time the dialog loads.
    ''' </summary>
    Private Sub Form_fayre_for_followup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ValueLabel.Text = MainForm.SharedTextBox34.Text
    End Sub

#Region "settingup reminder"
    ''' <summary>
    ''' Inserts one row into table a. The row holds the account, the logged-in user, the current
    ''' time and date, the picked call date and a readable reason.
    ''' </summary>
    Private Sub SetReminder()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim now As String = DateTime.Now.ToShortTimeString()
        Dim newdate As String = DateTime.Now.ToShortDateString()
        Dim tablename As String = "a"
        Dim specifics As String
        ' The password is wrapped in double quotes, and any quote inside it is doubled, so
        ' semicolons or quotes survive connection-string parsing. For example, ab"c becomes
        ' password="ab""c".
        connection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=messagesfortoday;"
        command.Connection = connection

        ' The reason text takes the account from SharedTextBox34 and the date as the picker
        ' displays it, not as a short date string.
        specifics = "reminder call to account number " + MainForm.SharedTextBox34.Text + " on " + DatePicker.Text

        Try
            connection.Open()
            command.CommandText = "insert into a (account_no, user, time, date, call_date, reason) values (@account_no, @user, @time, @date, @call_date, @reason)"
            command.Prepare()
            command.Parameters.Add("@account_no", MainForm.StatusText.ToString)
            command.Parameters.Add("@user", Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("@time", DateTime.Now.ToShortTimeString)
            ' Today's short date.
            command.Parameters.Add("@date", newdate)
            ' call_date holds the picked date as a short date string; the reason text
            ' repeats it.
            command.Parameters.Add("@call_date", DatePicker.Value.ToShortDateString())
            command.Parameters.Add("@reason", specifics)
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' On a MySQL error the user sees a message and no row is added. Finally still closes
            ' the connection.
            MsgBox("Error setting up a call back reminder for account " & myerror.Message)
        Finally
            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reloads every row in table a for the current account into MainForm.DataTable7, ordered by
    ''' call_date.
    ''' </summary>
    Private Sub CheckForChanges()
        Dim Now As String = DateTime.Now.ToShortTimeString()
        Dim NewDate As String = DateTime.Now.ToShortDateString()
        Dim tablename As String = "remin"
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim sql As String
        ' Fill adds to rows already in the table, so clearing it first leaves only this account's
        ' rows.
        MainForm.DataTable7.Clear()
        Dim acct As String = MainForm.StatusText
        sql = "select * from a where account_no = @account_no order by call_date asc"
        connection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=messagesfortoday;"
        ' The inner Catch reports query or fill errors. The outer Catch reports failures to open
        ' the connection.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql
                command.Parameters.Add("@account_no", acct)
                adapter.SelectCommand = command
                adapter.Fill(MainForm.DataTable7)

            Catch myerror As MySqlException
                MsgBox("Sorry, changes weren't loaded: " + myerror.Message)

            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Changes weren't loaded: " + myerror.Message)
        Finally
            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub
#End Region

    Private Sub PictureBox2_MouseDown() Handles CancelButton.Click
        Me.Hide()
    End Sub


    ''' <summary>
    ''' The steps run in order: update important, insert the reminder row, then reload DataTable7,
    ''' so the reload already includes the new row.
    ''' </summary>
    Private Sub OkButton_Click() Handles OkButton.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim sql As String
        connection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database=messagesfortoday;"
        command.Connection = connection
        sql = "update important set reminder = @reminder where account_no = @account_no"
        command.CommandText = sql
        command.Parameters.Add("@account_no", MainForm.StatusText.ToString)
        command.Parameters.Add("@reminder", DatePicker.Text)
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            ' The error is only shown. Execution continues, so the insert and reload still run
            ' even if this update failed.
            MsgBox("CRITICAL FUNCTION ERROR - SETTING REMINDER - CALL DEVELOPER: " & myerror.Message)
        Finally
            If Not connection.State = ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        SetReminder()
        CheckForChanges()
        ' Writes the picked date back to the main form and marks the context as follow up before
        ' hiding.
        MainForm.SharedTextBox34.Text = DatePicker.Text
        MainForm.ContextBox.Text = "follow up"
        Me.Hide()
    End Sub

End Class
End Namespace
