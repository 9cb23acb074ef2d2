' Lets the user replace a customer's credit value, typed as three segments that are joined with
' hyphens. Clicking CancelButton updates the customers row named by Dialer.MainForm.StatusText. It
' then inserts a billing row describing the change and reloads that account's billing rows into
' Dialer.MainForm.DataTable7. Finally it copies the new value back to the main form. Every
' database call builds its connection string from the saved server, user and password boxes on
' Dialer.LoginForm.
Imports MySql.Data.MySqlClient

Namespace App.Dialogs
Friend NotInheritable Class EntryForm3

    Private Sub EntryForm3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' StatusLabel shows the current credit held in SharedTextBox26, which CancelButton_Click
        ' overwrites with the new value, so the next load shows the latest one.
        StatusLabel.Text = Dialer.MainForm.SharedTextBox26.Text
        ' The timer moves focus to FirstField after loading finishes, and its Tick handler stops
        ' it so this happens once.
        RefreshTimer.Start()
    End Sub

    Private Sub FirstField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstField.TextChanged
        ' Focus moves on only at exactly three characters, so pasting longer text leaves focus in
        ' place.
        Select Case Len(FirstField.Text)
            Case 3 : MiddleField.Focus()
        End Select
    End Sub

    Private Sub MiddleField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MiddleField.TextChanged
        Select Case Len(MiddleField.Text)
            Case 2 : LastField.Focus()

        End Select
    End Sub

    Private Sub LastField_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LastField.TextChanged
        Select Case Len(LastField.Text)
            ' A full last segment moves focus to CancelButton, the button that saves.
            Case 4 : CancelButton.Focus()
        End Select
    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        FirstField.Focus()
    End Sub
    ''' <summary>
    ''' Writes a billing row recording the credit change, using the same connection settings as the
    ''' other database methods.
    ''' </summary>
    Private Sub assigningbalance()

        Dim connection As New MySqlConnection
        Dim balancing As New MySqlCommand
        Dim adaptero As New MySqlDataAdapter
        Dim ttime As String
        Dim cOmptime As String
        ttime = DateTime.Now.ToShortTimeString
        cOmptime = DateTime.Now.ToShortDateString
        ' The literal is wrapped in single quotes and later placed between the date and time text.
        Dim ex As String = "'" & "MONTHLY CHARGE" & "'"
        connection.ConnectionString = "server='" + Dialer.LoginForm.SavedServerBox.Text + "';User Id='" + Dialer.LoginForm.SavedUsernameBox.Text + "';password='" + Dialer.LoginForm.SavedPasswordBox.Text + "';database=collextion"
        balancing.Connection = connection
        Dim cred As String = FirstField.Text + "-" + MiddleField.Text + "-" + LastField.Text
        ' For example, an old value "111-22-3333" and new segments "123", "45", "6789" give
        ' "CREDIT CHANGED FROM 111-22-3333 TO 123-45-6789".
        Dim chargePayer As String = "CREDIT CHANGED FROM " & _
               Dialer.MainForm.SharedTextBox26.Text & " TO " & cred


        Try
            connection.Open()
            
            balancing.CommandText = _
            "Insert into billing(recnum,account,description,datee) values(?,?,?,?)"
            balancing.Prepare()
            balancing.Parameters.Add("@recnum", Dialer.MainForm.StatusText.ToString)
            balancing.Parameters.Add("@account", Dialer.LoginForm.SavedUsernameBox.Text)
            balancing.Parameters.Add("@datee", DateTime.Now.ToShortTimeString)
            balancing.Parameters.Add("@description", cOmptime & ex & ttime)
            balancing.Parameters.Add("@amount", cOmptime.ToString)

            balancing.Parameters.Add("@paymentcode", chargePayer)
            balancing.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reloads every billing row for the current account into the main form's table, so the newly
    ''' inserted row appears there.
    ''' </summary>
    Private Sub assigningCREDITS()


        'opening the table
        Dim tOtime As String
        Dim dayTime As String
        tOtime = DateTime.Now.ToShortTimeString
        dayTime = DateTime.Now.ToShortDateString
        Dim ex As String = "JUNE:06"

        Dim connection As New MySqlConnection
        Dim contract As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' The table is cleared first because Fill appends rows, and a reload would otherwise
        ' duplicate them.
        Dialer.MainForm.DataTable7.Clear()
        Dim accountID As String = Dialer.MainForm.StatusText
        Dim selectstring As String = "SELECT" _
        & " * FROM billing where account=@account"
        connection.ConnectionString = "server='" + Dialer.LoginForm.SavedServerBox.Text + "';User Id='" + Dialer.LoginForm.SavedUsernameBox.Text + "';password='" + Dialer.LoginForm.SavedPasswordBox.Text + "';database=collextion"
        Try

            connection.Open()
            ' The inner handler reports failures from the query or Fill, and the outer one reports
            ' failures to open the connection.
            Try
                contract.Connection = connection
                contract.CommandText = selectstring
                contract.Parameters.AddWithValue("@account", accountID)
                adapter.SelectCommand = contract
                adapter.Fill(Dialer.MainForm.DataTable7)

            Catch myerror As MySqlException
                MsgBox("failed to send data" & "" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error: " & myerror.Message)

        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' OkButton only hides the dialog and saves nothing.
    ''' </summary>
    Private Sub borma() Handles OkButton.Click
        Me.Hide()
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        ' Or evaluates all three tests, and any field whose trimmed text equals four underscores
        ' stops the save before any database work.
        If FirstField.Text.Trim = "____" Or MiddleField.Text.Trim = "____" Or LastField.Text.Trim = "____" Then
            MessageBox.Show("PLEASE PROVIDE YOUR ACCOUNT DETAILS")
            Return
        End If
        Dim connection As New MySqlConnection
        Dim balancing As New MySqlCommand
        Dim adapterdata As New MySqlDataAdapter
        Dim selectstring As String = "SELECT *FROM customers"
        ' For example, "123", "45" and "6789" become "123-45-6789".
        Dim cred As String = FirstField.Text + "-" + MiddleField.Text + "-" + LastField.Text
        connection.ConnectionString = "server='" + Dialer.LoginForm.SavedServerBox.Text + "';User Id='" + Dialer.LoginForm.SavedUsernameBox.Text + "';password='" + Dialer.LoginForm.SavedPasswordBox.Text + "';database=collextion"
        balancing.Connection = connection

        balancing.CommandText = _
         "update customers set credit=@credit where customer=@customer"

        balancing.Parameters.Add("@customer", Dialer.MainForm.StatusText.ToString)
        balancing.Parameters.Add("@credit", cred)

        Try
            connection.Open()

            ' If the update fails, the error is shown but the method still goes on to the billing
            ' insert and reload below.
            balancing.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error:" & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' The order matters: the billing row is inserted before the reload so that DataTable7
        ' includes it.
        assigningbalance()
        assigningCREDITS()
        ' Keeps the main form in step so StatusLabel shows the new credit the next time the dialog
        ' loads.
        Dialer.MainForm.SharedTextBox26.Text = cred
        Dialer.MainForm.ContextBox.Text = "Credit"
        Hide()
    End Sub
End Class
End Namespace
