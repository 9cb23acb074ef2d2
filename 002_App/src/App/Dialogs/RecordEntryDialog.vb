Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports Dialer
Namespace App.Dialogs
''' <summary>
''' Confirms a new entry for the client in MainForm.StatusText, then writes the change, logs it and
''' reloads the shared table.
''' </summary>
Friend NotInheritable Class RecordEntryDialog
    Private Sub Forms(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ValueLabel.Text = MainForm.SharedTextBox23.Text
    End Sub

    Private Sub InsertCash()
        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqladptr As New MySqlDataAdapter

        Dim currenttime As String = Date.Now.ToShortTimeString
        Dim currentdate As String = Date.Now.ToShortDateString
        Dim authno As String = " AUTH NO. "

        mysqlconn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" + "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password = " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & "; database=SURLMS"


        command.Connection = mysqlconn

        ' Keeps both values for the history note; for example, old "ABC" and new "XYZ" give
        ' "Update: ABC-XYZ". InputBox uppercases what is typed.
        Dim uccinsert As String = "Update: " & MainForm.SharedTextBox23.Text & "-" & InputBox.Text
        Try
            mysqlconn.Open()
            command.CommandText = "INSERT INTO Moni_Hist (Cli_No, user, Amount, Date, Pay_Method, Notes)VALUES(?Cli_No1, ?User1, ?Amount1, ?Date1, ?Pay_Method1, ?Notes1)"
            command.Prepare()
            command.Parameters.Add("?Cli_No1", MainForm.StatusText.ToString)
            command.Parameters.Add("?User1", Dialer.LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add("?Date1", DateTime.Now.ToShortTimeString)
            ' Holds the date, then " AUTH NO. ", then the time, all as text.
            command.Parameters.Add("?Pay_Method1", currentdate + authno + currenttime)
            command.Parameters.Add("?Amount1", currentdate.ToString)
            command.Parameters.Add("?Notes1", uccinsert)

            command.ExecuteNonQuery()

        Catch sqlex As MySqlException
            MsgBox("Error: " + sqlex.Message)

        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If

        End Try
    End Sub
    ''' <summary>
    ''' Reloads MainForm.DataTable7 with this client's contract_collection rows; it writes nothing.
    ''' </summary>
    Private Sub Cancel()
        Dim currenttime As String = Date.Now.ToShortTimeString
        Dim currentdate As String = Date.Now.ToShortDateString
        Dim authno As String = " AUTH NO. "
        Dim ccc As String
        Dim mysqlconn As New MySqlConnection()
        Dim command1 As New MySqlCommand
        Dim adp As New MySqlDataAdapter

        ' Cleared first so rows from an earlier client do not stay alongside the rows loaded
        ' below.
        MainForm.DataTable7.Clear()
        ccc = MainForm.StatusText

        Dim query As String = "SELECT * FROM contract_collection WHERE Cli_No=?Cli_No1"

        mysqlconn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & "; user id = " & Dialer.LoginForm.SavedUsernameBox.Text & "; password = " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & "; database=SURLMS"

        Try
            mysqlconn.Open()
            Try
                command1.Connection = mysqlconn
                command1.CommandText = query
                command1.Parameters.Add("?Cli_No1", ccc)

                adp.SelectCommand = command1
                adp.Fill(MainForm.DataTable7)

            Catch ex As MySqlException
                MsgBox("Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Error: " & ex.Message)
        Finally
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If
        End Try

    End Sub
    Private Sub cancel_click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub OK_CLICK() Handles SaveButton.Click
        Dim mysqlconn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim sqladptr As New MySqlDataAdapter


        mysqlconn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";" + "user id=" & Dialer.LoginForm.SavedUsernameBox.Text & "; password = " & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & "; database=SURLMS"


        command.Connection = mysqlconn

        command.CommandText = "UPDATE contract_collection SET Agent='SKYPE'WHERE Cli_no=?Cli_no1"
        command.Parameters.Add("?Cli_no1", MainForm.StatusText.ToString)
        command.Parameters.Add("?Agent1", InputBox.Text)
        Try
            mysqlconn.Open()

            command.ExecuteNonQuery()

        Catch sqlex As MySqlException
            MsgBox("Error: " + sqlex.Message)

        Finally
            ' Runs on success and failure. Only MySqlException is caught, so other errors still
            ' propagate after the close.
            If mysqlconn.State <> ConnectionState.Closed Then
                mysqlconn.Close()
            End If

        End Try

        ' Runs after the update, so the reload sees the new Agent value. Each step only shows a
        ' message on a database error, so later steps still run.
        InsertCash()
        Cancel()
        ' The main form is updated even if a database step failed.
        MainForm.SharedTextBox23.Text = InputBox.Text
        MainForm.ContextBox.Text = "SKYPE"
        Me.Hide()
    End Sub
End Class
End Namespace
