' Loads pending payment records, narrows them by status, payment method and a printed flag,
' exports the remaining rows to an Excel workbook and writes payment-method values back to MySQL.
' The grid and several hidden text boxes are bound to the main form's shared table. Every filter
' and update works by moving that table's currency position and reading or writing the bound
' boxes, so the current row is the state all methods share. Loading starts a timer that runs the
' first filtering pass after the form is shown. Export then runs in two timer-driven steps:
' Countrows builds and saves a workbook, and FinishExport opens a workbook by late binding, passes
' it the path chosen in BeginImport and can mark each row in the database.
Imports MySql.Data.MySqlClient
Imports Billing
Imports Config
Imports App.Lookup
Imports Messages
Namespace App.Ui
Public NotInheritable Class PaymentReportForm
    ''' <summary>
    ''' Assigned near the end of form load; until then it is Nothing, so every method that reads it
    ''' depends on load having run first.
    ''' </summary>
    Public Shared PaymentTable As System.Data.DataTable
    ''' <summary>
    ''' Set by BeginImport when the save dialog returns OK, and read by FinishExport two timer ticks
    ''' later as the path it passes to the workbook.
    ''' </summary>
    Public Shared SelectedFilePath As String
    ''' <summary>
    ''' A single shared dialog, so the last chosen file name carries over from one export to the
    ''' next.
    ''' </summary>
    Public Shared SaveDialog As New SaveFileDialog

    ''' <summary>
    ''' Hides rather than closes, so the form instance, its bindings and its loaded rows remain for
    ''' the next time it is shown.
    ''' </summary>
    Private Sub CloseButton2_Click() Handles CloseButton2.Click
        Billing.MainForm.EntryTextBox31.Text = "Cancelled Database Import"
        Me.Hide()
    End Sub
    ''' <summary>
    ''' Runs on form load. It builds the grid column style, binds the grid and hidden boxes to the
    ''' main form's table, reads the reference value from the database and starts the refresh timer
    ''' so the first filtering pass runs after load returns.
    ''' </summary>
    Private Sub CashPayments_Import(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim mdaper As New MySqlDataAdapter
        Dim mdasports As New DataTable
        ' Each DataGridTextBoxColumn maps to a table column by name. NullText is what the grid
        ' shows for a DBNull in that column, which is why the placeholder differs from column to
        ' column.
        Dim DataGridTableStyle1 As New DataGridTableStyle
        DataGridTableStyle1.AllowSorting = False
        DataGridTableStyle1.AlternatingBackColor = Color.GhostWhite
        DataGridTableStyle1.SelectionBackColor = Color.LightSteelBlue

        Dim TextCol1 As New DataGridTextBoxColumn
        TextCol1.MappingName = "amount"
        TextCol1.HeaderText = "Amount"
        TextCol1.Width = 83
        TextCol1.NullText = ""
        TextCol1.Alignment = HorizontalAlignment.Left
        TextCol1.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol1)
        ' The style is registered on the grid once its first column exists. Columns added
        ' afterwards still join the same style object.
        Grid.TableStyles.Add(DataGridTableStyle1)

        Dim TextCol2 As New DataGridTextBoxColumn
        TextCol2.MappingName = "acctnum"
        TextCol2.HeaderText = "Account #"
        TextCol2.Width = 115
        TextCol2.NullText = "0"
        TextCol2.Alignment = HorizontalAlignment.Left
        TextCol2.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol2)

        Dim TextCol3 As New DataGridTextBoxColumn
        TextCol3.MappingName = "account"
        TextCol3.HeaderText = "Account Name"
        TextCol3.Width = 115
        TextCol3.NullText = "UNAVAILABLE"
        TextCol3.Alignment = HorizontalAlignment.Left
        TextCol3.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol3)

        Dim TextCol6 As New DataGridTextBoxColumn
        TextCol6.Alignment = HorizontalAlignment.Left
        TextCol6.ReadOnly = True
        TextCol6.MappingName = "cardnum"
        TextCol6.HeaderText = "#"
        TextCol6.Width = 63
        TextCol6.NullText = "N/A"
        DataGridTableStyle1.GridColumnStyles.Add(TextCol6)

        Dim TextCol7 As New DataGridTextBoxColumn
        TextCol7.MappingName = "processdate"
        TextCol7.HeaderText = "Last Atmp."
        TextCol7.Width = 75
        TextCol7.NullText = "0"
        TextCol7.Alignment = HorizontalAlignment.Left
        TextCol7.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol7)

        Dim TextCol8 As New DataGridTextBoxColumn
        TextCol8.MappingName = "paymentnotes"
        TextCol8.HeaderText = "Notes"
        TextCol8.Width = 100
        TextCol8.NullText = "UNAVAILABLE"
        TextCol8.Alignment = HorizontalAlignment.Left
        TextCol8.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol8)

        Dim TextCol9 As New DataGridTextBoxColumn
        TextCol9.MappingName = "paymentdate"
        TextCol9.HeaderText = "P-Date"
        TextCol9.Width = 110
        TextCol9.NullText = "UNAVAILABLE"
        TextCol9.Alignment = HorizontalAlignment.Left
        TextCol9.ReadOnly = True
        DataGridTableStyle1.GridColumnStyles.Add(TextCol9)

        ' The grid shows the shared table, not the rows read below. The query result only feeds
        ' the reference box.
        Grid.DataSource = Billing.MainForm.MainTable
        ' Only rows with status '1' are read. The NULL placeholders keep the column names the grid
        ' style uses, but nothing displays this result; only its idreference column is bound
        ' below.
        Dim sql As String = "SELECT NULL amount, NULL acctnum, NULL account, cardnum, processdate, paymentnotes, NULL paymentdate, idreference FROM paymentdetails2 WHERE status = '1'"
        ' The server, user and password come from the login form's boxes. SqlINSERT rebuilds the
        ' same string.
        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                    & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                    & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
                    & "database=billresults"
        ' The outer block catches a failure to open and the inner block a failure of the query, so
        ' each case shows its own message. Finally closes the connection on every path, because it
        ' was opened explicitly and Fill leaves an already-open connection open.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = sql
                mdaper.SelectCommand = command
                mdaper.Fill(mdasports)
            Catch myerror As MySqlException
                MsgBox("Error getting data: " & myerror.Message)
            End Try

        Catch myerror2 As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror2.Message)
        Finally
            If (connection.State <> ConnectionState.Closed) Then
                connection.Close()
            End If
        End Try

        ' This box binds to the local result through that table's own currency manager, which
        ' nothing here moves, so it keeps showing the first row's idreference. Countrows writes
        ' that value into every exported row.
        SettingsBox2.DataBindings.Add(New Binding("text", mdasports, "idreference"))
        ' These boxes follow the current row of the shared table and change whenever its position
        ' moves. The filters compare their Text to decide whether to keep each row.
        PaymentMethodBox.DataBindings.Add(New Binding("text", Billing.MainForm.MainTable, "paymentmethod"))
        IdBox2.DataBindings.Add(New Binding("text", Billing.MainForm.MainTable, "cardnum"))
        PrintedBox2.DataBindings.Add(New Binding("text", Billing.MainForm.MainTable, "emailbool"))
        StatusBox2.DataBindings.Add(New Binding("text", Billing.MainForm.MainTable, "ePayActive"))
        ' PaymentTable is the same object as Billing.MainForm.MainTable, which the grid and the hidden
        ' text boxes are bound to. Moving BindingContext(PaymentTable).Position therefore moves
        ' the grid row and changes what those boxes show.
        PaymentTable = Billing.MainForm.MainTable
        ' The tick handler stops the timer and calls ImportCashPayments, so filtering happens
        ' once, after the form has finished loading.
        RefreshTimer2.Start()
    End Sub
    ''' <summary>
    ''' Filters the shared table in place. With the print-all box ticked it takes the AutoProcess
    ''' path. Otherwise it walks from the first row, keeps rows whose status box reads "ccnum" and
    ''' removes the rest, then runs the payment-method filter on whatever remains.
    ''' </summary>
    Private Sub ImportCashPayments()
        Dim focustobox As String
        Dim boxfocusinitiate As Integer
        Select Case PrintAllCheckBox2.Checked
            Case True
                GoTo AutoProcess
            Case False
                GoTo SkipAutoProcess
        End Select
