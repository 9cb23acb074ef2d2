Imports App.Controls

Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

    Private Sub HideForm() Handles ImageButtonTwo.Click
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Runs on form load. If the connection or a query fails, the error is shown and the tables
    ''' stay empty, but they are still bound below, so the lists come up blank rather than the load
    ''' being aborted.
    ''' </summary>
    Private Sub LoadComboSources(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        Dim connection As New MySql.Data.MySqlClient.MySqlConnection()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim firstTable As New DataTable()
        Dim secondTable As New DataTable()
        Dim thirdTable As New DataTable()
        Dim formQuery As String = "select * from information_correspondence_form"
        Dim languageQuery As String = "select * from information_correspondence_language"

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=DATABASE_NAME;"


        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = formQuery
                adapter.SelectCommand = command
                ' The first two fills run the same query into separate tables. Each list gets its
                ' own data source, so moving the selection in one does not move the other.
                adapter.Fill(firstTable)


                ' The command and adapter are reused, so the text is set again before each fill.
                command.Connection = connection
                command.CommandText = formQuery
                adapter.SelectCommand = command
                adapter.Fill(secondTable)

                command.Connection = connection
                command.CommandText = languageQuery
                adapter.SelectCommand = command
                adapter.Fill(thirdTable)


            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("error getting user name: " & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            ' This outer handler catches failures from Open. Query failures are caught by the
            ' inner handler. Exceptions that are not MySqlException still propagate, and Finally
            ' still closes the connection.
            MessageBox.Show("error connecting to the server: " & myerror.Message)
        Finally
            'make sure the connection is closed
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Binding is done after the connection is closed, and it runs whether or not the fills
        ' succeeded.
        ComboBoxOne.DataSource = firstTable
        ComboBoxOne.DisplayMember = "record_owner"
        ComboBoxOne.ValueMember = "name"

        ComboBoxThree.DataSource = secondTable
        ComboBoxThree.DisplayMember = "record_owner"
        ComboBoxThree.ValueMember = "name"

        ComboBoxFive.DataSource = thirdTable
        ComboBoxFive.DisplayMember = "form_name"
        ComboBoxFive.ValueMember = "form_id"

        ' This throws if ComboBoxSix has no items, so its items must exist before the form loads.
        Me.ComboBoxSix.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' RadioButtonTwo also selects the ProcessSelections path in ValidateAllInputs, so these two
    ''' lists are only usable in that mode.
    ''' </summary>
    Private Sub UpdateComboBoxesEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButtonTwo.CheckedChanged
        If Me.RadioButtonTwo.Checked = True Then
            ComboBoxOne.Enabled = True
            ComboBoxTwo.Enabled = True
        Else
            ComboBoxOne.Enabled = False
            ComboBoxTwo.Enabled = False
        End If
    End Sub


    Private Sub UpdateSecondaryBoxesOnCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxOne.CheckedChanged
        If CheckBoxOne.Checked = True Then
            ComboBoxThree.Enabled = True
            ComboBoxFour.Enabled = True
        Else
            ComboBoxThree.Enabled = False
            ComboBoxFour.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Focus moves into the box as soon as it is enabled, so the user can type without clicking.
    ''' </summary>
    Private Sub UpdateTextBoxEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxThree.CheckedChanged
        If Me.CheckBoxThree.Checked = True Then
            InterestPercentageBox.Enabled = True
            InterestPercentageBox.Focus()
        Else
            InterestPercentageBox.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateTextBoxFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFour.CheckedChanged
        If CheckBoxFour.Checked = True Then
            ContingencyAmountBox.Enabled = True
            ContingencyAmountBox.Focus()
        Else
            ContingencyAmountBox.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateAccountOpenedEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxFive.CheckedChanged
        If CheckBoxFive.Checked = True Then
            DateAccountOpenedPicker.Enabled = True
        Else
            DateAccountOpenedPicker.Enabled = False
            Exit Sub
        End If
    End Sub
    Private Sub UpdateChargedOffEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSix.CheckedChanged
        If CheckBoxSix.Checked = True Then
            DateChargedOffPicker.Enabled = True
        Else
            DateChargedOffPicker.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateMaskEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxSeven.CheckedChanged
        If CheckBoxSeven.Checked = True Then
            DatePlacedPicker.Enabled = True
        Else
            DatePlacedPicker.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateIndicatorEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEight.CheckedChanged
        If CheckBoxEight.Checked = True Then
            SoldDatePicker.Enabled = True
        Else
            SoldDatePicker.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateAllFieldsEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxNine.CheckedChanged
        If CheckBoxNine.Checked = True Then
            MakePayableToNameBox.Enabled = True
            MakePayableToAddressBox.Enabled = True
            MakePayableToCityBox.Enabled = True
            MakePayableToStateBox.Enabled = True
            MakePayableToZipBox.Enabled = True
            MakePayableToNameBox.Focus()
        Else
            MakePayableToNameBox.Enabled = False
            MakePayableToAddressBox.Enabled = False
            MakePayableToCityBox.Enabled = False
            MakePayableToStateBox.Enabled = False
            MakePayableToZipBox.Enabled = False
            Exit Sub
        End If
    End Sub
    Private Sub UpdateFooterEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxTen.CheckedChanged
        If CheckBoxTen.Checked = True Then
            ComboBoxFive.Enabled = True
        Else
            ComboBoxFive.Enabled = False
            Exit Sub
        End If
    End Sub

    Private Sub UpdateHeaderEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxEleven.CheckedChanged
        If CheckBoxEleven.Checked = True Then
            SalesmanPercentageBox.Enabled = True
        Else
            SalesmanPercentageBox.Enabled = False
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Only starts the timer. The reload happens in StopTimerAndReload when the timer ticks, so
    ''' several quick starts give one reload per tick.
    ''' </summary>
    Private Sub StartRefreshTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxOne.SelectedIndexChanged
        Me.FirstTimer.Start()
    End Sub

    ''' <summary>
    ''' Replaces ComboBoxTwo's data source with a new table each time. If Fill throws, the
    ''' assignment is skipped and the previous list stays bound.
    ''' </summary>
    Private Sub ReloadPrimaryList()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim resultTable As New DataTable()

        ' Built from the login dialog's current text on every call, so the values in those boxes
        ' decide which server and account each reload uses.
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=DATABASE_NAME;"

        Dim ownerQuery As String = "select distinct record_owner, concat(last_name, ', ', first_name) as name from information_selsanix_team"
        Dim formQuery As String = "select * from information_correspondence_form where form_owner='"
        ' Convert.ToString gives an empty string when nothing is selected. Backslashes are doubled
        ' because MySQL treats them as escapes in string literals, and single quotes are doubled
        ' so the value stays inside the quoted literal.
        formQuery = formQuery & Convert.ToString(ComboBoxOne.SelectedValue).Replace("\", "\\").Replace("'", "''") & "'"

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=DATABASE_NAME;"

        Try
            connection.Open() 'Open the connection

            Try
                command.Connection = connection
                command.CommandText = formQuery
                adapter.SelectCommand = command
                adapter.Fill(resultTable)


                ComboBoxTwo.DataSource = resultTable
                ComboBoxTwo.DisplayMember = "record_owner"
                ComboBoxTwo.ValueMember = "name"

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("error getting user name: " & myerror.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("error connecting to the server: " & myerror.Message)
        Finally
            'make sure the connection is closed
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Same pattern as ReloadPrimaryList, but driven by ComboBoxThree and filling ComboBoxFour. A
    ''' failed fill leaves the old list in place.
    ''' </summary>
    Private Sub ReloadSecondaryList()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim resultTable As New DataTable()

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=DATABASE_NAME;"

        Dim ownerQuery As String = "select distinct record_owner, concat(last_name, ', ', first_name) as name from information_selsanix_team"
        Dim languageQuery As String = "select * from information_correspondence_language where prepared_for='"
        languageQuery = languageQuery & Convert.ToString(ComboBoxThree.SelectedValue).Replace("\", "\\").Replace("'", "''") & "'"

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=DATABASE_NAME;"

        Try
            connection.Open() 'Open the connection

            Try
                command.Connection = connection
                command.CommandText = languageQuery
                adapter.SelectCommand = command
                adapter.Fill(resultTable)


                ' Shows language_recipient, while SelectedValue returns form_id.
                ComboBoxFour.DataSource = resultTable
                ComboBoxFour.DisplayMember = "language_recipient"
                ComboBoxFour.ValueMember = "form_id"

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("error getting user name: " & myerror.Message)
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("error connecting to the server: " & myerror.Message)
        Finally
            'make sure the connection is closed
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub


    ''' <summary>
    ''' The timer is stopped before the query runs. A message box shown on failure pumps messages,
    ''' and a running timer could otherwise tick again and start a second reload.
    ''' </summary>
    Private Sub StopTimerAndReload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstTimer.Tick
        Me.FirstTimer.Stop()

        ReloadPrimaryList()


    End Sub


    Private Sub StartSecondaryTimer(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxThree.SelectedIndexChanged
        Me.SecondTimer.Start()
    End Sub
    Private Sub StopSecondaryTimerAndReload(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondTimer.Tick
        Me.SecondTimer.Stop()

        ReloadSecondaryList()
    End Sub


    ''' <summary>
    ''' The exact text "Past Due" passes unchecked. Any other text that IsNumeric rejects, including
    ''' an empty box, shows the error and clears the box.
    ''' </summary>
    Private Sub ValidateInterestPercentage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InterestPercentageBox.Leave
        If InterestPercentageBox.Text <> "Past Due" Then
            If IsNumeric(InterestPercentageBox.Text) = False Then
                MessageBox.Show("Must be a number", "Past Due Balance", MessageBoxButtons.OK, MessageBoxIcon.Error)
                InterestPercentageBox.Focus()
                InterestPercentageBox.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule as ValidateInterestPercentage, with "Current Balance" as the text that passes.
    ''' </summary>
    Private Sub ValidateContingencyAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContingencyAmountBox.Leave
        If ContingencyAmountBox.Text <> "Current Balance" Then
            If IsNumeric(ContingencyAmountBox.Text) = False Then
                MessageBox.Show("Must be a number", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
                ContingencyAmountBox.Focus()
                ContingencyAmountBox.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same rule, with "Original Due Date" as the text that passes.
    ''' </summary>
    Private Sub ValidateSalesmanPercentage(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesmanPercentageBox.Leave
        If SalesmanPercentageBox.Text <> "Original Due Date" Then
            If IsNumeric(SalesmanPercentageBox.Text) = False Then
                MessageBox.Show("Must be a number", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
                SalesmanPercentageBox.Focus()
                SalesmanPercentageBox.Clear()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Checks run in order and stop at the first match, with one message per call. Each check fires
    ''' only when its checkbox is ticked. Except for the first check, which also catches blank or
    ''' whitespace-only text, each check compares the trimmed text exactly, case included, against
    ''' one fixed string. Any other text passes.
    ''' </summary>
    Private Sub ValidateAllInputs() Handles ImageButtonOne.Click

        If Me.CheckBoxThree.Checked = True And InterestPercentageBox.Text.Trim = "" Then
            MessageBox.Show("Enter an amount", "Past Due Balance", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            InterestPercentageBox.Focus()
            Exit Sub

        ElseIf CheckBoxFour.Checked = True And ContingencyAmountBox.Text.Trim = "Year" Then
            MessageBox.Show("Year must be 4 digits (Ex.2009)", "Type", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ContingencyAmountBox.Focus()
            Exit Sub

        ElseIf CheckBoxNine.Checked = True And MakePayableToNameBox.Text.Trim = "Personal Recipient" Then
            MessageBox.Show("Cannot be a \t, \r, /n, or blank", "Personal Recipient", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MakePayableToNameBox.Focus()
            Exit Sub

        ElseIf CheckBoxNine.Checked = True And MakePayableToAddressBox.Text.Trim = "First Name" Then
            MessageBox.Show("Cannot be a \t, \r, /n, or blank", "Personal First Name", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MakePayableToAddressBox.Focus()
            Exit Sub

        ElseIf CheckBoxNine.Checked = True And MakePayableToCityBox.Text.Trim = "To" Then
            MessageBox.Show("Cannot be a \t, \r, /n, or blank", "Subject", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MakePayableToCityBox.Focus()
            Exit Sub

        ElseIf CheckBoxNine.Checked = True And MakePayableToStateBox.Text.Trim = "Original" Then
            MessageBox.Show("Cannot be a \t, \r, /n, or blank", "Personal Description", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MakePayableToStateBox.Focus()
            Exit Sub

        ElseIf CheckBoxNine.Checked = True And MakePayableToZipBox.Text.Trim = "Original" Then
            MessageBox.Show("Cannot be a \t, \r, /n, or blank", "Personal Account Type", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            MakePayableToZipBox.Focus()
            Exit Sub

        ElseIf CheckBoxEleven.Checked = True And SalesmanPercentageBox.Text.Trim = "Original Due Date" Then
            MessageBox.Show("Please enter a valid value", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            SalesmanPercentageBox.Focus()
            Exit Sub

        ElseIf Me.CheckBoxTwelve.Checked = True And Me.TypeOfDebtBox.Text.Trim = "Current Balance" Then
            MessageBox.Show("Year Must have 4 Digits (Ex.2008)", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.TypeOfDebtBox.Focus()
            Exit Sub

        ElseIf Me.CheckBoxThirteen.Checked = True And Me.OriginalCreditorBox.Text.Trim = "Past Due" Then
            MessageBox.Show("Please enter correct number of days past due", "Invalid Entry", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Me.OriginalCreditorBox.Focus()
            Exit Sub
        End If

        ' Reached only when no check above matched. If neither radio button is checked, nothing is
        ' captured or processed.
        If RadioButtonOne.Checked = True Then
            CaptureSelections()
        End If

        If Me.RadioButtonTwo.Checked = True Then
            ProcessSelections()
        End If
    End Sub

End Class
End Namespace
