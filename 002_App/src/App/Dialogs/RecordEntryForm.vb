' A dialog that edits the remarks of a sales record in the MySQL salesdb database and mirrors the
' change back onto the main form. Saving updates salesinfo, then inserts a salestransaction row,
' reloads the record's history into the main form's DataTable7, copies the new text into
' SharedTextBox28 and hides. Each database routine opens its own connection from the login form's
' saved server, username and password boxes, and closes it in Finally. The login form and main
' form instances must already hold those values and the current sales id before Save is pressed.
Imports MySql.Data.MySqlClient
Namespace App.Dialogs
Friend NotInheritable Class RecordEntryForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub

    Private Sub RecordEntryForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the main form's current remark value, which Save later overwrites with the new
        ' code.
        StatusLabel.Text = Dialer.MainForm.SharedTextBox28.Text
    End Sub


    Private Sub LogTransaction()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim timeNow As String = DateTime.Now.ToShortTimeString
        Dim dateNow As String = DateTime.Now.ToShortDateString
        Dim separator As String = ""
        ' The password is wrapped in double quotes, with inner quotes doubled, so semicolons or
        ' quotes in it stay one value; for example a"b becomes "a""b".
        connection.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & "; username= " & Dialer.LoginForm.SavedUsernameBox.Text & "; password= " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database = salesdb"
        command.Connection = connection
        ' Save calls this before copying the new code into SharedTextBox28, so the remark holds
        ' the old value followed by the new one, e.g. old X and new Y give "TRANSACTION Day X from
        ' Y".
        Dim remarks As String = "TRANSACTION Day " & Dialer.MainForm.SharedTextBox28.Text & " from " & CodeTextBox.Text
        Try
            connection.Open()
            command.CommandText = "insert into salestransaction (Transaction_No, Username, Timeperform, Dateperform, day, Remarks) values (?c,?d,?e,?f,?g,?h)"
            command.Prepare()
            command.Parameters.Add("?c", Dialer.MainForm.StatusText.ToString)
            command.Parameters.Add("?d", Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("?e", DateTime.Now.ToShortTimeString)
            command.Parameters.Add("?f", dateNow & separator & timeNow)
            command.Parameters.Add("?g", dateNow.ToString)
            command.Parameters.Add("?h", remarks)
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error " & ex.Message)
        Finally
            ' Runs whether the insert succeeded or failed, so a failed insert never leaves the
            ' connection open.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub


    Private Sub LoadSalesHistory()
        Dim timeNow As String = DateTime.Now.ToShortTimeString
        Dim dateNow As String = DateTime.Now.ToShortDateString
        Dim separator As String = ""

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' Fill appends rows, so the table is emptied first to keep only this record's rows.
        Dialer.MainForm.DataTable7.Clear()
        Dim salesId As String = Dialer.MainForm.StatusText
        ' Oldest transactions come first.
        Dim query As String = "SELECT * FROM salesinfo WHERE Salesid=?sid ORDER BY Trans_date ASC"
        connection.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & "; username= " & Dialer.LoginForm.SavedUsernameBox.Text & "; password= " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database = salesdb"

        Try
            connection.Open()
            ' Query errors are reported here, while the outer catch reports failures to open the
            ' connection; both show the message and continue.
            Try
                command.Connection = connection
                command.CommandText = query
                command.Parameters.Add("?sid", salesId)
                adapter.SelectCommand = command

                adapter.Fill(Dialer.MainForm.DataTable7)

            Catch ex As MySqlException
                MsgBox("Error " & ex.Message)
            End Try

        Catch t As MySqlException
            MessageBox.Show("Error" & t.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Hiding keeps the form instance and its text for reuse.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        connection.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & "; username= " & Dialer.LoginForm.SavedUsernameBox.Text & "; password= " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & "database = salesdb"
        command.Connection = connection
        ' Every salesinfo row sharing this Salesid gets the same remark.
        command.CommandText = "UPDATE salesinfo SET Remarks = ?r1 WHERE Salesid = ?r2"
        command.Parameters.Add("?r1", CodeTextBox.Text)
        command.Parameters.Add("?r2", Dialer.MainForm.StatusText.ToString)
        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch x As MySqlException
            MsgBox("Error " & x.Message)
            Return
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' These run after the update's connection is closed, and only when the update succeeded,
        ' because its catch returns after showing a message.
        LogTransaction()
        LoadSalesHistory()
        Dialer.MainForm.SharedTextBox28.Text = CodeTextBox.Text
        Dialer.MainForm.ContextBox.Text = "TRANSACTION"
        Me.Hide()

    End Sub


End Class
End Namespace
