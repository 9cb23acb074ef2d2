' Builds date-bounded invoice reports from a MySQL database and shows one of the loaded reports in
' a print preview. Each method shows the Calender dialog modally and then reads the Calender
' class's shared start and end date texts. It runs a parameterized query into a DataTable and
' binds that table and a "GROUP" caption to a report field. If any report in _fileListReports is
' busy it stops; otherwise it previews the report picked in FileList. The two methods differ only
' in the inv.type column, the target report and the caption spacing.
Imports MySql.Data.MySqlClient
Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' The result is bound to ReviewReport, but the preview shows whichever report FileList
    ''' selects, which need not be ReviewReport.
    ''' </summary>
    Private Sub ShowReportFromDatabase()
        Dim dateDialog As Calender = New Calender
        dateDialog.ShowInTaskbar = False
        dateDialog.ShowDialog()
        Dim connection As MySqlConnection = New MySqlConnection
        Dim command As MySqlCommand = New MySqlCommand
        Dim adapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim table As DataTable = New DataTable
        connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";userid=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=miscobill"
        ' FORMAT returns text with grouping separators and two decimals, so 1234.5 becomes
        ' "1,234.50"; origAmt and balance reach the report as strings, not numbers. CONCAT joins
        ' No and type with no separator into matchingid.
        Dim selectPart As String = "SELECT * FROM (SELECT inv.ia, inv.type, inv.invDate, inv.Company AS company, CONCAT(inv.`No`,inv.type) as matchingid, inv.No, " + _
        "inv.Status, inv.Age, FORMAT(inv.OrigBalance,2) AS origAmt, FORMAT(inv.Balance,2)" + _
        " AS balance, sysusers1.Username AS user1, sysusers2.Username AS user2, date_created, inv.invDueDate " + _
        "FROM inv, sysusers AS sysusers1, sysusers AS sysusers2 WHERE inv.invDate>=@startDate"
        ' Both date bounds are inclusive, so invoices dated exactly on the start or end date are
        ' kept.
        Dim endDatePart As String = " AND inv.invDate<=@endDate"
        ' The comma join with these conditions acts as an inner join. sysusers is used twice, once
        ' for the designated biller and once for the order taker, and an invoice with no matching
        ' sysusers row for either ID is left out.
        Dim joinPart As String = " AND inv.designatedBiller=sysusers1.ID AND inv.orderTaker=sysusers2.ID"
        ' The derived table is aliased type, so type.invDate refers to that alias and not to the
        ' inv.type column.
        Dim orderPart As String = ") AS type ORDER BY type.invDate ASC"
        Dim sql As String = selectPart & endDatePart & joinPart & orderPart
        ' The dates are sent as parameters rather than pasted into the SQL text, and they are read
        ' only after the dialog above has closed.
        command.Parameters.AddWithValue("@startDate", Calender.SharedStartDateText)
        command.Parameters.AddWithValue("@endDate", Calender.SharedEndDateText)
        ' The outer Try catches failures to open the connection and the inner one catches failures
        ' of the query itself. In either case the table may stay empty, and the report is still
        ' bound to it below. Finally closes the connection in every outcome, while exceptions
        ' other than MySqlException pass through uncaught.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql
                adapter.SelectCommand = command
                adapter.Fill(table)
            Catch myerror As MySqlException
                MsgBox("Data Error :" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ReviewReport.Fields("GROUP").Text = "GROUP 1 " & Calender.SharedStartDateText & "       thru       " & Calender.SharedEndDateText
        ReviewReport.DataSource.Recordset = table
        ' The busy check runs after the data is bound, so an early exit keeps the new data source
        ' but skips the preview and leaves StatusLabel2 visible.
        For Each rpt As C1.Win.C1Report.C1Report In _fileListReports
            If rpt.IsBusy Then
                MsgBox("The report '" & rpt.ReportName & "' is busy.", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        ' FileList.SelectedIndex must point at an entry of _fileListReports for this lookup to
        ' succeed.
        Dim report As C1.Win.C1Report.C1Report = _fileListReports.Item(FileList.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = report.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub

    ''' <summary>
    ''' Same flow as ShowReportFromDatabase, except the query omits inv.type and the result goes to
    ''' HistoryReport.
    ''' </summary>
    Private Sub ShowAlternateReportFromDatabase()
        Dim dateDialog As Calender = New Calender
        dateDialog.ShowInTaskbar = False
        dateDialog.ShowDialog()
        Dim connection As MySqlConnection = New MySqlConnection
        Dim command As MySqlCommand = New MySqlCommand
        Dim adapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim table As DataTable = New DataTable
        connection.ConnectionString = "server=" + App.Controls.LoginForm._lastServerBox.Text + ";userid=" + App.Controls.LoginForm._lastUserBox.Text + ";password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";database=miscobill"
        Dim selectPart As String = "SELECT * FROM (SELECT inv.ia, inv.invDate, inv.Company AS company, CONCAT(inv.`No`,inv.type) as matchingid, inv.No, " + _
        "inv.Status, inv.Age, FORMAT(inv.OrigBalance,2) AS origAmt, FORMAT(inv.Balance,2)" + _
        " AS balance, sysusers1.Username AS user1, sysusers2.Username AS user2, date_created, inv.invDueDate " + _
        "FROM inv, sysusers AS sysusers1, sysusers AS sysusers2 WHERE inv.invDate>=@startDate"
        Dim endDatePart As String = " AND inv.invDate<=@endDate"
        Dim joinPart As String = " AND inv.designatedBiller=sysusers1.ID AND inv.orderTaker=sysusers2.ID"
        Dim orderPart As String = ") AS type ORDER BY type.invDate ASC"
        Dim sql As String = selectPart & endDatePart & joinPart & orderPart
        command.Parameters.AddWithValue("@startDate", Calender.SharedStartDateText)
        command.Parameters.AddWithValue("@endDate", Calender.SharedEndDateText)
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql
                adapter.SelectCommand = command
                adapter.Fill(table)
            Catch myerror As MySqlException
                MsgBox("Data Error :" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' The caption is "GROUP 2 " followed by the two date texts joined by a single-spaced "
        ' thru ", unlike the padded separator used for GROUP 1.
        HistoryReport.Fields("GROUP").Text = "GROUP 2 " & Calender.SharedStartDateText & " thru " & Calender.SharedEndDateText
        HistoryReport.DataSource.Recordset = table
        For Each rpt As C1.Win.C1Report.C1Report In _fileListReports
            If rpt.IsBusy Then
                MsgBox("The report '" & rpt.ReportName & "' is busy.", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        Dim report As C1.Win.C1Report.C1Report = _fileListReports.Item(FileList.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = report.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub

End Class
End Namespace
