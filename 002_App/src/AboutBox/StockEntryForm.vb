Imports Dialer
Imports MySql.Data.MySqlClient

Namespace AboutBox
Friend NotInheritable Class StockEntryForm

    Private Sub SkypeEmailDecision_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ValueLabel.Text = MainForm.SharedTextBox22.Text
    End Sub


    Private Sub mysqlconnection()


        Dim aConnection As New MySqlConnection
        Dim aCommand As New MySqlCommand
        Dim aDataAdapter As New MySqlDataAdapter
        Dim datestring As String
        Dim timestring As String
        Dim mname As String

        timestring = Date.Now.ToShortTimeString
        datestring = Date.Now.ToShortDateString
        mname = " MESSAGE SENT TO #"

        aConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                       ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                       ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                       ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        aCommand.Connection = aConnection

        Dim name As String = MainForm.SharedTextBox22.Text + mname + EntryTextBox.Text

        Try
            aConnection.Open()
            aCommand.CommandText = "INSERT INTO activity_log_2 (user_id, pt_id, time, date, entry_type) VALUES (@1,@2,@4,@6,@7)"
            aCommand.Prepare()

            aCommand.Parameters.Add("@1", MainForm.StatusText.ToString)
            aCommand.Parameters.Add("@2", LoginForm.SavedUsernameBox.Text)
            aCommand.Parameters.Add("@4", Date.Now.ToShortTimeString)
            aCommand.Parameters.Add("@6", datestring + mname + timestring)
            aCommand.Parameters.Add("@7", datestring.ToString)
            aCommand.Parameters.Add("@8", name)
            aCommand.ExecuteNonQuery()

        Catch aMsgSQLException As MySqlException

            MsgBox("ERROR LOADING DATA: " & aMsgSQLException.Message)

        Finally

            If aConnection.State <> ConnectionState.Closed Then
                aConnection.Close()

            End If
        End Try
    End Sub

    Private Sub SelectData()
        Dim timestring As String
        Dim datestring As String
        Dim mname As String

        timestring = Date.Now.ToShortTimeString
        datestring = Date.Now.ToShortDateString
        mname = "Skype"

        Dim aConnection As New MySqlConnection
        Dim aCommand As New MySqlCommand
        Dim aDataAdapter As New MySqlDataAdapter
        MainForm.DataTable7.Clear()

        Dim ptid As String
        ptid = MainForm.StatusText

        Dim Sqlstr As String
        Sqlstr = "SELECT * FROM patient_telephone where pt_id = @1 AND telephone_type = 'Skype'"

        aConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                       ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                       ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                       ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            aConnection.Open()

            Try
                aCommand.Connection = aConnection
                aCommand.CommandText = Sqlstr
                aCommand.Parameters.Add("@1", ptid)
                aDataAdapter.SelectCommand = aCommand
                aDataAdapter.Fill(MainForm.DataTable7)


            Catch aMsgSQLException As MySqlException
                MsgBox("ERROR LOADING DATA: " & aMsgSQLException.Message)
            End Try

        Catch aMsgSQLException As MySqlException
            System.Windows.Forms.MessageBox.Show("ERROR CONNECTING TO DATABASE: " & aMsgSQLException.Message)
        Finally

            If aConnection.State <> ConnectionState.Closed Then
                aConnection.Close()

            End If
        End Try
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub


    Private Sub SaveButton_Click() Handles SaveButton.Click


        If EntryTextBox.Text.Trim = "SELECT" Then
            MessageBox.Show("PLEASE SELECT A VALUE")
            Exit Sub

        Else

            Dim aConnection As New MySqlConnection
            Dim aCommand As New MySqlCommand
            Dim aDataAdapter As New MySqlDataAdapter


            aConnection.ConnectionString = "server=" & LoginForm.SavedServerBox.Text & _
                                       ";userid=" & LoginForm.SavedUsernameBox.Text & _
                                       ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
                                       ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            aCommand.Connection = aConnection

            aCommand.CommandText = "UPDATE patient_telephone SET pref = @1 where pt_id = @2"
            aCommand.Parameters.Add("@2", MainForm.StatusText.ToString)
            aCommand.Parameters.Add("@1", EntryTextBox.Text)

            Try

                aConnection.Open()
                aCommand.ExecuteNonQuery()

            Catch aMsgSQLException As MySqlException

                MsgBox("SORRY: SQL ERROR CODE: " & aMsgSQLException.Message)

            Finally
                If aConnection.State <> ConnectionState.Closed Then
                    aConnection.Close()
                End If
            End Try

            mysqlconnection()
            SelectData()

            MainForm.SharedTextBox22.Text = EntryTextBox.Text
            MainForm.ContextBox.Text = "Preferred"
            Me.Hide()

        End If

    End Sub
End Class
End Namespace
