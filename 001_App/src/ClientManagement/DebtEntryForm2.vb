' This form edits a scheduled payment entry. On load it fills the portfolio combo with account
' names from the database. On save it writes the entered amount, date, notes, debt type and
' selected portfolio into the schedule table. Each database method builds its own connection from
' the server, user and password last typed on the login form, runs one command, shows MySQL errors
' in a message box and closes the connection in Finally. After a successful save, shared session
' and data-context state decide how the form closes.
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Forms2
Imports App.Login
Imports DataEntryApp

Namespace ClientManagement
Public NotInheritable Class DebtEntryForm2

    Private Sub Form6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connect As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adap As New MySqlDataAdapter
        Dim table As New DataTable

        connect.ConnectionString = "Persist Security Info=False;server=" & App.Controls.LoginForm._lastServerBox.Text & ";username=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        Dim sqlCommand1 As String = "Select AccountName FROM vallarex.account"

        Dim query As String
        query = "select AccountName from vallarex.account;"

        connect.ConnectionString = "Persist Security Info=False;server=" & App.Controls.LoginForm._lastServerBox.Text & ";username=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        Try
            connect.Open()

            Try
                comm.Connection = connect
                comm.CommandText = query
                adap.SelectCommand = comm
                adap.Fill(table)
                ' Display and value members are both AccountName, so SelectedValue matches the
                ' text the user sees.
                Me.PortfolioCombo.DataSource = table
                Me.PortfolioCombo.DisplayMember = "AccountName"
                Me.PortfolioCombo.ValueMember = "AccountName"

            Catch myerror As MySqlException
                MsgBox("Error executing the query: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error: " & myerror.Message)

        Finally
            ' If Open threw, the state is still Closed and nothing is done; otherwise the
            ' connection is closed here on both success and error.
            If connect.State = ConnectionState.Closed Then
            Else
                connect.Close()
            End If
        End Try

    End Sub

    Private Sub GetNotesID()
        Dim ID As String
        Dim connect As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim adap As New MySqlDataAdapter

        ' Fill appends rows, so the shared table is cleared first and ends up holding only this
        ' query's single row.
        DataCache.NextIdTable.Clear()
        ' The query returns one row with one column: the highest Id plus one. On an empty table
        ' MAX gives NULL, so that cell is DBNull.
        ID = "Select  MAX(Id) + 1 FROM vallarex.NextID"

        Dim query As String
        query = ID

        connect.ConnectionString = "Persist Security Info=False;server=" & App.Controls.LoginForm._lastServerBox.Text & ";username=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
        Try
            connect.Open()

            Try

                comm.Connection = connect
                comm.CommandText = query
                adap.SelectCommand = comm
                adap.Fill(DataCache.NextIdTable)


            Catch myerror As MySqlException
                MsgBox("Error executing the query: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error: " & myerror.Message)

        Finally
            If connect.State = ConnectionState.Closed Then
            Else
                connect.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Example: "A/B:C&amp;D_1" becomes "A B-C D_1" after the replacements. Then \W strips the
    ''' spaces and hyphen, giving "ABCD_1". Underscores survive because they are word characters.
    ''' </summary>
    Public Function NormalizeText(ByVal toBeChecked As String) As String

        ' "NULL" has no non-word characters, so it comes back unchanged.
        If toBeChecked = "NULL" Then
            Return Regex.Replace(toBeChecked, "\W", "")
        End If

        toBeChecked = Replace(toBeChecked, "/", " ")

        toBeChecked = Replace(toBeChecked, ":", "-")

        toBeChecked = Replace(toBeChecked, "&", " ")

        Return Regex.Replace(toBeChecked, "\W", "")


    End Function
    Private Sub PortfolioBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles PortfolioBox.KeyPress
        ' Digits, letters, separators such as space, and control keys like Backspace pass through.
        ' Any other key, such as punctuation, is swallowed by setting Handled.
        If Char.IsDigit(e.KeyChar) = True Or Char.IsControl(e.KeyChar) = True Or Char.IsLetter(e.KeyChar) = True Or Char.IsSeparator(e.KeyChar) = True Then
            Return

        Else

            e.Handled = True
            Return
        End If
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click
        ' When the form was opened for scheduled payments, the page marker is reset to a single
        ' space before hiding. In every other case the form only hides.
        If SessionState.CurrentPage = "ScheduledPayments" Then

            SessionState.CurrentPage = " "

            Me.Hide()

            Return

        Else

        End If

        Me.Hide()

    End Sub


    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim yearteir As String = CStr(DatePicker.Value.Year)

        Dim monoteir As String = CStr(DatePicker.Value.Month)
        Dim comma As String = "-"

        Dim dayteir As String = CStr(DatePicker.Value.Day)

        ' The parts are not zero-padded, so year Y, month 3 and day 5 give "Y-3-5".
        Dim datebirth As String = yearteir & comma & monoteir & comma & dayteir

        Dim connect As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adap As New MySqlDataAdapter

        connect.ConnectionString = "Persist Security Info=False;server=" & App.Controls.LoginForm._lastServerBox.Text & ";username=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        command.Connection = connect
        Dim Accountinformations As String = NormalizeText(PortfolioBox.Text)

        Try
            connect.Open()

            ' Create the parameters.
            command.CommandText = "update vallarex.ScheduleDatePulldown SET PaymentAmt=@PaymentAmount,PaymentDt=@CardName,Notes=@AgentNotes,CardholderName=@IDNumber,CardNumber=@LineATypeofDebt,PaymentMethod=@Dateintroduced"

            command.Prepare()

            ' Values land in the column whose placeholder they fill. Portfolio text goes to
            ' PaymentAmt, the built date to PaymentDt, comments to Notes, debt type to
            ' CardholderName, combo text to CardNumber and the picker's display text to
            ' PaymentMethod.
            command.Parameters.Add("@PaymentAmount", Accountinformations)
            command.Parameters.Add("@CardName", datebirth)
            command.Parameters.Add("@AgentNotes", Me.CommentsBox.Text)
            command.Parameters.Add("@IDNumber", Me.DebtTypeBox.Text)
            command.Parameters.Add("@LineATypeofDebt", Me.PortfolioCombo.Text)
            command.Parameters.Add("@Dateintroduced", DatePicker.Text)
            command.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error executing the query: " & myerror.Message)
            ' Returning here skips every state change and the hide below, so the form stays open
            ' after a failed update.
            Return
        Finally
            If connect.State <> ConnectionState.Closed Then
                connect.Close()
            End If
        End Try

        ' These checks run in order and each returns, so at most one close path runs after a
        ' successful save.
        If SessionState.CurrentPage = "UpdateScheduleDate" Then
            SessionState.CurrentPage = ""
            SessionState.StatusLabel.Text = "Update Sent To CRM"
            Me.Hide()
            Return
        End If

        ' When the shared agent name equals this value, it is switched to the other name and the
        ' status label is updated.
        If DataContext.AgentName = "CollectionsMax" Then
            DataContext.AgentName = "triangulum"
            DataContext.StatusLabel.Text = "Update Sent To CRM"
            Me.Hide()
            Return
        End If

        ' Fallback path: the next notes ID is loaded into the shared cache before the form hides.
        GetNotesID()
        Me.Hide()

    End Sub

End Class
End Namespace
