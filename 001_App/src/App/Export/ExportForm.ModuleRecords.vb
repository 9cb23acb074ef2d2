' Deletes module records from the collections database and refills the form's module list, driven
' by the delete and clear buttons. The list is ResultTable shown in ResultGrid, filled either by a
' table-name search against information_schema or by a lastaccessed date range, depending on
' whether KeywordOption or DateRangeOption is checked. Each fill rebinds ModuleNameBox to the
' list's current row, and the deletes read their name from that box. Each database method opens
' and closes its own connection built from LoginForm's last server, user and password boxes.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Export
    Partial Public NotInheritable Class ExportForm
        Inherits System.Windows.Forms.Form

        'make global needed in multiple modules

        Private Sub SaveRecord()
            ' Removes the servermodules row whose Name matches ModuleNameBox, then repeats
            ' whichever search is checked so the list reflects the change. A database error is
            ' shown and swallowed, so the refill still runs.
            Dim connection As MySqlConnection = New MySqlConnection
            Dim command As MySqlCommand = New MySqlCommand
            Dim adapter As MySqlDataAdapter = New MySqlDataAdapter
            ' Connection details are read from the login form's box text at call time, so those
            ' boxes must still hold the values used to log in.
            connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" + "database=collections"

            command.Connection = connection
            command.CommandText = "DELETE from servermodules where Name = @MyName"
            ' The name goes in as a parameter value rather than being spliced into the SQL text.
            command.Parameters.Add("@MyName", ModuleNameBox.Text)

            Try
                connection.Open()
                command.ExecuteNonQuery()

            Catch myerror As MySqlException

                MsgBox("Error is " + myerror.Message)
            Finally
                ' The close is guarded because Open may have failed and left the connection
                ' closed.
                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try

            ' The two checks are independent, and if neither option is checked the list is not
            ' refreshed.
            If KeywordOption.Checked = True Then
                LoadByKeyword()
            End If

            If DateRangeOption.Checked = True Then

                LoadByDateRange()

            End If
        End Sub

        ''' <summary>
        ''' Asks for confirmation only when ModuleNameBox holds non-blank text. For example, "  "
        ''' trims to empty and goes straight to the error box. The While never repeats because every
        ''' branch inside exits the sub, so it acts as an If.
        ''' </summary>
        Private Sub ConfirmSave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _deleteButton.Click
            While ModuleNameBox.Text.Trim <> ""
                Select Case MessageBox.Show("Are you sure you wish to proceed with deleting the selected module name" & " ?", "Delete Parameter", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                    Case System.Windows.Forms.DialogResult.Yes
                        SaveRecord()
                        Exit Sub
                    Case Else
                        Exit Sub
                End Select
            End While

            MessageBox.Show("Please select a module name to delete", "Delete Module Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Sub

        ''' <summary>
        ''' A small state machine: state 1 asks, Yes moves to 2, which runs the bulk delete, and
        ''' anything else moves to 0, which leaves. The loop makes at most two passes.
        ''' </summary>
        Private Sub ConfirmReload(ByVal sender As Object, ByVal e As System.EventArgs) Handles _clearButton.Click
            Dim state As Integer = 1
            While True
                Select Case state
                    Case 0
                        Exit Sub
                    Case 1
                        Select Case MessageBox.Show("Are you sure you want to delete all module names selected " & " ?", "Delete All Module Name", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                            Case System.Windows.Forms.DialogResult.Yes
                                state = 2
                            Case Else
                                state = 0
                        End Select
                    Case 2
                        LoadResults()
                        Exit Sub
                End Select
            End While
        End Sub

        ''' <summary>
        ''' Removes the accessmodules row named by ModuleNameBox. Unlike SaveRecord, it rethrows the
        ''' MySqlException after showing it, which is what lets LoadResults stop at the first
        ''' failure.
        ''' </summary>
        Private Sub DeleteRecord()
            Dim connection As MySqlConnection = New MySqlConnection
            Dim command As MySqlCommand = New MySqlCommand
            Dim adapter As MySqlDataAdapter = New MySqlDataAdapter


            connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" + "database=collections"


            command.Connection = connection
            command.CommandText = "DELETE from accessmodules where Name = @MyName"
            command.Parameters.Add("@MyName", ModuleNameBox.Text)

            Try
                connection.Open()
                command.ExecuteNonQuery()

            Catch myerror As MySqlException
                MsgBox("Error is " + myerror.Message)
                Throw
            Finally
                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try
        End Sub

        ''' <summary>
        ''' Deletes the listed modules one at a time starting from the first row, then reloads the
        ''' list and reports.
        ''' </summary>
        Private Sub LoadResults()

            ''Go to first Module
            ResultGrid.CurrentRowIndex = 0
            ResultGrid.Select(0)

            ''determine the number of modules
            Dim count As Integer = Me.BindingContext(ResultTable).Count
            Try
            ' The count is read once before deleting, so the loop runs exactly that many times.
            ' With an empty list it runs zero times, yet the method still reloads and shows the
            ' success box. CInt(count.ToString) is the same value as count.
            For row As Integer = 1 To CInt(count.ToString)
                ' DeleteRecord reads ModuleNameBox, which follows the list's current row
                ' (the loads bind it); RefreshModuleList moves the list on to the next row.
                DeleteRecord()
                RefreshModuleList()
            Next
            Catch myerror As MySqlException
                ' A failed delete ends the method here: rows already deleted stay deleted, no
                ' reload happens and no success message appears.
                Exit Sub
            End Try

            If KeywordOption.Checked = True Then
                LoadByKeyword()
            End If

            If DateRangeOption.Checked = True Then
                LoadByDateRange()
            End If

            MessageBox.Show("The selected module names have been deleted", "Delete Module Names", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Sub

        ''' <summary>
        ''' Looks up tables whose name equals KeywordBox exactly, fills ResultTable with catalog,
        ''' schema and name, and binds ModuleNameBox to TABLE_NAME.
        ''' </summary>
        Private Sub LoadByKeyword()
            Dim connection As MySqlConnection = New MySqlConnection
            Dim command As MySqlCommand = New MySqlCommand
            Dim adapter As MySqlDataAdapter = New MySqlDataAdapter
            ' The module list lets go of ResultTable during the refill and shows it again after, the
            ' name box following its current row (Mono's DataGrid jams on a table refilled under it).
            ResultGrid.DataSource = Nothing
            ResultTable.Clear()
            connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" + "database=information_schema"


            Dim query As String = "select TABLE_CATALOG, TABLE_SCHEMA, TABLE_NAME from TABLES where table_name = @TableName"
            command.Parameters.AddWithValue("@TableName", KeywordBox.Text)

            ' The outer catch covers Open failing and the inner one covers the query and fill.
            ' Either way one message is shown and the method goes on to reattach the grid.
            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(ResultTable)
                    ' Old bindings are cleared first because a second binding to the same Text
                    ' property is refused; the date-range load binds to a different column.
                    ModuleNameBox.DataBindings.Clear()
                    ModuleNameBox.DataBindings.Add(New Binding("Text", ResultTable, "TABLE_NAME"))
                Catch whatever As MySqlException
                    MsgBox("Error is " + whatever.Message)
                End Try
            Catch myerror As MySqlException
                MessageBox.Show("Error is " & myerror.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try
            ' The grid is reattached even after an error, in which case it shows the emptied
            ' table.
            ResultGrid.DataSource = ResultTable
        End Sub


        ''' <summary>
        ''' Lists accessmodules rows whose lastaccessed lies between the two pickers' days, with
        ''' both ends included under BETWEEN, and binds ModuleNameBox to ModuleName.
        ''' </summary>
        Private Sub LoadByDateRange()
            Dim connection As MySqlConnection = New MySqlConnection
            Dim command As MySqlCommand = New MySqlCommand
            Dim adapter As MySqlDataAdapter = New MySqlDataAdapter
            ' ResultTable is Shared; clearing first
            ' stops Fill from appending to the previous result.
            ResultGrid.DataSource = Nothing
            ResultTable.Clear()
            connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" + "database=collections"

            ''build first date string
            Dim fromDate As String = CStr(FromDatePicker.Value.Year) + "-" + CStr(FromDatePicker.Value.Month) + "-" + CStr(FromDatePicker.Value.Day)
            ' Parts are joined without padding, so month 3 and day 7 become "3" and "7", not "03"
            ' and "07". The time of day is dropped.
            Dim toDate As String = CStr(ToDatePicker.Value.Year) + "-" + CStr(ToDatePicker.Value.Month) + "-" + CStr(ToDatePicker.Value.Day)
            Dim query As String = "select ModuleName, DBHeader, lastaccessed from accessmodules where lastaccessed between @FromDate and @ToDate"
            command.Parameters.AddWithValue("@FromDate", fromDate)
            command.Parameters.AddWithValue("@ToDate", toDate)

            ' This sets the same connection string again with an identical value.
            connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";user id=" + App.Controls.LoginForm._lastUserBox.Text + ";pwd=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" + "database=collections"

            Try
                connection.Open()

                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(ResultTable)
                    ModuleNameBox.DataBindings.Clear()
                    ModuleNameBox.DataBindings.Add(New Binding("Text", ResultTable, "ModuleName"))

                Catch whatever As MySqlException
                    MsgBox("Error is " + whatever.Message)
                End Try
            Catch whatever As MySqlException
                MessageBox.Show("Error is " & whatever.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then connection.Close()

            End Try
            ResultGrid.DataSource = ResultTable
        End Sub

        Public Sub UpdateCountLabel()
            ' The count is read at call time, so it reflects whatever the list holds after the
            ' last reload.
            CounterLabel.Text = Me.BindingContext(ResultTable).Count.ToString & " module name''s Records have been successfully deleted"
        End Sub
    End Class
End Namespace
