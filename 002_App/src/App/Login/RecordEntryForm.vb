' Lets the user pick a customer first name and a payment method, mark the matching credit card as
' 'Activate', log the change and copy the choice back to the main window. Loading the form fills
' the name list, and any change of name restarts RefreshTimer, whose tick loads that name's
' methods into ItemCombo. The save button then runs the update, the transaction log and the
' secondary-password lookup, in that order, before writing to MainForm and hiding. Each method
' opens its own connection from the fields saved on LoginForm and closes it in a Finally block.
Imports MySql.Data.MySqlClient
Imports Dialer
Namespace App.Login
''' <summary>
''' Reads and writes controls on MainForm and LoginForm through their default instances, so both
''' forms must hold their values before this form is used.
''' </summary>
Friend NotInheritable Class RecordEntryForm

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter
        Dim DataTable As New DataTable
        ' The username is also used as the database name. The password is wrapped in double
        ' quotes, and each quote inside it is doubled, so a password ab"c becomes "ab""c" and any
        ' quote or semicolon in it cannot end the value early.
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        ' There is no filter, so every first_name in customer_account is listed, and repeated
        ' names appear more than once.
        Dim SQLQuery1 As String = "SELECT first_name from customer_account"
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
    ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
    ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        ' The outer Catch reports a failure to open the connection, and the inner Catch reports a
        ' failure of the query or fill. Both paths reach the Finally, which closes only a
        ' connection that actually opened.
        Try
            Connection.Open()
            Try
                Command.Connection = Connection
                Command.CommandText = SQLQuery1
                DataAdapter.SelectCommand = Command
                DataAdapter.Fill(DataTable)

                ' Binding the table selects a row, which can raise SelectedIndexChanged and so
                ' start RefreshTimer through the handler below, leading to the first method
                ' lookup.
                CategoryCombo.DataSource = DataTable
                CategoryCombo.DisplayMember = "first_name"
                CategoryCombo.ValueMember = "first_name"

            Catch ex As MySqlException
                MsgBox("Data Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Connection Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

        ' These labels show the values MainForm holds now. They keep showing them after a new
        ' selection, until the save copies the new values back.
        TitleLabel.Text = MainForm.EighthBox.Text
        DetailLabel.Text = MainForm.NinthBox.Text
        RefreshTimer.Start()
    End Sub

    ''' <summary>
    ''' Stopping the timer first makes each Start produce a single lookup, so several name changes
    ''' before a tick lead to one query. The lookup also runs outside the event that changed the
    ''' selection.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        Select_method()

    End Sub
    ''' <summary>
    ''' Fills ItemCombo with the payment methods stored for the name selected in CategoryCombo. Each
    ''' call binds a new table, which replaces the previous list.
    ''' </summary>
    Private Sub Select_method()
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter
        Dim DataTable As New DataTable

        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Dim sq As String
        sq = "SELECT Method FROM payment_method where first_name=@first_name"

        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
        ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
        ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            Connection.Open()
            Try
                Command.Connection = Connection
                Command.CommandText = sq
                ' SelectedValue is the bound first_name. If nothing is selected the parameter is
                ' null, first_name = NULL matches no row, and ItemCombo ends up empty.
                Command.Parameters.Add("@first_name", MySqlDbType.VarChar).Value = CategoryCombo.SelectedValue
                DataAdapter.SelectCommand = Command
                DataAdapter.Fill(DataTable)

                ItemCombo.DataSource = DataTable
                ItemCombo.DisplayMember = "Method"
                ItemCombo.ValueMember = "Method"

            Catch ex As MySqlException
                MsgBox("Data Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Connection Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Only restarts the timer, so the method list is reloaded on the next tick rather than inside
    ''' this event.
    ''' </summary>
    Private Sub ComboBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CategoryCombo.SelectedIndexChanged

        RefreshTimer.Start()


    End Sub

    ''' <summary>
    ''' Inserts one row into the transaction table describing the activation. For example, with
    ''' EighthBox "A", name "B", NinthBox "C" and method "D", the description reads "Resume
    ''' automatic recurring billing A B for account C D".
    ''' </summary>
    Private Sub log_transaction()
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter

        Dim time As String
        time = Date.Now.ToShortTimeString()
        Dim today As String
        today = Date.Now.ToShortDateString()
        Dim dash As String
        dash = " - "
        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
            ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
            ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
        Command.Connection = Connection
        Dim description As String
        description = "Resume automatic recurring billing " + MainForm.EighthBox.Text + " " + CategoryCombo.SelectedValue + " for account " + MainForm.NinthBox.Text + " " + ItemCombo.SelectedValue

        Try
            Connection.Open()
            Command.CommandText = "INSERT INTO transaction(customer_id,account_id,transaction_time,transaction_description,first_name,account_number) VALUES (@customer_id,@account_id,@transaction_time,@transaction_description,@first_name,@account_number)"
            Command.Prepare()

            ' customer_id comes from MainForm.StatusText, while account_id is the login username,
            ' so the two columns hold values from different sources.
            Command.Parameters.Add("@customer_id", MainForm.StatusText.ToString())
            Command.Parameters.Add("@account_id", Dialer.LoginForm.SavedUsernameBox.Text)
            ' Only the short time is stored, with no date part.
            Command.Parameters.Add("@transaction_time", Date.Now.ToShortTimeString())
            Command.Parameters.Add("@transaction_description", description)
            Command.Parameters.Add("@first_name", CategoryCombo.SelectedValue)
            Command.Parameters.Add("@account_number", ItemCombo.SelectedValue)

            Command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Data Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

    End Sub
    ''' <summary>
    ''' Reloads MainForm.DataTable7 with the secondary_password rows for the terminal whose
    ''' ipaddress equals MainForm.StatusText.
    ''' </summary>
    Private Sub Select_secondary_password()

        Dim time As String
        time = Date.Now.ToShortTimeString()
        Dim today As String
        today = Date.Now.ToShortDateString()

        Dim query As String = "select secondary_password from terminal where ipaddress="

        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter
        ' Clearing first keeps rows from earlier calls from piling up, because Fill appends to the
        ' shared table.
        MainForm.DataTable7.Clear()

        Dim title As String
        title = MainForm.StatusText

        Dim SQLQuery As String = "select secondary_password from terminal where ipaddress=@ipaddress"

        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
            ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
            ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Try
            Connection.Open()
            Try
                Command.Connection = Connection
                Command.CommandText = SQLQuery
                Command.Parameters.Add("@ipaddress", MySqlDbType.VarChar).Value = title
                DataAdapter.SelectCommand = Command
                DataAdapter.Fill(MainForm.DataTable7)

            Catch ex As MySqlException
                MsgBox("Data Error: " & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Connection Error: " & ex.Message)
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form instance and its loaded lists are kept for the next
    ''' time it is shown.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles SaveButton.Click
        Dim Connection As New MySqlConnection
        Dim Command As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter

        Connection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & _
            ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & _
            ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text

        Command.Connection = Connection
        ' Sets the status only on rows matching all three keys: account_id from
        ' MainForm.StatusText, the selected first name and the selected method. If no row matches,
        ' nothing changes and no error is raised.
        Command.CommandText = "UPDATE credit_card SET credit_card_status='Activate' WHERE account_id=@account_id AND first_name=@first_name AND Method=@credit_card "

        Command.Parameters.Add("@account_id", MainForm.StatusText.ToString())
        Command.Parameters.Add("@first_name", CategoryCombo.SelectedValue)
        Command.Parameters.Add("@credit_card", ItemCombo.SelectedValue)
        Try
            Connection.Open()
            Command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Data Error: " & ex.Message)
            Exit Sub
        Finally
            If Connection.State <> ConnectionState.Closed Then Connection.Close()
        End Try
        ' The log runs before the main window fields are overwritten below, so its description
        ' pairs the previous name and method with the new selection. It does not run when the
        ' update failed, because the Catch above leaves the sub.
        log_transaction()
        ' Runs after the log, and still before MainForm is updated, because it reads
        ' MainForm.StatusText and refills MainForm.DataTable7.
        Select_secondary_password()
        ' The selected name goes into both EighthBox and SharedTextBox77, and the method into
        ' NinthBox. The labels on this form will show these values the next time it loads.
        MainForm.EighthBox.Text = CStr(CategoryCombo.SelectedValue)
        MainForm.SharedTextBox77.Text = CStr(CategoryCombo.SelectedValue)
        MainForm.NinthBox.Text = CStr(ItemCombo.SelectedValue)
        MainForm.ContextBox.Text = "Activated"
        Me.Hide()
    End Sub
End Class
End Namespace
