Imports System.Data.Odbc
Imports System.IO
Imports MySql.Data.MySqlClient
Namespace Activation
''' <summary>
''' This form loads a CSV, checks each row against tblcollections, logs rows with no match, and
''' appends matching records to Billing.MainForm.MainTable.
''' </summary>
Public NotInheritable Class MainForm

    ''' <summary>
    ''' ResultTable holds the rows loaded from the last CSV. Its BindingContext position selects the
    ''' row shown in the bound text boxes.
    ''' </summary>
    Public Shared ResultTable As DataTable
    Public Shared LastStatus As String
    ''' <summary>
    ''' This dialog is shared, and its FileName is read later by the processing methods when the
    ''' timer ticks.
    ''' </summary>
    Public Shared OpenDialog As New OpenFileDialog

    ''' <summary>
    ''' The form is hidden, not closed, so the instance and the shared fields keep their values.
    ''' "Closed" is written to the billing form's status field first.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Billing.MainForm.EntryTextBox81.Text = "Closed"
        Me.Hide()
    End Sub

    ''' <summary>
    ''' AlarmTimer fires once, 1000 ms after this, and marks the billing form's status field
    ''' "Failed".
    ''' </summary>
    Private Sub StartButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartButton.Click
        AlarmTimer.Start()
        Me.Hide()
    End Sub

    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
        OpenDialog.Filter = "Browse Output File|*.csv"
        ' The filename check excludes an empty selection. FileName is an empty string rather than
        ' Nothing when the dialog is cancelled, so Trim does not throw even though And evaluates
        ' both sides.
        If OpenDialog.ShowDialog() = Windows.Forms.DialogResult.OK And OpenDialog.FileName.Trim() <> "" Then
            Me.Cursor = Cursors.WaitCursor
            ' The import runs from the timer tick about three seconds later, after the dialog has
            ' closed and the wait cursor is showing.
            ImportTimer.Start()
        End If
    End Sub

    Private Sub MainForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ImportTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportTimer.Tick
        ' The timer is stopped first so the 3000 ms interval fires once per browse. Left running,
        ' it would re-import the file every three seconds.
        ImportTimer.Stop()
        If FirstModeRadio.Checked Then
            ProcessFirstModeFile()
        End If
        If SecondModeRadio.Checked Then
            ProcessSecondModeFile()
        End If
    End Sub

    Private Sub ProcessSecondModeFile()
        AddSecondModeStyle()
        Dim folder As String = Path.GetDirectoryName(OpenDialog.FileName)
        Dim fileName As String = Path.GetFileName(OpenDialog.FileName)
        ' The text driver reads schema.ini from the Dbq folder and applies the section named after
        ' the file. The file is deleted and rewritten, so a schema.ini already in that folder is
        ' replaced, including entries for other files.
        Dim schemaPath As String = folder & "\schema.ini"
        Dim schemaExists As Boolean = File.Exists(schemaPath)
        If schemaExists Then
            Try
                Kill(schemaPath)
            Catch ex As Exception
                MsgBox(ex.Message.ToString())
                Exit Sub
            End Try
        End If
        Dim csv As New Chilkat.Csv
        ' The first CSV line is taken as column names, which become the schema column entries.
        csv.HasColumnNames = True
        Dim loaded As Boolean = csv.LoadFile(OpenDialog.FileName)
        If Not loaded Then
            MsgBox(csv.LastErrorText)
            Exit Sub
        End If
        Dim sectionLine As String = "[" & fileName & "]"
        Dim headerLine As String = "ColNameHeader=True"
        Dim formatLine As String = "Format=CSVDelimited"
        Dim swSchema As New StreamWriter(folder & "\schema.ini")
        swSchema.WriteLine(sectionLine)
        swSchema.WriteLine(headerLine)
        swSchema.WriteLine(formatLine)
        Dim colNumber As Integer = 1
        Dim colIndex As Long
        Dim colName As String
        Dim colLine As String
        For colIndex = 0 To csv.NumColumns - 1
            colName = csv.GetColumnName(CInt(colIndex))
            ' Column numbers are 1-based and advance even when a header is blank, so blank headers
            ' leave gaps. For headers "A", "", "C" the lines are Col1=A Text and Col3=C Text.
            ' Every column is declared Text, so the text driver does not guess numeric or date
            ' types for the fields.
            colLine = "Col" & colNumber & "=" & colName.ToString() & " Text"
            If colName.ToString() <> "" Then
                swSchema.WriteLine(colLine)
            End If
            colNumber = colNumber + 1
        Next
        ' Close flushes schema.ini before the ODBC read below, because the driver reads it from
        ' disk when the query runs.
        swSchema.Close()
        csv.Dispose()
        Dim dataFolder As String = Path.GetDirectoryName(OpenDialog.FileName)
        Dim dataFile As String = Path.GetFileName(OpenDialog.FileName)
        Dim dtCSV As DataTable
        Try
            ' An empty or mismatched table surfaces here, because binding to a missing column
            ' throws and lands in the Catch below.
            dtCSV = LoadOdbcTable(dataFolder, dataFile)
            ' These bound text boxes are how the loop reads the current row. Moving the
            ' BindingContext position changes their Text, and CheckRecord reads those values.
            CheckDateTextBox.DataBindings.Add(New Binding("Text", dtCSV, "CheckDate"))
            IhidTextBox.DataBindings.Add(New Binding("Text", dtCSV, "IHID"))
            TransStatusTextBox.DataBindings.Add(New Binding("Text", dtCSV, "TransStatus"))
            ResultTable = dtCSV
            UpdateCounter()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Hide()
            MsgBox("Unable to read the selected file.", MsgBoxStyle.Exclamation)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        ResultGrid.DataSource = ResultTable
        ' MainTable is cleared before the loop so it holds only matches from this file.
        Billing.MainForm.MainTable.Clear()
        ResultGrid.CurrentRowIndex = 0
        ResultGrid.Select(0)
        Dim rowCount As Integer = Me.BindingContext(ResultTable).Count
        Dim totalRows As Integer = CInt(rowCount.ToString())
        Dim rowIndex As Integer
        ' This runs once per CSV row. CheckRecord reads the current row through the bound text
        ' boxes before the position advances. DoEvents lets the form repaint and take input during
        ' the database round trips.
        For rowIndex = 1 To totalRows
            CheckRecord()
            MoveToNextRecord()
            Application.DoEvents()
        Next
        rowCount = Me.BindingContext(Billing.MainForm.MainTable).Count
        Dim foundRows As Integer = CInt(rowCount.ToString())
        ' The Start button appears only when at least one matching record was fetched.
        If foundRows > 0 Then
            StartButton.Visible = True
        End If
    End Sub

    Private Sub AddSecondModeStyle()
        Dim tableStyle As New DataGridTableStyle
        tableStyle.AlternatingBackColor = Color.AliceBlue
        tableStyle.SelectionBackColor = Color.LightSteelBlue
        Dim column1 As New DataGridTextBoxColumn
        column1.MappingName = "CheckDate"
        column1.HeaderText = "CheckDate"
        column1.Width = 80
        column1.NullText = ""
        column1.Alignment = HorizontalAlignment.Left
        column1.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column1)
        ResultGrid.TableStyles.Add(tableStyle)
        Dim column2 As New DataGridTextBoxColumn
        column2.MappingName = "IHID"
        column2.HeaderText = "IHID"
        column2.Width = 80
        column2.NullText = ""
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column2)
        Dim column3 As New DataGridTextBoxColumn
        column3.MappingName = "TransStatus"
        column3.HeaderText = "TransStatus"
        column3.Width = 80
        column3.NullText = ""
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column3)
    End Sub

    Private Sub AddFirstModeStyle()
        Dim tableStyle As New DataGridTableStyle
        tableStyle.AlternatingBackColor = Color.AliceBlue
        tableStyle.SelectionBackColor = Color.LightSteelBlue
        Dim column1 As New DataGridTextBoxColumn
        column1.MappingName = "Date"
        column1.HeaderText = "Date"
        column1.Width = 80
        column1.NullText = ""
        column1.Alignment = HorizontalAlignment.Left
        column1.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column1)
        ResultGrid.TableStyles.Add(tableStyle)
        Dim column2 As New DataGridTextBoxColumn
        column2.MappingName = "Invoice"
        column2.HeaderText = "Invoice"
        column2.Width = 80
        column2.NullText = ""
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column2)
        Dim column3 As New DataGridTextBoxColumn
        column3.MappingName = "Status"
        column3.HeaderText = "Status"
        column3.Width = 80
        column3.NullText = ""
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column3)
    End Sub

    Private Sub ProcessFirstModeFile()
        AddFirstModeStyle()
        Dim folder As String = Path.GetDirectoryName(OpenDialog.FileName)
        Dim fileName As String = Path.GetFileName(OpenDialog.FileName)
        Dim schemaPath As String = folder & "\schema.ini"
        Dim schemaExists As Boolean = File.Exists(schemaPath)
        If schemaExists Then
            Try
                Kill(schemaPath)
            Catch ex As Exception
                MsgBox(ex.Message.ToString())
                Exit Sub
            End Try
        End If
        Dim csv As New Chilkat.Csv
        csv.HasColumnNames = True
        Dim loaded As Boolean = csv.LoadFile(OpenDialog.FileName)
        If Not loaded Then
            MsgBox(csv.LastErrorText)
            Exit Sub
        End If
        Dim sectionLine As String = "[" & fileName & "]"
        Dim headerLine As String = "ColNameHeader=True"
        Dim formatLine As String = "Format=CSVDelimited"
        Dim swSchema As New StreamWriter(folder & "\schema.ini")
        swSchema.WriteLine(sectionLine)
        swSchema.WriteLine(headerLine)
        swSchema.WriteLine(formatLine)
        Dim colNumber As Integer = 1
        Dim colIndex As Long
        Dim colName As String
        Dim colLine As String
        For colIndex = 0 To csv.NumColumns - 1
            colName = csv.GetColumnName(CInt(colIndex))
            colLine = "Col" & colNumber & "=" & colName.ToString() & " Text"
            If colName.ToString() <> "" Then
                swSchema.WriteLine(colLine)
            End If
            colNumber = colNumber + 1
        Next
        swSchema.Close()
        csv.Dispose()
        Dim dtCSV As DataTable
        Try
            dtCSV = LoadOdbcTableByPath(folder, fileName)
            DateTextBox.DataBindings.Add(New Binding("Text", dtCSV, "Date"))
            InvoiceTextBox.DataBindings.Add(New Binding("Text", dtCSV, "Invoice"))
            StatusTextBox.DataBindings.Add(New Binding("Text", dtCSV, "Status"))
            ResultTable = dtCSV
            UpdateCounter()
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Hide()
            MsgBox("Unable to read the selected file.", MsgBoxStyle.Exclamation)
            Me.Cursor = Cursors.Default
            Exit Sub
        End Try
        ResultGrid.DataSource = ResultTable
        Billing.MainForm.MainTable.Clear()
        ResultGrid.CurrentRowIndex = 0
        ResultGrid.Select(0)
        Dim rowCount As Integer = Me.BindingContext(ResultTable).Count
        Dim totalRows As Integer = CInt(rowCount.ToString())
        Dim rowIndex As Integer
        Dim trimmedDate As String
        For rowIndex = 1 To totalRows
            ' This first pass drops everything from the first space on, for example "ab cd"
            ' becomes "ab", and it leaves the position at the end.
            If DateTextBox.Text <> "" And DateTextBox.Text.IndexOf(" ") > -1 Then
                trimmedDate = DateTextBox.Text.Substring(0, DateTextBox.Text.IndexOf(" "))
                DateTextBox.Text = trimmedDate
            End If
            MoveToNextRecord()
        Next
        ' The position is reset because the trim pass above advanced through every row.
        ResultGrid.CurrentRowIndex = 0
        ResultGrid.Select(0)
        For rowIndex = 1 To totalRows
            CheckRecord()
            MoveToNextRecord()
            Application.DoEvents()
        Next
        rowCount = Me.BindingContext(Billing.MainForm.MainTable).Count
        Dim foundRows As Integer = CInt(rowCount.ToString())
        If foundRows > 0 Then
            StartButton.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Dbq is the folder, and the bracketed file name is used as the table name for the text
    ''' driver.
    ''' </summary>
    Public Function LoadOdbcTable(ByVal folderPath As String, ByVal fileName As String) As DataTable
        Dim dtResult As New DataTable
        Dim strPath As String = folderPath
        Dim strFile As String = fileName
        Dim connectionString As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & strPath & ";Extensions=asc,csv,tab,txt;"
        Dim odbcConn As New OdbcConnection(connectionString)
        Try
            ' Fill opens and closes the connection itself. Any error is swallowed, so a failed
            ' read returns an empty table with no columns.
            Dim odbcAdapter As New OdbcDataAdapter("select * from [" & strFile & "]", odbcConn)
            odbcAdapter.Fill(dtResult)
        Catch ex As Exception
        End Try
        Return dtResult
    End Function

    ''' <summary>
    ''' This method matches LoadOdbcTable and is used by the first mode.
    ''' </summary>
    Public Function LoadOdbcTableByPath(ByVal folderPath As String, ByVal fileName As String) As DataTable
        Dim dtResult As New DataTable
        Dim strPath As String = folderPath
        Dim strFile As String = fileName
        Dim connectionString As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};Dbq=" & strPath & ";Extensions=asc,csv,tab,txt;"
        Dim odbcConn As New OdbcConnection(connectionString)
        Try
            Dim odbcAdapter As New OdbcDataAdapter("select * from [" & strFile & "]", odbcConn)
            odbcAdapter.Fill(dtResult)
        Catch ex As Exception
        End Try
        Return dtResult
    End Function

    Private Sub UpdateCounter()
        CounterLabel.Text = Me.BindingContext(ResultTable).Count.ToString() & " records"
    End Sub

    Private Sub MoveToNextRecord()
        ' The CurrencyManager clamps Position to the last row, so the final advance in each loop
        ' leaves the position on the last row.
        Me.BindingContext(ResultTable).Position = Me.BindingContext(ResultTable).Position + 1
    End Sub

    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        SaveDialog.Filter = "Browse Output File|*.txt"
        ' No overwrite prompt is shown, and the StreamWriter below replaces an existing file
        ' rather than appending to it.
        SaveDialog.OverwritePrompt = False
        If SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Me.Cursor = Cursors.WaitCursor
            ExportTimer.Start()
        End If
    End Sub

    Private Sub ExportTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportTimer.Tick
        ExportTimer.Stop()
        WriteLogFile()
    End Sub

    Private Sub WriteLogFile()
        Dim swEndingList As StreamWriter
        Dim iCtrSubmit As Integer
        swEndingList = New StreamWriter(SaveDialog.FileName)
        For iCtrSubmit = 0 To LogListBox.Items.Count - 1
            ' Each log entry is written through its ToString, one per line, in list order.
            swEndingList.WriteLine(LogListBox.Items.Item(iCtrSubmit))
        Next
        swEndingList.Close()
        Me.Cursor = Cursors.Default
        MessageBox.Show("Complete list is saved!")
    End Sub

    ''' <summary>
    ''' CheckRecord looks up the current row. With no match it adds a log line, otherwise it fetches
    ''' the full records for that row.
    ''' </summary>
    Private Sub CheckRecord()
        Dim mysqlquery3 As String
        Dim MySqlConnection3 As New MySqlConnection
        Dim MySqlCommand3 As New MySqlCommand
        Dim MySqlDataAdapter3 As New MySqlDataAdapter
        Dim sqlResults3 As New DataTable
        MySqlConnection3.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Dim validatorstring As String = "'"
        Dim criteria As String
        ' FirstModeRadio and SecondModeRadio sit on the form, and ThirdModeRadio and
        ' FourthModeRadio sit in OptionsGroupBox. Each pair is exclusive, so exactly one of these
        ' four branches builds the query.
        If Me.SecondModeRadio.Checked And Me.ThirdModeRadio.Checked Then
            mysqlquery3 = "select ClientID from tblcollections where ClientID LIKE '"
            criteria = " and TransactionID LIKE '"
            ' No wildcards are added, so LIKE acts as an equality test. EscapeString handles
            ' quotes, while % or _ inside a field still act as LIKE wildcards.
            mysqlquery3 = mysqlquery3 & MySqlHelper.EscapeString(Me.CheckDateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.IhidTextBox.Text) & validatorstring
        End If
        If Me.FirstModeRadio.Checked And Me.ThirdModeRadio.Checked Then
            mysqlquery3 = "select ClientID from tblcollections where ClientID LIKE '"
            criteria = " and InvoiceNumber LIKE '"
            mysqlquery3 = mysqlquery3 & MySqlHelper.EscapeString(Me.DateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.InvoiceTextBox.Text) & validatorstring
        End If
        If Me.SecondModeRadio.Checked And Me.FourthModeRadio.Checked Then
            mysqlquery3 = "select TransactionID from tblcollections where TransactionID LIKE '"
            criteria = " and ClientID LIKE '"
            mysqlquery3 = mysqlquery3 & MySqlHelper.EscapeString(Me.CheckDateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.IhidTextBox.Text) & validatorstring
        End If
        If Me.FirstModeRadio.Checked And Me.FourthModeRadio.Checked Then
            mysqlquery3 = "select TransactionID from tblcollections where TransactionID LIKE '"
            criteria = " and InvoiceNumber LIKE '"
            mysqlquery3 = mysqlquery3 & MySqlHelper.EscapeString(Me.DateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.InvoiceTextBox.Text) & validatorstring
        End If
        ' pooling=false means each Open makes a new server connection. That is one per checked
        ' row, plus one for each match fetched.
        MySqlConnection3.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            MySqlConnection3.Open()
            Try
                MySqlCommand3.Connection = MySqlConnection3
                MySqlCommand3.CommandText = mysqlquery3
                MySqlDataAdapter3.SelectCommand = MySqlCommand3
                MySqlDataAdapter3.Fill(sqlResults3)
            Catch myerror As MySqlException
                MsgBox("Error getting data: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Datbase Connectivity error: " & myerror.Message)
        Finally
            ' The connection is closed even after an error. The error is shown per row, and
            ' sqlResults3 stays empty, so that row is then logged as not exporting.
            If MySqlConnection3.State <> ConnectionState.Closed Then
                MySqlConnection3.Close()
            End If
        End Try
        ' The count of a DataTable through BindingContext equals its row count, and it is zero
        ' when the query failed.
        Dim counter3incoming As Integer = Me.BindingContext(sqlResults3).Count
        Dim counter3B As Integer = CInt(counter3incoming.ToString())
        If Me.SecondModeRadio.Checked Then
            If counter3B = 0 And Me.SecondModeRadio.Checked Then
                Me.LogListBox.Items.Add("ClientNumber: " & Me.IhidTextBox.Text & " will not export, " & Me.CheckDateTextBox.Text)
            Else
                ' Exit Sub leaves the method after the second-mode fetch, so the first-mode block
                ' is never reached for the same row.
                FetchSecondModeRecords()
                Exit Sub
            End If
        End If
        If Me.FirstModeRadio.Checked Then
            If counter3B = 0 And Me.FirstModeRadio.Checked Then
                Me.LogListBox.Items.Add("InvoiceNumber: " & Me.InvoiceTextBox.Text & " will not export, " & Me.DateTextBox.Text)
            Else
                FetchFirstModeRecords()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fill appends to the shared MainTable, which is cleared only when a new file is processed.
    ''' Rows fetched for different CSV rows accumulate there, duplicates included.
    ''' </summary>
    Private Sub FetchFirstModeRecords()
        Dim MySqlConnection4 As New MySqlConnection
        Dim MySqlCommand4 As New MySqlCommand
        Dim MySqlDataAdapter4 As New MySqlDataAdapter
        MySqlConnection4.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Dim validatorstring As String = "'"
        Dim mysqlquery4 As String
        Dim criteria As String
        If Me.FourthModeRadio.Checked Then
            mysqlquery4 = "select ClientID, FirstName, Lastname, Phone1, InvoiceNumber, TransactionID, EndStatus, ActiveStatus from tblcollections where TransactionID LIKE '"
            criteria = " and EndStatus LIKE '"
            mysqlquery4 = mysqlquery4 & MySqlHelper.EscapeString(Me.DateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.InvoiceTextBox.Text) & validatorstring
        End If
        If Me.ThirdModeRadio.Checked Then
            mysqlquery4 = "select ClientID, FirstName, Lastname, Phone1, InvoiceNumber, TransactionID, EndStatus, ActiveStatus from tblcollections where ClientID LIKE '"
            criteria = " and InvoiceNumber LIKE '"
            mysqlquery4 = mysqlquery4 & MySqlHelper.EscapeString(Me.DateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.InvoiceTextBox.Text) & validatorstring
        End If
        MySqlConnection4.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            MySqlConnection4.Open()
            Try
                MySqlCommand4.Connection = MySqlConnection4
                MySqlCommand4.CommandText = mysqlquery4
                MySqlDataAdapter4.SelectCommand = MySqlCommand4
                MySqlDataAdapter4.Fill(Billing.MainForm.MainTable)
            Catch myerror As MySqlException
                MsgBox("Error getting data: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Datbase Connectivity error: " & myerror.Message)
        Finally
            If MySqlConnection4.State <> ConnectionState.Closed Then
                MySqlConnection4.Close()
            End If
        End Try
    End Sub

    Private Sub FetchSecondModeRecords()
        Dim MySqlConnection6 As New MySqlConnection
        Dim MySqlCommand6 As New MySqlCommand
        Dim MySqlDataAdapter6 As New MySqlDataAdapter
        MySqlConnection6.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Dim validatorstring As String = "'"
        Dim mysqlquery6 As String
        Dim criteria As String
        If Me.FourthModeRadio.Checked Then
            mysqlquery6 = "select ClientID, FirstName, Lastname, Phone1, InvoiceNumber, TransactionID, EndStatus, ActiveStatus from tblcollections where TransactionID LIKE '"
            criteria = " and InvoiceNumber LIKE '"
            ' Second mode puts the CheckDate field into the first pattern and the IHID field into
            ' the second, in the same order CheckRecord uses.
            mysqlquery6 = mysqlquery6 & MySqlHelper.EscapeString(Me.CheckDateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.IhidTextBox.Text) & validatorstring
        End If
        If Me.ThirdModeRadio.Checked Then
            mysqlquery6 = "select ClientID, FirstName, Lastname, Phone1, InvoiceNumber, TransactionID, EndStatus, ActiveStatus from tblcollections where ClientID LIKE '"
            criteria = " and EndStatus LIKE '"
            mysqlquery6 = mysqlquery6 & MySqlHelper.EscapeString(Me.CheckDateTextBox.Text) & validatorstring & criteria & MySqlHelper.EscapeString(Me.IhidTextBox.Text) & validatorstring
        End If
        MySqlConnection6.ConnectionString = _
        "server=" & App.Controls.LoginForm._lastServerBox.Text & _
        ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
        ";pooling=false" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            MySqlConnection6.Open()
            Try
                MySqlCommand6.Connection = MySqlConnection6
                MySqlCommand6.CommandText = mysqlquery6
                MySqlDataAdapter6.SelectCommand = MySqlCommand6
                MySqlDataAdapter6.Fill(Billing.MainForm.MainTable)
            Catch myerror As MySqlException
                MsgBox("Error getting data: " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Datbase Connectivity error: " & myerror.Message)
        Finally
            If MySqlConnection6.State <> ConnectionState.Closed Then
                MySqlConnection6.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Stopping first makes this run once per Start click. It sets LastStatus and EntryTextBox81
    ''' for the billing form to read.
    ''' </summary>
    Private Sub AlarmTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlarmTimer.Tick
        AlarmTimer.Stop()
        LastStatus = "No Data to update"
        MessageBox.Show("Database Synchronization and Backup Failed...", "Client selection", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Billing.MainForm.EntryTextBox81.Text = "Failed"
    End Sub

    ''' <summary>
    ''' Choosing the first mode also selects lookup by Client ID. The user can still change that
    ''' option afterwards.
    ''' </summary>
    Private Sub FirstModeRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstModeRadio.CheckedChanged
        If FirstModeRadio.Checked = True Then
            NoteLabel.Text = "Clients"
            ThirdModeRadio.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Choosing the second mode also selects lookup by Trans ID. The user can still change that
    ''' option afterwards.
    ''' </summary>
    Private Sub SecondModeRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondModeRadio.CheckedChanged
        If SecondModeRadio.Checked = True Then
            NoteLabel.Text = "Transactions"
            FourthModeRadio.Checked = True
        End If
    End Sub
End Class
End Namespace
