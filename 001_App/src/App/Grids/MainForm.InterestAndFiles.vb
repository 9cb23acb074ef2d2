' Applies daily simple interest to every record in the grid, and loads delimited text files into
' that grid. Each of the two interest buttons first walks all rows to check the date, rate and
' amount, then runs a second pass that writes interest and a new balance. The first pass saves the
' amount into UserTextBox before overwriting CountryBox, and the second pass starts again from
' that saved amount. Every walk counts rows through BindingContext(Records), reads the current
' record's boxes and steps on with MoveToNextRecord, pumping messages between rows. Opening a file
' only starts Timer03; LoadFileIntoGrid2 reads the chosen file through LoadTableFromFile and makes
' the resulting DataTable both the grid's source and Records.
Imports System.IO
Imports System.Data.OleDb

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub OnCalculateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton.Click

        ' A click that arrives while one of the loops is pumping messages is ignored, so a second
        ' walk can't start and move the current row under a walk that is still running.
        If Me.pumpingMessages Then Exit Sub
        ' Each pass reads whatever record is current and moves on with MoveToNextRecord rather
        ' than indexing by rowIndex, so it must start from the first row.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim recordCount As Integer = Me.BindingContext(Records).Count
        Dim rowCount As Integer = CInt(recordCount.ToString)

        ' With no records the range 1 To 0 is empty: nothing is checked, and CalculateInterest is
        ' still called but does nothing.
        For rowIndex As Integer = 1 To rowCount

            ' Only IsDate is tested, so any text VB can parse as a date passes, and the day count
            ' later depends on that same parse.
            If Not IsDate(Me.ZipBox.Text) Then
                ' The failing row is taken from the grid's current cell, so that row stays
                ' selected when the handler exits.
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Date Not Valid at Row. ", "Invalid Date", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Rate and amount must be numeric text because CalculateInterest converts them
            ' straight to Double, and a conversion of non-numeric text there would throw.
            If Me.InputBox21.Text.Trim = "" Or Not IsNumeric(Me.InputBox21.Text) Then
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Trans Rate Not A Number at Row. ", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If Me.CountryBox.Text.Trim = "" Or Not IsNumeric(Me.CountryBox.Text) Then
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Trans Amount Not Number at Row. ", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.MoveToNextRecord()
            ' DoEvents runs only when GetInputState reports pending input, unless RadioButton02
            ' forces it on every row. Pumping messages here lets other handlers run while the loop
            ' still depends on the current row; Apply, Reset and Calculate drop a click taken here.
            Me.pumpingMessages = True
            If GetInputState() <> 0 Then Application.DoEvents()
            If Me.RadioButton02.Checked = True Then Application.DoEvents()
            Me.pumpingMessages = False

        Next
        ' Returning to row 0 is needed because CalculateInterest also walks from the current
        ' record.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        ' Interest is applied only after every row has passed the checks. A single rate or
        ' amount that is empty or not a number, or a date box that holds no date, stops the loop
        ' before any row is changed and leaves the failing row selected.
        CalculateInterest()

    End Sub

    Private Sub CalculateInterest()
        Dim recordCount As Integer = Me.BindingContext(Records).Count
        Dim rowCount As Integer = CInt(recordCount.ToString)

        For rowIndex As Integer = 1 To rowCount
            ' Today is read again for each row, so a pass that crosses midnight uses the later
            ' date for the rows after it.
            Dim today As Date = Date.Now
            ' ToShortDateString drops the time of day, so the difference below is taken between
            ' calendar dates.
            Dim todayText As String = today.ToShortDateString
            Dim transDate As String = Me.ZipBox.Text
            Dim daysText As String
            Dim elapsedText As String
            Try
                ' DateDiff with "D" gives the trans date minus today in days. A date 30 days ago
                ' gives -30, which is negated to 30 elapsed days; a future date gives negative
                ' days and so lowers the balance.
                daysText = DateDiff("D", todayText, transDate)
                elapsedText = CDbl(daysText) * -1

            Catch ex As Exception

            End Try

            Dim elapsedDays As Integer = CInt(elapsedText)
            Dim amount As Double = Me.CountryBox.Text
            Dim rate As Double = Me.InputBox21.Text
            ' The rate is a yearly percentage spread over a 365-day year, with no compounding. For
            ' example, amount 1000 at rate 5 gives 5000, then 50 a year, about 0.136986 a day, and
            ' 4.109589 over 30 days. That rounds to 4.11 and gives a balance of 1004.11.
            Dim yearlyAmount As Double = amount * rate
            Dim yearlyInterest As Double = yearlyAmount / 100
            ' Declaring interest as Decimal makes the product below a Decimal, so Math.Round takes
            ' its Decimal overload at run time and rounds midpoints to even, e.g. 4.125 to 4.12.
            Dim interest As Decimal = yearlyInterest / 365
            Dim accrued As Object = interest * elapsedDays
            interest = Math.Round(accrued, 2)

            Dim newBalance As Double = amount + interest

            ' The amount is copied to UserTextBox before CountryBox is overwritten with the new
            ' balance. CalculateAccruedInterest reads that copy, so it rebuilds the balance from
            ' the saved amount rather than adding interest on top of interest.
            Me.UserTextBox.Text = Me.CountryBox.Text
            Me.CountryBox.Text = newBalance.ToString
            ' InputBox19 receives only this pass's interest, and StatusBox mirrors the new
            ' balance.
            Me.InputBox19.Text = interest.ToString
            Me.StatusBox.Text = Me.CountryBox.Text
            Me.MoveToNextRecord()
            Me.pumpingMessages = True
            If GetInputState() <> 0 Then Application.DoEvents()
            If Me.RadioButton02.Checked = True Then Application.DoEvents()
            Me.pumpingMessages = False

        Next
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    ''' <summary>
    ''' Runs the same checks as OnCalculateClick, except that the amount is read from UserTextBox.
    ''' It never sets pumpingMessages, so guarded handlers don't drop clicks during this walk.
    ''' </summary>
    Private Sub OnValidateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton2.Click

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        Dim recordCount As Integer = Me.BindingContext(Records).Count
        Dim rowCount As Integer = CInt(recordCount.ToString)

        For rowIndex As Integer = 1 To rowCount

            If Not IsDate(Me.ZipBox.Text) Then
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Date Not Valid at Row. ", "Invalid Date", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            If Me.InputBox21.Text.Trim = "" Or Not IsNumeric(Me.InputBox21.Text) Then
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Trans Rate Not A Number at Row. ", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' A row whose saved amount is blank or not numeric stops the walk here, before any
            ' balance is rewritten.
            If Me.UserTextBox.Text.Trim = "" Or Not IsNumeric(Me.UserTextBox.Text) Then
                Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                Dim rowNumber As Integer = cell.RowNumber
                Me.RecordGrid.CurrentRowIndex = rowNumber
                Me.RecordGrid.Select(rowNumber)
                MessageBox.Show("Trans Amount Not Number at Row. ", "Invalid Value", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Me.MoveToNextRecord()

            If GetInputState() <> 0 Then Application.DoEvents()
            If Me.RadioButton02.Checked = True Then Application.DoEvents()

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)
        CalculateAccruedInterest()

    End Sub

    ''' <summary>
    ''' Uses the same day count and formula as CalculateInterest but never writes UserTextBox, so
    ''' running it again on the same day gives the same balance instead of adding interest to
    ''' interest.
    ''' </summary>
    Private Sub CalculateAccruedInterest()

        Dim recordCount As Integer = Me.BindingContext(Records).Count
        Dim rowCount As Integer = CInt(recordCount.ToString)

        For rowIndex As Integer = 1 To rowCount
            Dim today As Date = Date.Now
            Dim todayText As String = today.ToShortDateString
            Dim transDate As String = Me.ZipBox.Text
            Dim daysText As String
            Dim elapsedText As String
            Try
                daysText = DateDiff("D", todayText, transDate)
                elapsedText = CDbl(daysText) * -1

            Catch ex As Exception

            End Try

            Dim elapsedDays As Integer = CInt(elapsedText)
            ' The amount comes from UserTextBox, not CountryBox. CountryBox may already hold a
            ' balance that includes interest, so each run restarts from the saved amount.
            Dim amount As Double = Me.UserTextBox.Text
            Dim rate As Double = Me.InputBox21.Text
            Dim yearlyAmount As Double = amount * rate
            Dim yearlyInterest As Double = yearlyAmount / 100
            Dim interest As Decimal = yearlyInterest / 365
            Dim accrued As Object = interest * elapsedDays
            interest = Math.Round(accrued, 2)

            Dim newBalance As Double = amount + interest
            Me.CountryBox.Text = newBalance.ToString
            Me.InputBox19.Text = interest.ToString
            Me.StatusBox.Text = Me.CountryBox.Text
            Me.MoveToNextRecord()
            If GetInputState() <> 0 Then Application.DoEvents()
            If Me.RadioButton02.Checked = True Then Application.DoEvents()

        Next

        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

    End Sub

    Private Sub OnRecalculateClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ApplyButton3.Click

        ApplyReplacements()

    End Sub

    Private Sub OnRefreshClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click

        Me.InitializeGridStyle()

    End Sub

    Private Sub OnReloadClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton2.Click

        Me.InitializeTableStyle()

    End Sub

    Private Sub OnDateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DueDatePicker.ValueChanged

        Dim transDate As Date
        Dim recordCount As Integer = Me.BindingContext(Records).Count
        Dim rowCount As Integer = CInt(recordCount.ToString)
        ' Unlike the interest walks, this one doesn't return the selection to row 0 once the loop
        ' ends.
        Me.RecordGrid.CurrentRowIndex = 0
        Me.RecordGrid.Select(0)

        For rowIndex As Integer = 1 To rowCount

            ' Runs only as a check whenever DueDatePicker changes. A row whose ConfirmBox reads
            ' exactly Fees (case-sensitive, spaces trimmed) is skipped; every other row must hold
            ' a date.
            If Me.ConfirmBox.Text.Trim <> "Fees" Then
                If IsDate(Me.ConfirmBox.Text) = False Then
                    Dim cell As DataGridCell = Me.RecordGrid.CurrentCell
                    Dim rowNumber As Integer = cell.RowNumber
                    Me.RecordGrid.CurrentRowIndex = rowNumber
                    Me.RecordGrid.Select(rowNumber)
                    MessageBox.Show("Date Not Valid Row. ")
                    Exit Sub
                End If
                transDate = CDate(Me.ConfirmBox.Text)
            End If

            Me.MoveToNextRecord()
            If GetInputState() <> 0 Then Application.DoEvents()
            If Me.RadioButton02.Checked = True Then Application.DoEvents()

        Next

    End Sub

    Private Sub OnOpenFileClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentMenuItem.Click
        ' Whichever filter entry is picked, LoadTableFromFile reads the file through the Jet text
        ' driver as delimited text.
        FileDialog.Filter = "Excel Files (*.xls)|*.xls|Csv Files (*.csv)|*.csv"
        If FileDialog.ShowDialog = System.Windows.Forms.DialogResult.OK And FileDialog.FileName.Trim <> "" Then
            Me.Cursor = Cursors.WaitCursor
            ' The file is not loaded here. Only the wait cursor is set and Timer03 is started.
            Timer03.Start()
        End If
    End Sub

    ''' <summary>
    ''' With the Jet text driver, the file's folder is the data source and the file name acts as the
    ''' table name. HDR=Yes takes the first line as column names.
    ''' </summary>
    Public Shared Function LoadTableFromFile(ByRef table As DataTable, ByVal fileName As String) As Object
        ' The table is passed ByRef and replaced with a new DataTable, so whatever the caller
        ' passed is discarded, and on failure the caller gets this table back unfilled.
        table = New DataTable
        Dim adapter As New OleDbDataAdapter
        Dim connectionString As String = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source="
        connectionString = connectionString & Path.GetDirectoryName(fileName) & ";" & "Extended Properties='Text;HDR=Yes;FMT=Delimited'"
        Dim connection As OleDbConnection
        Try
            Dim errorText As String
            Try
                connection = New OleDbConnection
                connection.ConnectionString = connectionString
                connection.Open()
            Catch ex As Exception
                ' A failed Open is caught and its message kept in errorText, and the code then
                ' goes on to build the query.
                errorText = ex.Message
            End Try
            ' The brackets let a file name with dots or spaces serve as a table name, e.g.
            ' data.csv gives Select * from [data.csv].
            Dim query As String = String.Format("Select * from [{0}]", Path.GetFileName(fileName))
            adapter = New OleDbDataAdapter(query, connection)
            adapter.SelectCommand.ExecuteNonQuery()
            adapter.Fill(table)
        Catch ex As Exception

        End Try
        ' Both objects are disposed after either outcome, and disposing the connection also closes
        ' it.
        adapter.Dispose()
        connection.Dispose()
    End Function

    Private Sub LoadFileIntoGrid2()

        Me.InitializeTableStyle()
        Dim table As New DataTable
        ' Reads FileDialog.FileName, the file chosen in OnOpenFileClick.
        LoadTableFromFile(table, FileDialog.FileName)
        Me.RecordGrid.DataSource = table
        ' The interest and date walks count BindingContext(Records), so from here on they walk
        ' this table's rows.
        Records = table
        UpdateRowCountLabel()
        ' Restores the wait cursor set in OnOpenFileClick, once the grid holds the new data.
        Me.Cursor = Cursors.Default
        Timer01.Start()

    End Sub
End Class
End Namespace
