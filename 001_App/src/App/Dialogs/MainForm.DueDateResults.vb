' Loads past-due accounts into ResultTable2 for a chosen date, keeps TitleLabel's row count
' current, lets the user drop rows from the grid, and exports the table to an Excel workbook. Each
' database method builds its connection string from LoginForm's last server, user and password
' boxes, uses the user name as the database name, opens with pooling off and closes in a Finally
' block. Several button handlers only start a timer, and the timer's Tick stops it before running
' the load or export, so the work runs once per start. Two checkbox handlers keep their option
' groups mutually exclusive.
Option Strict Off
Option Explicit On

Imports MySql.Data.MySqlClient
Imports System
Imports System.Data
Imports System.Drawing
Imports System.Windows.Forms
Imports App.Controls

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Clears ResultTable2 and refills it with level-2 'DeclaredPastdue' accounts that have a
    ''' positive balance and an open date on or before the picked date, ordered numerically by
    ''' account number. Name shows only when B.ID matches the pastdue TransactionID, otherwise 'No
    ''' Name'. Branch falls back to the accountinformation branch when the pastdue one is null.
    ''' </summary>
    Private Sub LoadResultsForDate()
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim da As New MySqlDataAdapter()
        ResultTable2.Clear()
        ' A zero-padded four-digit-year, month, day string, so it compares correctly against
        ' OpenDate inside the quoted literal.
        Dim dueDate As String = DueDatePicker.Value.ToString("yyyy-MM-dd")
        ' Starts with the quote that closes the date literal opened at the end of KeySQL, so the
        ' two strings must be joined around dueDate in that order. CAST to SIGNED makes account
        ' numbers sort as numbers, so 9 comes before 10.
        Dim whereTail As String = "' And A.Accountbalance > 0 AND A.AccountNo = C.AccountNo " & _
                      "ORDER BY CAST(A.AccountNo as SIGNED) ASC"
        ' These column aliases are the names ExportToExcel2 reads from each row, so renaming one
        ' here means renaming it there too.
        Dim KeySQL As String = "SELECT " & _
                      "IF(B.ID = A.TransactionID,A.Rname,'No Name') As 'Name', " & _
                      "B.Address As 'Address', " & _
                      "A.AccountNo As 'Account#', " & _
                      "A.AccountBalance As 'Balance', " & _
                      "B.LTerms As 'Terms', " & _
                      "B.TAmount As 'Payment', " & _
                      "A.dateclosed As 'LDate_of_Payment', " & _
                      "B.Contact As 'Contact', " & _
                      "ifnull(A.Branch, C.Branch) As 'Branch', " & _
                      "A.Pastdue As 'Pastdue', " & _
                      "A.Principal As 'Principal', " & _
                      "A.InterestRate As 'Interest_Rate', " & _
                      "A.UnearnedInterest As 'Unearned_Interest', " & _
                      "A.Acceleration As 'Acceleration', " & _
                      "A.PCN As 'PCN' " & _
                      "FROM pastdue AS A, transactions As B, accountinformation As C WHERE A.TransactionID=B.TransactionID " & _
                      "AND A.Level=2 And A.Status = 'DeclaredPastdue' And A.OpenDate <= '"
        KeySQL = KeySQL & dueDate & whereTail

        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & _
            ";user id=" & LoginForm._lastUserBox.Text & _
            ";password=" & LoginForm._lastPasswordBox.Text & _
            ";Pooling=false;database=" & LoginForm._lastUserBox.Text
        ' The inner Catch reports query failures and the outer Catch reports failures to open.
        ' Either way ResultTable2 has already been cleared, so the count below is 0 and "No Record
        ' Found." also appears.
        Try
            conn.Open()
            Try
                With cmd
                    .Connection = conn
                    .CommandText = KeySQL
                End With
                With da
                    .SelectCommand = cmd
                    .Fill(ResultTable2)
                End With
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Connection Error: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Counts through the form's binding of ResultTable2, the same count UpdateRecordCount
        ' shows.
        Dim intkey As Integer = BindingContext(ResultTable2).Count
        ' With Option Strict Off the string converts back to Integer, so counts equals intkey.
        Dim counts As Integer = intkey.ToString
        If counts = 0 Then
            MessageBox.Show("No Record Found.", "Message", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        UpdateRecordCount()
    End Sub

    ''' <summary>
    ''' Checking enables CategoryComboBox and unchecks EnableCheckBox, whose handler then disables
    ''' SortComboBox and FilterComboBox. Unchecking only disables CategoryComboBox.
    ''' </summary>
    Private Sub ToggleDependentControls(ByVal sender As Object, ByVal e As EventArgs) Handles VisibleCheckBox.CheckedChanged

        If Me.VisibleCheckBox.Checked = True Then
            Me.CategoryComboBox.Enabled = True
            Me.EnableCheckBox.Checked = False
        Else
            Me.CategoryComboBox.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Mirror of ToggleDependentControls: checking enables the sort and filter combos and unchecks
    ''' VisibleCheckBox, which in turn disables CategoryComboBox.
    ''' </summary>
    Private Sub OnFilterToggled(ByVal sender As Object, ByVal e As EventArgs) Handles EnableCheckBox.CheckedChanged
        If Me.EnableCheckBox.Checked = True Then
            Me.SortComboBox.Enabled = True
            Me.FilterComboBox.Enabled = True
            Me.VisibleCheckBox.Checked = False
        Else
            Me.SortComboBox.Enabled = False
            Me.FilterComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' The combo load runs on RefreshTimer2's next tick, after this click handler has returned.
    ''' </summary>
    Private Sub OnTimerStartClick(ByVal sender As Object, ByVal e As EventArgs) Handles btn_recurring_templates.Click
        Me.RefreshTimer2.Start()

    End Sub

    Private Sub RefreshTimer2_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer2.Tick
        ' Stopped before loading so each Start produces a single load.
        Me.RefreshTimer2.Stop()
        LoadComboItems()

    End Sub
    ''' <summary>
    ''' Fills FilterComboBox with users that have a manager name, in the branch selected in
    ''' SortComboBox. Each user shows as userid, and the selected value is mgrname.
    ''' </summary>
    Private Sub LoadComboItems()
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim da As New MySqlDataAdapter()
        ' A fresh table on every call, so the combo's previous list is replaced rather than
        ' appended to.
        Dim tbl As New DataTable()

        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & _
            ";user id=" & LoginForm._lastUserBox.Text & _
            ";password=" & LoginForm._lastPasswordBox.Text & _
            ";Pooling=false;database=" & LoginForm._lastUserBox.Text
        Dim ByAdd As String = " ORDER BY userid"
        Dim strSQL As String = "select * FROM users WHERE mgrname IS NOT NULL and branch = "
        strSQL = strSQL & "@branch" & ByAdd
        Try
            conn.Open()
            Try
                With cmd
                    .Connection = conn
                    .CommandText = strSQL
                    ' The branch goes in as a parameter rather than being joined into the SQL
                    ' text.
                    .Parameters.AddWithValue("@branch", SortComboBox.SelectedValue)
                End With
                With da
                    .SelectCommand = cmd
                    .Fill(tbl)
                    FilterComboBox.DataSource = tbl
                    FilterComboBox.DisplayMember = "userid"
                    FilterComboBox.ValueMember = "mgrname"
                End With
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Connection Error: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Shows the bound row count with a suffix. For example, 12 rows display as "12 row(s)".
    ''' </summary>
    Public Sub UpdateRecordCount()
        Me.TitleLabel.Text = Me.BindingContext(ResultTable2).Count.ToString & " row(s)"


    End Sub

    ''' <summary>
    ''' Removes the grid's current row from ResultTable2 only. Nothing is deleted in the database,
    ''' and the next LoadResultsForDate brings the row back.
    ''' </summary>
    Private Sub DeleteSelectedRow2(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton.Click
        Dim intRow As Integer
        Dim dt_cel As DataGridCell
        Dim rowIndex As Integer


        intRow = BindingContext(ResultTable2).Count


        ' With no rows there is no current cell to read, so removal is skipped and only the count
        ' is refreshed.
        If intRow > 0 Then
            ' RowNumber is a position in the sorted view, so the row is taken from ResultTable2's
            ' view rather than by its index in Rows.
            dt_cel = ResultsGrid.CurrentCell
            rowIndex = dt_cel.RowNumber
            ResultTable2.Rows.Remove(ResultTable2.DefaultView(rowIndex).Row)

        End If

        UpdateRecordCount()


    End Sub

    ''' <summary>
    ''' Export starts only when the dialog returns OK and the file name is not blank. Because And is
    ''' not short-circuiting, both sides are evaluated. The wait cursor stays on until
    ''' ExportToExcel2 restores it.
    ''' </summary>
    Private Sub OnExportClick(ByVal sender As Object, ByVal e As EventArgs) Handles ExportButton.Click
        Me.ExportFileDialog.Filter = "All files (*.*)|*.*"
        If Me.ExportFileDialog.ShowDialog() = DialogResult.OK And Me.ExportFileDialog.FileName.Trim <> "" Then
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            Me.PollTimer.Start()
        End If
    End Sub

    Private Sub OnExportTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles PollTimer.Tick
        Me.PollTimer.Stop()
        ExportToExcel2()

    End Sub

    ''' <summary>
    ''' Writes a header in row 4 and one sheet row per ResultTable2 row from row 5 down, advancing
    ''' LoadProgress once per row. For example, 3 rows fill sheet rows 5–7 and bring the bar to 3.
    ''' </summary>
    Private Sub ExportToExcel2()
        Dim intval As Integer = MyBase.BindingContext(ResultTable2).Count
        LoadProgress.Maximum = intval
        LoadProgress.Value = 0

        Dim xl As New Excel.Application
        Dim xlWb As Excel.Workbook = xl.Workbooks.Add
        Dim xlWs As Excel.Worksheet
        Dim intRow As Integer


        xlWs = xlWb.Worksheets(1)
        xlWs.Name = "Pastdue_Report"
        With xlWs
            ' Every column is set 30 wide. Column E shows Last Payment as a long date, and column
            ' B is formatted as text so names are stored as typed.
            .Columns.ColumnWidth = 30
            .Range("E4").EntireColumn.Cells.NumberFormat = "dddd, mmmm dd, yyyy"
            .Range("A4").Value = "Acct No."
            .Range("A4").Font.Bold = True
            .Range("B4").EntireColumn.Cells.NumberFormat = "@"
            .Range("B4").Value = "Name"
            .Range("B4").Font.Bold = True
            .Range("C4").Value = "Address"
            .Range("C4").Font.Bold = True
            .Range("D4").Value = "Terms"
            .Range("D4").Font.Bold = True
            .Range("E4").Value = "Last Payment"
            .Range("E4").Font.Bold = True
            .Range("F4").Value = "Pastdue"
            .Range("F4").Font.Bold = True
            .Range("G4").Value = "Balance"
            .Range("G4").Font.Bold = True
            .Range("H4").Value = "Payment"
            .Range("H4").Font.Bold = True
            .Range("I4").Value = "Contact"
            .Range("I4").Font.Bold = True
            .Range("J4").Value = "Branch"
            .Range("J4").Font.Bold = True
            .Range("K4").Value = "Principal"
            .Range("K4").Font.Bold = True
            .Range("L4").Value = "Interest_Rate"
            .Range("L4").Font.Bold = True
            .Range("M4").Value = "Unearned_Interest"
            .Range("M4").Font.Bold = True
            .Range("N4").Value = "aceleration"
            .Range("N4").Font.Bold = True
            .Range("O4").Value = "PCN"
            .Range("O4").Font.Bold = True
            intRow = 5

            ' Iterates the table's Rows collection, so the sheet follows the table's row order
            ' rather than any sort applied in the grid.
            For Each dt_row As DataRow In ResultTable2.Rows

                .Range("A" & intRow.ToString).Value = dt_row("Account#")
                .Range("B" & intRow.ToString).Value = dt_row("Name")
                .Range("C" & intRow.ToString).Value = dt_row("Address")
                .Range("D" & intRow.ToString).Value = dt_row("Terms")
                .Range("E" & intRow.ToString).Value = dt_row("LDate_of_Payment")
                .Range("F" & intRow.ToString).Value = dt_row("Pastdue")
                .Range("G" & intRow.ToString).Value = dt_row("Balance")
                .Range("H" & intRow.ToString).Value = dt_row("Payment")
                .Range("I" & intRow.ToString).Value = dt_row("Contact")
                .Range("J" & intRow.ToString).Value = dt_row("Branch")
                .Range("K" & intRow.ToString).Value = dt_row("Principal")
                .Range("L" & intRow.ToString).Value = dt_row("Interest_Rate")
                .Range("M" & intRow.ToString).Value = dt_row("Unearned_Interest")
                .Range("N" & intRow.ToString).Value = dt_row("Acceleration")
                .Range("O" & intRow.ToString).Value = dt_row("PCN")
                intRow = intRow + 1

                LoadProgress.Value = LoadProgress.Value + 1
            Next
        End With
        ' SaveAs sits inside Try so that the Finally block closes the workbook without saving
        ' again, quits Excel and restores the cursor even if saving throws. In that case the
        ' exception continues upward, and the reset and success message below are skipped.
        xl.Visible = False
        Try
            xlWb.SaveAs(Me.ExportFileDialog.FileName)
        Finally
            xlWb.Close(False)
            xl.Application.Quit()
            Me.Cursor = System.Windows.Forms.Cursors.Default
        End Try

        ' Drops the references to the Excel objects once the workbook is closed and Excel has
        ' quit.
        xlWs = Nothing
        xlWb = Nothing
        xl = Nothing
        ' Resets the progress bar and the button caption for the next export.
        LoadProgress.Value = 0
        ExportButton.Text = "Export Pastdue"
        MessageBox.Show("Export to Excel Saved sucessfully. ")

    End Sub

    ''' <summary>
    ''' The footer panel is hidden while the box is checked and shown again when it is cleared.
    ''' </summary>
    Private Sub OnShowPanelChanged(ByVal sender As Object, ByVal e As EventArgs) Handles HideFooterCheckBox.CheckedChanged
        If Me.HideFooterCheckBox.Checked = True Then
            Me.FooterPanel.Visible = False
        Else
            Me.FooterPanel.Visible = True
        End If

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so ResultTable2 and the control state survive until the form is
    ''' shown again.
    ''' </summary>
    Private Sub HideForm() Handles ibClose.Click
        Me.Hide()
    End Sub

    Private Sub OnRefreshClick(ByVal sender As Object, ByVal e As EventArgs) Handles ResetButton.Click
        ' LoadSecondaryComboItems runs on UsersTimer's next tick.
        Me.UsersTimer.Start()
    End Sub

    ''' <summary>
    ''' Same query as LoadComboItems, but the branch comes from BranchComboBox and the result fills
    ''' UserComboBox.
    ''' </summary>
    Private Sub LoadSecondaryComboItems()
        Dim conn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim da As New MySqlDataAdapter()
        Dim tbl As New DataTable()

        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & _
            ";user id=" & LoginForm._lastUserBox.Text & _
            ";password=" & LoginForm._lastPasswordBox.Text & _
            ";Pooling=false;database=" & LoginForm._lastUserBox.Text
        Dim ByAdd As String = " ORDER BY userid"
        Dim strSQL As String = "select * FROM users WHERE mgrname IS NOT NULL and branch = "
        strSQL = strSQL & "@branch" & ByAdd
        Try
            conn.Open()
            Try
                With cmd
                    .Connection = conn
                    .CommandText = strSQL
                    .Parameters.AddWithValue("@branch", BranchComboBox.SelectedValue)
                End With
                With da
                    .SelectCommand = cmd
                    .Fill(tbl)
                    Me.UserComboBox.DataSource = tbl
                    Me.UserComboBox.DisplayMember = "userid"
                    Me.UserComboBox.ValueMember = "mgrname"
                End With
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Connection Error: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub UsersTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles UsersTimer.Tick
        ' Stopped first so each Start loads the user list once.
        Me.UsersTimer.Stop()
        LoadSecondaryComboItems()
    End Sub

    Private Sub PrefixMatchRadio_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PrefixMatchRadio.CheckedChanged
        ' FilterCombo is usable only while prefix matching is selected.
        If Me.PrefixMatchRadio.Checked = True Then
            Me.FilterCombo.Enabled = True
        Else
            Me.FilterCombo.Enabled = False
        End If
    End Sub


End Class
End Namespace
