Imports MySql.Data.MySqlClient

Namespace App.Login
Partial Friend NotInheritable Class AttendanceForm
    Private Sub AttendanceForm_Load(ByVal eventSender As Object, ByVal eventArgs As EventArgs) Handles MyBase.Load
        ValueLabel.Text = Dialer.MainForm.SharedTextBox31.Text
    End Sub
    ''' <summary>
    ''' Writes one row to activeUsers recording the removal, using its own connection.
    ''' </summary>
    Private Sub deleteFromMysql()
        Dim con As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim morn As String = DateTime.Now.ToShortTimeString
        Dim todyDate As String = DateTime.Now.ToShortDateString
        Dim separator As String = " "
        Dim connectionServer As System.String = Dialer.LoginForm.SavedServerBox.Text
        Dim connectionUser As System.String = Dialer.LoginForm.SavedUsernameBox.Text
        Dim connectionPassword As System.String = Dialer.LoginForm.SavedPasswordBox.Text
        con.ConnectionString = "Server=" & connectionServer & ";User Id=" & connectionUser & ";Password=" & """" & connectionPassword.Replace("""", """""") & """" & ";Persist Security Info=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        comm.Connection = con
        Dim logs As String = "remove of " & Dialer.MainForm.SharedTextBox31.Text & "  user account"
        Try
            con.Open()
            comm.CommandText = "insert into activeUsers(compName,yearMonDay,dateTime,logs) values(?compName,?yearMonDay,?dateTime,?logs)"
            comm.Prepare()
            comm.Parameters.Add("?compName", Dialer.MainForm.StatusText.ToString)
            comm.Parameters.Add("?userName", Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add("?dateTime", DateTime.Now.ToShortTimeString)
            ' Date and time in the current culture's short formats, joined by one space.
            comm.Parameters.Add("?yearMonDay", todyDate + separator + morn)
            comm.Parameters.Add("?todayDate", todyDate.ToString)
            comm.Parameters.Add("?logs", logs)
            comm.ExecuteNonQuery()
        Catch mysqlError As MySql.Data.MySqlClient.MySqlException
            MsgBox("error: " + mysqlError.Message)
        Finally
            ' Open can fail, so only a connection that did open is closed.
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try
    End Sub
    Private Sub updateUserTable()
        Dim morn As String = DateTime.Now.ToShortTimeString
        Dim todyDate As String = DateTime.Now.ToShortDateString
        Dim jqhfield As String = "jqh"
        Dim con As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' Cleared first so the reload replaces rows instead of appending to them; if the query
        ' fails the table stays empty.
        Dialer.MainForm.DataTable7.Clear()
        Dim usertype As String = Dialer.MainForm.StatusText
        ' Doubling backticks keeps the table name inside one quoted identifier, e.g. a`b becomes
        ' `a``b`.
        Dim sql As String = "select *from `" & usertype.Replace("`", "``") & "`"

        Dim connectionServer As System.String = Dialer.LoginForm.SavedServerBox.Text
        Dim connectionUser As System.String = Dialer.LoginForm.SavedUsernameBox.Text
        Dim connectionPassword As System.String = Dialer.LoginForm.SavedPasswordBox.Text
        con.ConnectionString = "Server=" & connectionServer & ";User Id=" & connectionUser & ";Password=" & """" & connectionPassword.Replace("""", """""") & """" & ";Persist Security Info=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Try
            con.Open()
            ' The inner Try reports query errors apart from connection errors; Finally closes the
            ' connection in both cases.
            Try
                comm.Connection = con
                comm.CommandText = sql
                da.SelectCommand = comm
                da.Fill(Dialer.MainForm.DataTable7)
            Catch fillError As MySql.Data.MySqlClient.MySqlException
                MsgBox("erro " + fillError.Message)
            End Try
        Catch openError As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("error " + openError.Message)
        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Hide keeps this instance and its entered text for the next showing.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub
    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click
        Dim con As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim connectionServer As System.String = Dialer.LoginForm.SavedServerBox.Text
        Dim connectionUser As System.String = Dialer.LoginForm.SavedUsernameBox.Text
        Dim connectionPassword As System.String = Dialer.LoginForm.SavedPasswordBox.Text
        con.ConnectionString = "Server=" & connectionServer & ";User Id=" & connectionUser & ";Password=" & """" & connectionPassword.Replace("""", """""") & """" & ";Persist Security Info=True" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        comm.Connection = con
        ' Both the id and the entered password must match, so a wrong password deletes no row and
        ' raises no error, and the steps below still run.
        comm.CommandText = "DELETE FROM userName where idnumber=?idnumber and password=?password"
        comm.Parameters.Add("?idnumber", Dialer.MainForm.StatusText.ToString)
        comm.Parameters.Add("?password", CodeBox.Text)
        Try
            con.Open()
            comm.ExecuteNonQuery()
        Catch mysqlError As MySql.Data.MySqlClient.MySqlException
            MsgBox("error " + mysqlError.Message)
        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try
        ' Runs after the delete connection is closed, even when the delete failed, because its
        ' errors are only shown, not rethrown.
        deleteFromMysql()
        updateUserTable()
        Dialer.MainForm.SharedTextBox31.Text = CodeBox.Text
        Dialer.MainForm.ContextBox.Text = "removed"
        Me.Hide()
    End Sub
End Class
End Namespace