AutoProcess:
        ' Clearing here also empties Billing.MainForm.MainTable, since both names refer to one table.
        ' FilterByPaymentMethod then finds no rows and exits at once.
        PaymentTable.Clear()
        Billing.MainForm.EntryTextBox31.Text = "Continuing Process"
        FilterByPaymentMethod()
        Exit Sub
SkipAutoProcess:
        Grid.CurrentRowIndex = 0
        Grid.Select(0)
        ' A row is kept only when the ePayActive value shown in StatusBox2 equals this text.
        focustobox = "ccnum"
        ' The count is taken once, so the loop runs once per starting row even though removals
        ' shrink the table. When the table starts empty, For 1 To 0 runs no iterations and the
        ' Case 0 exit inside the loop is never reached.
        boxfocusinitiate = Me.BindingContext(PaymentTable).Count
        Dim myrowcounter As Integer = Me.BindingContext(PaymentTable).Count
        Dim myrowindexint As Integer = myrowcounter
        Dim k As Integer
        For k = 1 To myrowindexint
            Select Case boxfocusinitiate
                Case 0
                    Exit For
            End Select
            Dim fieldnow As String = StatusBox2.Text
            ' Removing the current row moves the next row into the same index, so the position
            ' advances only for kept rows. Example with statuses ccnum, x, ccnum: the first row is
            ' kept and the position moves to 1; the x row is removed at index 1; the last row then
            ' sits at index 1 and is kept.
            If boxfocusinitiate > 0 And focustobox <> fieldnow Then
                Dim currentCellLocation As DataGridCell = Grid.CurrentCell
                ' The grid's current row number is used as the table index, so this relies on the
                ' grid listing rows in table order.
                Dim R As Integer = currentCellLocation.RowNumber
                PaymentTable.Rows.RemoveAt(R)
            Else
                NextRecord()
            End If
        Next
        ' An empty result stops here. Otherwise the grid goes back to the first row, because
        ' FilterByPaymentMethod starts from the current position and does not reset it.
        Dim currencyrefresh As Integer
        currencyrefresh = Me.BindingContext(PaymentTable).Count
        Select Case currencyrefresh
            Case 0
                Exit Sub
            Case Is > 0
                Grid.CurrentRowIndex = 0
                Grid.Select(0)
                FilterByPaymentMethod()
        End Select
    End Sub
    ''' <summary>
    ''' Keeps rows whose payment method, shown in PaymentMethodBox, matches either of two lookup
    ''' values and removes every other row. It walks from the current position once per starting
    ''' row, with the same keep-or-remove steps as ImportCashPayments.
    ''' </summary>
    Private Sub FilterByPaymentMethod()
        Dim firstMethod As String = LookupTables7.GetString(393197209)
        Dim secondMethod As String = LookupTables5.GetString(393197198)
        Dim startCount As Integer = Me.BindingContext(PaymentTable).Count
        Dim rowCount As Integer = Me.BindingContext(PaymentTable).Count
        Dim rowLimit As Integer = rowCount
        Dim k As Integer
        For k = 1 To rowLimit
            Dim methodNow As String = PaymentMethodBox.Text
            ' Only an initially empty table exits here, because startCount is not updated as rows
            ' are removed.
            If startCount = 0 Then
                Exit Sub
            End If
            ' And binds tighter than Or, so this reads (startCount > 0 And secondMethod matches)
            ' Or firstMethod matches. startCount is already known to be positive here, so a match
            ' on either value keeps the row.
            If startCount > 0 And secondMethod = methodNow Or firstMethod = methodNow Then
                NextRecord()
            Else
                Dim currentCellLocation As DataGridCell = Grid.CurrentCell
                Dim R As Integer = currentCellLocation.RowNumber
                PaymentTable.Rows.RemoveAt(R)
            End If
        Next
    End Sub
    ''' <summary>
    ''' Moves the shared currency manager, which moves the grid selection and every bound box
    ''' together. A position past the last row is clamped, so at the end this leaves the position
    ''' unchanged.
    ''' </summary>
    Private Sub NextRecord()
        Me.BindingContext(PaymentTable).Position = Me.BindingContext(PaymentTable).Position + 1
    End Sub
    ''' <summary>
    ''' Removes the row selected in the grid from the shared table, which also drops it from the
    ''' export and from any later filter pass.
    ''' </summary>
    Private Sub DeleteImportError(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteRowButton2.Click
        ' The button stays enabled once the list is empty, and then there is no row to remove.
        If Billing.MainForm.MainTable.Rows.Count = 0 Then Exit Sub
        Dim currentCellLocation As DataGridCell = Grid.CurrentCell
        Dim R As Integer = currentCellLocation.RowNumber
        ' Billing.MainForm.MainTable is PaymentTable, so this is the same removal the filters do, applied
        ' to the selected grid row.
        Billing.MainForm.MainTable.Rows.RemoveAt(R)
    End Sub
    ''' <summary>
    ''' Checks the optional manual amount, asks for an .xls destination and starts the export timer.
    ''' The export itself runs on that timer's tick.
    ''' </summary>
    Private Sub BeginImport(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton2.Click
        ' Export is refused when the box is ticked and the trimmed reference reads IMPORTED or is
        ' not a number with a '.' decimal (as the key filter takes it). Otherwise the save dialog is shown.
        Select Case ManualReferenceCheckBox2.Checked = True And (ReferenceBox2.Text.Trim = "IMPORTED" Or Not Double.TryParse(ReferenceBox2.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, Nothing))
            Case True
                MessageBox.Show("This is not a valid file.", "Denied Access", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Case False
                GoTo OpenTheFile
        End Select
OpenTheFile:
        SaveDialog.Filter = "Excel 97-2003 File|*.xls"
        ' Any result other than OK, including Cancel, leaves the form unchanged and starts
        ' nothing.
        Select Case SaveDialog.ShowDialog()
            Case DialogResult.OK
                GoTo Dopen
            Case Else
                Exit Sub
        End Select
Dopen:
        SelectedFilePath = SaveDialog.FileName
        ' The wait cursor is set before the timer starts, so it shows during the Countrows run on
        ' the next tick.
        Cursor = Cursors.WaitCursor
        ExcelExportTimer2.Start()
    End Sub

    ''' <summary>
    ''' Builds the export workbook through Excel interop: header cells first, then one sheet row per
    ''' row of the shared table. The workbook is saved under the application's startup folder, and
    ''' FinishTimer2 then hands over to FinishExport. The progress bar counts rows as they are
    ''' written.
    ''' </summary>
    Private Sub Countrows()
        Dim prep2 As Integer = Me.BindingContext(PaymentTable).Count
        ' The maximum is the bound row count, and Value gains 1 for each DataRow written. Both
        ' counts come from the same table.
        ExportProgress2.Maximum = prep2
        ExportProgress2.Value = 0

        ' These texts are read once, before the row loop, and written into cells wherever a row's
        ' flags match.
        Dim firstFlagText As String = Lexicon.GetString(393197194)
        Dim secondFlagText As String = LookupTables4.GetString(393197200)
        Dim thirdFlagText As String = LookupTables.GetString(393197205)
        Dim extraText As String = StringTables.GetString(1577520715)
        Dim fillText As String = LookupTables5.GetString(393197341)
        Dim spareText As String = LookupTables.GetString(393197204)
        Dim settingsValue As String = SettingsBox2.Text

        ' If creating the Excel application throws, the empty Catch leaves excelApp as Nothing.
        ' The check below then shows a message and ends without starting FinishTimer2.
        Dim excelApp As Excel.Application = Nothing
        Try
            excelApp = New Excel.ApplicationClass
        Catch
        End Try
        If excelApp Is Nothing Then
            MessageBox.Show(LookupTables.GetString(393197195), LookupTables3.GetString(393197390), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If
        Dim workbook As Excel.Workbook = excelApp.Workbooks.Add()
        Dim sheet As Excel.Worksheet = CType(workbook.Worksheets(1), Excel.Worksheet)
        sheet.Name = LookupTables5.GetString(393197196)
        With sheet
            ' Every column is widened first. Then the header cells get their text and bold
            ' formatting, and some whole columns get number formats before any data is written.
            .Columns.ColumnWidth = 30
            .Range(LookupTables3.GetString(393197228)).Cells(1, 1) = LookupTables7.GetString(393197309)
            .Range(LookupTables6.GetString(393197229)).Value = LookupTables6.GetString(393197187)
            .Range(LookupTables2.GetString(393197212)).Font.Bold = True
            .Range(LookupTables4.GetString(393197207)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetString(393197203)).Value = LookupTables2.GetString(393197202)
            .Range(LookupTables5.GetString(393197187)).Font.Bold = True
            .Range(StringTables.GetString(1577520743)).Value = StringTables.GetString(1577520736)
            .Range(Lexicon.GetString(393197193)).Font.Bold = True
            .Range(LookupTables2.GetString(393197201)).Value = LookupTables2.GetString(393197200)
            .Range(LookupTables5.GetString(393197186)).Font.Bold = True
            .Range(StringTables.GetString(1577520737)).Value = StringTables.GetString(1577520738)
            .Range(Lexicon.GetString(393197192)).Font.Bold = True
            .Range(LookupTables2.GetString(393197207)).Value = LookupTables2.GetString(393197206)
            .Range(LookupTables5.GetString(393197185)).Font.Bold = True
            .Range(StringTables.GetString(1577520739)).Value = StringTables.GetString(1577520748)
            .Range(Lexicon.GetString(393197199)).Font.Bold = True
            .Range(LookupTables2.GetString(393197205)).Value = LookupTables2.GetString(393197204)
            .Range(LookupTables5.GetString(393197184)).Font.Bold = True
            .Range(StringTables.GetString(1577520749)).EntireColumn.Cells.NumberFormat = LookupTables2.GetString(393197226)
            .Range(LookupTables5.GetString(393197191)).Value = LookupTables5.GetString(393197190)
            .Range(LookupTables3.GetString(393197199)).Font.Bold = True
            .Range(Lexicon.GetString(393197198)).Value = Lexicon.GetString(393197197)
            .Range(LookupTables.GetString(393197194)).Font.Bold = True
            .Range(LookupTables5.GetString(393197189)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197196)
            .Range(LookupTables.GetString(393197193)).Value = LookupTables.GetString(393197140)
            .Range(StringTable.GetString(393197212)).Font.Bold = True
            .Range(LookupTables3.GetString(393197198)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393197220)).Value = StringTable.GetString(393197203)
            .Range(LookupTables4.GetString(393197228)).Font.Bold = True
            .Range(LookupTables7.GetString(393197198)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393197219)).Value = LookupTables4.GetString(393197206)
            .Range(StringTables.GetString(1577520756)).Font.Bold = True
            .Range(LookupTables6.GetString(393197218)).Value = LookupTables6.GetString(393197186)
            .Range(LookupTables2.GetString(393197239)).Font.Bold = True
            .Range(LookupTables4.GetString(393197217)).Value = LookupTables4.GetString(393197205)
            .Range(StringTables.GetString(1577520750)).Font.Bold = True
            .Range(LookupTables6.GetString(393197185)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520757)).Value = StringTables.GetString(1577520751)
            .Range(Lexicon.GetString(393197203)).Font.Bold = True
            .Range(LookupTables2.GetString(393197236)).Value = LookupTables2.GetString(393197195)
            .Range(LookupTables5.GetString(393197213)).Font.Bold = True
            .Range(StringTables.GetString(1577520759)).Value = StringTables.GetString(1577520744)
            .Range(Lexicon.GetString(393197187)).Font.Bold = True
            .Range(LookupTables2.GetString(393197194)).Value = LookupTables2.GetString(393197193)
            .Range(LookupTables5.GetString(393197188)).Font.Bold = True
            .Range(StringTables.GetString(1577520745)).Value = StringTables.GetString(1577520746)
            .Range(Lexicon.GetString(393197186)).Font.Bold = True
            ' Data starts at sheet row 2. Each cell address is a lookup prefix followed by this
            ' number, so the third exported row lands on row 4.
            Dim rowIndex As Integer = 2
            For Each row As DataRow In PaymentTable.Rows
                ' The same reference value from SettingsBox2 goes into every exported row.
                .Range(LookupTables.GetString(393197192) & rowIndex.ToString()).Value = settingsValue
                .Range(LookupTables2.GetString(393197192) & rowIndex.ToString()).Value = row(LookupTables3.GetString(393197197))
                .Range(LookupTables7.GetString(393197308) & rowIndex.ToString()).Value = fillText
                ' When the row passes this check, one text field is split on a separator and its
                ' pieces go to two cells. Which pieces, and which cells, depends on how many
                ' pieces there are.
                If row(Lexicon.GetString(393197185)) <> Lexicon.GetString(393197374) Then
                    Dim addressText As String = CStr(row(LookupTables7.GetString(393197186)))
                    Dim parts() As String = Split(addressText, StringTables.GetString(1577520895))
                    Dim firstPart, middlePart, lastPart As String
                    ' With four or more pieces, the first cell gets piece 0 and the second gets
                    ' piece 2 joined to the last piece. For pieces a, b, c, d it writes a, then c
                    ' followed by a joining text and d. Piece 1, and any pieces between piece 2
                    ' and the last, are not written.
                    If UBound(parts) >= 3 Then
                        firstPart = parts(0)
                        middlePart = parts(1)
                        lastPart = parts(2) & LookupTables.GetString(393197070) & parts(UBound(parts))
                        .Range(LookupTables3.GetString(393197196) & rowIndex.ToString()).Value = firstPart
                        .Range(StringTables.GetString(1577520747) & rowIndex.ToString()).Value = lastPart
                    ElseIf UBound(parts) >= 2 Then
                        firstPart = parts(0)
                        middlePart = parts(1) & LookupTables4.GetString(393197195)
                        lastPart = parts(UBound(parts))
                        .Range(LookupTables2.GetString(393197228) & rowIndex.ToString()).Value = firstPart
                        .Range(StringTable.GetString(393197202) & rowIndex.ToString()).Value = lastPart
                    ElseIf UBound(parts) > 0 Then
                        firstPart = parts(0)
                        lastPart = parts(1)
                        middlePart = StringTable.GetString(393197363)
                        .Range(LookupTables2.GetString(393197228) & rowIndex.ToString()).Value = firstPart
                        .Range(StringTable.GetString(393197202) & rowIndex.ToString()).Value = lastPart
                    End If
                End If
                ' The row's value in this column selects which group of cells is filled. The same
                ' column is checked again further down against a different value.
                If row(LookupTables5.GetString(393197307)) = LookupTables5.GetString(393197198) Then
                    .Range(StringTable.GetString(393197201) & rowIndex.ToString()).Value = row(StringTables.GetString(1577520660))
                    .Range(Lexicon.GetString(393197184) & rowIndex.ToString()).Value = row(StringTable.GetString(393197200))
                    .Range(LookupTables4.GetString(393197194) & rowIndex.ToString()).Value = row(Lexicon.GetString(393197191))
                    .Range(LookupTables.GetString(393197199) & rowIndex.ToString()).Value = row(LookupTables4.GetString(393197193))
                End If
                ' This check is repeated below to write secondFlagText, so a matching row gets
                ' both the copied values and the flag text.
                If row(StringTables.GetString(1577520661)) = StringTables.GetString(1577520662) Then
                    .Range(LookupTables3.GetString(393197187) & rowIndex.ToString()).Value = row(LookupTables6.GetString(393197203))
                    .Range(LookupTables2.GetString(393197199) & rowIndex.ToString()).Value = row(LookupTables3.GetString(393197209))
                    .Range(LookupTables7.GetString(393197299) & rowIndex.ToString()).Value = row(LookupTables2.GetString(393197132))
                    .Range(LookupTables5.GetString(393197306) & rowIndex.ToString()).Value = row(LookupTables7.GetString(393197184))
                End If
                If row(LookupTables6.GetString(393197095)) = LookupTables6.GetString(393197174) Then
                    .Range(Lexicon.GetString(393197190) & rowIndex.ToString()).Value = row(StringTable.GetString(393197207))
                    .Range(LookupTables4.GetString(393197192) & rowIndex.ToString()).Value = fillText
                    .Range(LookupTables3.GetString(393197186) & rowIndex.ToString()).Value = fillText
                    .Range(StringTables.GetString(1577520663) & rowIndex.ToString()).Value = row(LookupTables.GetString(393197198))
                End If
                .Range(StringTable.GetString(393197206) & rowIndex.ToString()).Value = fillText
                ' With the manual box ticked, the parsed reference is added to a row value and the
                ' sum is written; for a row value of 12.5 and a reference of 2.5 the cell gets 15.
                ' Otherwise a row value is copied as it is. BeginImport has already rejected
                ' ticked-box text that this parse would fail on.
                If ManualReferenceCheckBox2.Checked Then
                    Dim addAmount As Double = Double.Parse(ReferenceBox2.Text, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture)
                    Dim totalAmount As Double = CDbl(row(LookupTables7.GetString(393197188)) + addAmount)
                    .Range(Lexicon.GetString(393197189) & rowIndex.ToString()).Value = totalAmount
                Else
                    .Range(LookupTables6.GetString(393197184) & rowIndex.ToString()).Value = row(LookupTables5.GetString(393197238))
                End If
                .Range(LookupTables3.GetString(393197185) & rowIndex.ToString()).Value = row(LookupTables6.GetString(393197124))
                .Range(LookupTables2.GetString(393197198) & rowIndex.ToString()).Value = row(LookupTables3.GetString(393197203))
                If row(LookupTables7.GetString(393197298)) = LookupTables7.GetString(393197063) Then
                    .Range(StringTables.GetString(1577520656) & rowIndex.ToString()).Value = firstFlagText
                End If
                If row(StringTables.GetString(1577520661)) = StringTables.GetString(1577520662) Then
                    .Range(LookupTables3.GetString(393197184) & rowIndex.ToString()).Value = secondFlagText
                End If
                If row(LookupTables3.GetString(393197229)) = LookupTables3.GetString(393197191) Then
                    .Range(LookupTables4.GetString(393197199) & rowIndex.ToString()).Value = thirdFlagText
                End If
                .Range(LookupTables4.GetString(393197198) & rowIndex.ToString()).Value = fillText
                .Range(LookupTables3.GetString(393197214) & rowIndex.ToString()).Value = row(LookupTables6.GetString(393197165))
                .Range(LookupTables2.GetString(393197197) & rowIndex.ToString()).Value = row(LookupTables3.GetString(393197234))
                .Range(LookupTables7.GetString(393197297) & rowIndex.ToString()).Value = row(LookupTables2.GetString(393197196))
                ' Rows whose selector column holds this second value copy one more field. All
                ' other rows get the fill text in a different cell.
                If row(LookupTables5.GetString(393197307)) = LookupTables5.GetString(393197226) Then
                    .Range(StringTable.GetString(393197205) & rowIndex.ToString()).Value = row(StringTables.GetString(1577520657))
                Else
                    .Range(LookupTables5.GetString(393197305) & rowIndex.ToString()).Value = fillText
                End If
                .Range(LookupTables4.GetString(393197197) & rowIndex.ToString()).Value = fillText
                ' The sheet row and the progress bar advance together, once per exported DataRow.
                rowIndex = rowIndex + 1
                ExportProgress2.Value = ExportProgress2.Value + 1
            Next
        End With
        ' The workbook is saved under the startup folder with Excel hidden. All workbooks are then
        ' closed and Excel is told to quit before the references are cleared.
        excelApp.Visible = False
        workbook.SaveAs(System.Windows.Forms.Application.StartupPath & LookupTables5.GetString(393197509) & Lexicon.GetString(393197188), , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
        excelApp.Workbooks.Close()
        excelApp.Application.Quit()
        sheet = Nothing
        workbook = Nothing
        excelApp = Nothing
        ' FinishExport runs from this timer's tick rather than being called directly.
        FinishTimer2.Start()
    End Sub

    ''' <summary>
    ''' Opens a workbook from the startup folder through late-bound calls and passes it the path
    ''' chosen in BeginImport, then closes it and quits. It optionally marks every row in the
    ''' database, then hides the form, reports completion and deletes the file at the startup-folder
    ''' path.
    ''' </summary>
    Private Sub FinishExport()
        Dim tempPath As String
        Dim targetPath As String
        Dim excelApp As Object
        Dim workbook As Object
        tempPath = System.Windows.Forms.Application.StartupPath & Lexicon.GetString(393197082) & LookupTables5.GetString(393197304)
        targetPath = SelectedFilePath
        ' CreateObject and CallByName resolve members by name at run time, and every member name
        ' here comes from a lookup table.
        excelApp = CreateObject(LookupTables.GetString(393197197), LookupTables3.GetString(393197369))
        workbook = CallByName(CallByName(excelApp, LookupTables5.GetString(393197311), CallType.Get), StringTable.GetString(393197204), CallType.Get, tempPath)
        CallByName(excelApp, StringTable.GetString(393197195), CallType.Let, False)
        CallByName(workbook, StringTables.GetString(1577520658), CallType.Method, targetPath, -4158)
        CallByName(workbook, LookupTables6.GetString(393197191), CallType.Method)
        workbook = Nothing
        CallByName(excelApp, StringTable.GetString(393197194), CallType.Method)
        excelApp = Nothing
        ' Marking happens after Excel has been told to quit and before the form is hidden and the
        ' file deleted.
        If PostExportCheckBox2.Checked Then
            MarkAllRows()
        End If
        ExportProgress2.Value = 0
        Billing.MainForm.EntryTextBox31.Text = LookupTables2.GetString(393197466)
        Me.Hide()
        MessageBox.Show(LookupTables7.GetString(393197296), StringTable.GetString(393197193), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        ' The file is deleted only after the message box is dismissed, because MessageBox.Show
        ' blocks until then.
        Kill(tempPath)
    End Sub

    ''' <summary>
    ''' Starting from the first row, calls SqlINSERT for the current row and then moves to the next,
    ''' once per row counted at the start. SqlINSERT reads the current row through IdBox2.
    ''' </summary>
    Private Sub MarkAllRows()
        Grid.CurrentRowIndex = 0
        Grid.Select(0)
        Dim rowCount As Integer = Me.BindingContext(PaymentTable).Count
        ' Converting the count to text and back yields the same integer.
        Dim rowTotal As Integer = CInt(rowCount.ToString())
        Dim rowLimit As Integer = rowTotal
        Dim k As Integer
        For k = 1 To rowLimit
            SqlINSERT()
            NextRecord()
        Next
    End Sub

    ''' <summary>
    ''' Removes every row whose printed flag, shown in PrintedBox2 from the emailbool column, equals
    ''' a lookup value. It uses the same remove-or-advance walk as the other filters, then returns
    ''' the grid to the first row if any rows remain.
    ''' </summary>
    Private Sub RemovePrintedRows()
        Grid.CurrentRowIndex = 0
        Grid.Select(0)
        Dim printedText As String = LookupTables6.GetString(393197190)
        Dim startCount As Integer = Me.BindingContext(PaymentTable).Count
        Dim rowCount As Integer = Me.BindingContext(PaymentTable).Count
        Dim rowLimit As Integer = rowCount
        Dim k As Integer
        For k = 1 To rowLimit
            Dim printedNow As String = PrintedBox2.Text
            If startCount > 0 And printedText = printedNow Then
                Dim currentCellLocation As DataGridCell = Grid.CurrentCell
                Dim R As Integer = currentCellLocation.RowNumber
                PaymentTable.Rows.RemoveAt(R)
            Else
                NextRecord()
            End If
        Next
        Dim remaining As Integer = Me.BindingContext(PaymentTable).Count
        If remaining > 0 Then
            Grid.CurrentRowIndex = 0
            Grid.Select(0)
        End If
    End Sub

    ''' <summary>
    ''' Sets paymentmethod to a lookup value for the record whose idreference equals IdBox2's text.
    ''' IdBox2 is bound to the current row's cardnum column, so the match is made against that
    ''' value.
    ''' </summary>
    Private Sub SqlINSERT()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim mdaper As New MySqlDataAdapter
        Dim newpayment As String = LookupTables4.GetString(393197196)

        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
        & "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=billresults"
        command.Connection = connection
        command.CommandText = "UPDATE paymentdetails2 SET paymentmethod=@paymentmethod WHERE idreference=@IREFIN"
        ' The values travel as parameters, so the box text is not spliced into the SQL text.
        command.Parameters.Add("@IREFIN", IdBox2.Text)
        command.Parameters.Add("@paymentmethod", newpayment)

        Try
            connection.Open()
            command.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error getting data: " & myerror.Message)
        Finally
            If (connection.State <> ConnectionState.Closed) Then
                connection.Close()
            End If
        End Try
        ' Writing to the bound box changes what PrintedBox2 shows for the current row. The change
        ' reaches the row's emailbool column when the binding pushes control values back, such as
        ' when the position moves.
        PrintedBox2.Text = newpayment
    End Sub

    ''' <summary>
    ''' Runs RemovePrintedRows once when ticked and disables the box so it cannot run again.
    ''' ResetButton2 unticks and re-enables it.
    ''' </summary>
    Private Sub AutoRefreshCheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoRefreshCheckBox2.CheckedChanged
        If AutoRefreshCheckBox2.Checked Then
            AutoRefreshCheckBox2.Enabled = False
            RemovePrintedRows()
        End If
    End Sub

    ''' <summary>
    ''' Empties the shared table, resets the auto-refresh box and reruns ImportCashPayments.
    ''' Unticking the box raises its CheckedChanged event, which does nothing when unchecked. With
    ''' the table empty, the rerun removes nothing and ends at its zero-count check.
    ''' </summary>
    Private Sub ResetButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton2.Click
        PaymentTable.Clear()
        Billing.MainForm.EntryTextBox31.Text = LookupTables5.GetString(393197129)
        AutoRefreshCheckBox2.Checked = False
        AutoRefreshCheckBox2.Enabled = True
        ImportCashPayments()
    End Sub

    ''' <summary>
    ''' Updates the current record in the database with one lookup value, in the same way as
    ''' SqlINSERT, but takes the connection text, SQL and parameter names from lookup tables. It
    ''' then writes that value into PrintedBox2.
    ''' </summary>
    Private Sub ConfirmButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfirmButton2.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim mdaper As New MySqlDataAdapter
        Dim newpayment As String = LookupTables7.GetString(393197369)

        connection.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text _
        & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text _
        & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text _
        & LookupTables6.GetString(393197374)
        command.Connection = connection
        command.CommandText = StringTable.GetString(393197192)
        command.Parameters.Add(Lexicon.GetString(393197464), IdBox2.Text)
        command.Parameters.Add(StringTables.GetString(1577520659), newpayment)

        Try
            connection.Open()
            command.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables6.GetString(393197393) & myerror.Message)
        Finally
            If (connection.State <> ConnectionState.Closed) Then
                connection.Close()
            End If
        End Try
        PrintedBox2.Text = newpayment
        ' The forward-and-back move makes the currency manager commit the bound boxes' text,
        ' including the new PrintedBox2 value, into the current row.
        Me.BindingContext(PaymentTable).Position = Me.BindingContext(PaymentTable).Position + 1
        Me.BindingContext(PaymentTable).Position = Me.BindingContext(PaymentTable).Position - 1
    End Sub

    ''' <summary>
    ''' Follows the same steps as ConfirmButton2 but writes a different lookup value to the record
    ''' and to PrintedBox2.
    ''' </summary>
    Private Sub MarkPaidButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarkPaidButton2.Click
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim mdaper As New MySqlDataAdapter
        Dim newpayment As String = Lexicon.GetString(393197307)

        connection.ConnectionString = LookupTables3.GetString(393197404) & App.Controls.LoginForm._lastServerBox.Text _
        & LookupTables.GetString(393197431) & App.Controls.LoginForm._lastUserBox.Text _
        & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text _
        & LookupTables.GetString(393197429)
        command.Connection = connection
        command.CommandText = LookupTables5.GetString(393197310)
        command.Parameters.Add(LookupTables6.GetString(393197372), IdBox2.Text)
        command.Parameters.Add(LookupTables7.GetString(393197303), newpayment)

        Try
            connection.Open()
            command.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables.GetString(393197384) & myerror.Message)
        Finally
            If (connection.State <> ConnectionState.Closed) Then
                connection.Close()
            End If
        End Try
        PrintedBox2.Text = newpayment
        Me.BindingContext(PaymentTable).Position = Me.BindingContext(PaymentTable).Position + 1
        Me.BindingContext(PaymentTable).Position = Me.BindingContext(PaymentTable).Position - 1
    End Sub

    ''' <summary>
    ''' Stopping first makes the tick one-shot, so Countrows runs once per BeginImport.
    ''' </summary>
    Private Sub Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExcelExportTimer2.Tick
        ExcelExportTimer2.Stop()
        Countrows()
    End Sub

    ''' <summary>
    ''' One-shot in the same way; Countrows starts this timer after saving.
    ''' </summary>
    Private Sub Preview_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles FinishTimer2.Tick
        FinishTimer2.Stop()
        FinishExport()
    End Sub

    ''' <summary>
    ''' One-shot: runs the first filtering pass after load, and only then enables the export and
    ''' delete buttons.
    ''' </summary>
    Private Sub OnTimedEvent(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer2.Tick
        RefreshTimer2.Stop()
        ImportCashPayments()
        BrowseButton2.Enabled = True
        DeleteRowButton2.Enabled = True
    End Sub

    ''' <summary>
    ''' Both branches run ImportCashPayments, so any toggle refilters. A ticked box sends it down
    ''' the AutoProcess path, which clears the shared table.
    ''' </summary>
    Private Sub PrintAllCheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintAllCheckBox2.CheckedChanged
        Select Case PrintAllCheckBox2.Checked
            Case True
                ImportCashPayments()
            Case Else
                ImportCashPayments()
        End Select
    End Sub

    ''' <summary>
    ''' The manual amount box accepts input only while this box is ticked. BeginImport and Countrows
    ''' also read it only when ticked.
    ''' </summary>
    Private Sub ManualReferenceCheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManualReferenceCheckBox2.CheckedChanged
        Select Case ManualReferenceCheckBox2.Checked
            Case True
                ReferenceBox2.Enabled = True
            Case Else
                ReferenceBox2.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Setting Handled to True drops the keystroke before it reaches the box. Pasted text and
    ''' repeated '.' are not filtered here, and BeginImport parses the full text again before any
    ''' export.
    ''' </summary>
    Private Sub ReferenceBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReferenceBox2.KeyPress
        ' Accepts '0' to '9', backspace and '.', which matches the invariant parse of this text in
        ' BeginImport and Countrows.
        If (e.KeyChar > Chr(47) And e.KeyChar < Chr(58)) Or e.KeyChar = Chr(8) Or e.KeyChar = Chr(46) Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("Numbers Only.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
    End Sub
End Class
End Namespace
