Imports MySql.Data.MySqlClient

Namespace App.Ui
''' <summary>
''' Lists the rows of Billing.MainForm.MainTable in a read-only grid, lets staff drop rows or flag
''' customers in the INVOICE table, and exports the list to Excel through a chain of timers.
''' </summary>
Public NotInheritable Class PaymentForm

    ''' <summary>
    ''' Set in Load to the same table object the grid shows; every row walk, removal and the export
    ''' loop work on it. Being Shared, it is one value for all instances of the form.
    ''' </summary>
    Public Shared _recordTable As DataTable
    ''' <summary>
    ''' Filled by Button1 only when the save dialog returns OK, and read later by SAVEEXCELFILE when
    ''' the timer chain reaches it.
    ''' </summary>
    Public Shared _selectedFilePath As String
    ''' <summary>
    ''' Shared, so the filter and the last chosen file name carry over to the next export.
    ''' </summary>
    Public Shared _fileDialog As New SaveFileDialog

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Billing.MainForm.EntryTextBox31.Text = "UNPAIDCUSTOMERS"
        Me.Hide()

    End Sub

    Private Sub PaymentForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'PASS DATASET FROM THE SEARCH WIND

        Dim connection As New MySqlConnection()
        Dim Itemtransaction As New MySqlCommand
        Dim InvoicedataReut1 As New MySqlDataAdapter
        Dim Invoicedatatable1 As New DataTable
        Dim DataGridTableStyle2 As New DataGridTableStyle
        ' Sorting stays off because the grid's row number is passed straight to Rows.RemoveAt; the
        ' two indexes agree only while the view keeps the table's order.
        DataGridTableStyle2.AllowSorting = False


        DataGridTableStyle2.AlternatingBackColor = Color.GhostWhite
        DataGridTableStyle2.SelectionBackColor = Color.LightSteelBlue

        Dim DataGridTextBoxColumn1 As New DataGridTextBoxColumn
        DataGridTextBoxColumn1.MappingName = "ACCOUNTNUMBER"
        DataGridTextBoxColumn1.HeaderText = "ACCOUNT #"
        DataGridTextBoxColumn1.Width = 83
        DataGridTextBoxColumn1.NullText = ""
        DataGridTextBoxColumn1.Alignment = HorizontalAlignment.Left
        DataGridTextBoxColumn1.ReadOnly = True
        DataGridTableStyle2.GridColumnStyles.Add(DataGridTextBoxColumn1)
        ' The style is attached before the other six columns are added; they go into the same
        ' GridColumnStyles collection and show in the order added.
        DataGrid1.TableStyles.Add(DataGridTableStyle2)

        ' NAME
        Dim DataGridTextBoxColumn2 As New DataGridTextBoxColumn
        DataGridTextBoxColumn2.MappingName = "CUSTOMERNAME"
        DataGridTextBoxColumn2.HeaderText = "CUSTOMER NAME"
        DataGridTextBoxColumn2.Width = 115
        DataGridTextBoxColumn2.NullText = "N/A"
        DataGridTextBoxColumn2.Alignment = HorizontalAlignment.Left
        DataGridTextBoxColumn2.ReadOnly = True
        DataGridTableStyle2.GridColumnStyles.Add(DataGridTextBoxColumn2)


        'SERVICE ADDRESS
        Dim DataGridTextBoxColumn52 As New DataGridTextBoxColumn
        DataGridTextBoxColumn52.MappingName = "SERVICEADRESS"
        DataGridTextBoxColumn52.HeaderText = "SERVICE ADDRESS"
        DataGridTextBoxColumn52.Width = 115
        DataGridTextBoxColumn52.NullText = "N/A"
        DataGridTextBoxColumn52.Alignment = HorizontalAlignment.Left
        DataGridTextBoxColumn52.ReadOnly = True

        DataGridTableStyle2.GridColumnStyles.Add(DataGridTextBoxColumn52)


        'NOTES
        Dim DataGridTextBoxColumn43 As New DataGridTextBoxColumn
        DataGridTextBoxColumn43.Alignment = HorizontalAlignment.Left
        DataGridTextBoxColumn43.ReadOnly = True

        DataGridTextBoxColumn43.MappingName = "NOTES"
        DataGridTextBoxColumn43.HeaderText = "NOTES"
        DataGridTextBoxColumn43.Width = 63
        DataGridTextBoxColumn43.NullText = "---"
        DataGridTableStyle2.GridColumnStyles.Add(DataGridTextBoxColumn43)


        'AMOUNT DUE
        Dim Totalcontractamount As New DataGridTextBoxColumn
        Totalcontractamount.MappingName = "AMOUNTDUE"
        Totalcontractamount.HeaderText = "UNPAID BALANCE"
        Totalcontractamount.Width = 75
        Totalcontractamount.NullText = "N/A"
        Totalcontractamount.Alignment = HorizontalAlignment.Left
        Totalcontractamount.ReadOnly = True
        DataGridTableStyle2.GridColumnStyles.Add(Totalcontractamount)

        'CORE
        Dim CORE As New DataGridTextBoxColumn
        CORE.MappingName = "CORE"
        CORE.HeaderText = "COMPANY"
        CORE.Width = 100
        CORE.NullText = "---"
        CORE.Alignment = HorizontalAlignment.Left
        CORE.ReadOnly = True
        DataGridTableStyle2.GridColumnStyles.Add(CORE)


        'DEPARTMENT
        Dim DataGridTextBoxColumn5 As New DataGridTextBoxColumn
        DataGridTextBoxColumn5.MappingName = "LOCATION"
        DataGridTextBoxColumn5.HeaderText = "DEPARTMENT"
        DataGridTextBoxColumn5.Width = 110
        DataGridTextBoxColumn5.NullText = ""
        DataGridTextBoxColumn5.Alignment = HorizontalAlignment.Left
        DataGridTextBoxColumn5.ReadOnly = True
        DataGridTableStyle2.GridColumnStyles.Add(DataGridTextBoxColumn5)

        Invoicedatatable1 = Billing.MainForm.MainTable

        DataGrid1.DataSource = Invoicedatatable1

        ' These small boxes follow the current row: DELETEEROWS reads PAYMENTMETHODBOX,
        ' REMOVEPRINTEDROWS reads PRINTEDBOX, and the INVOICE updates send IDBOX's text as
        ' @ACCOUNTID.
        PAYMENTMETHODBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Billing.MainForm.MainTable, "CUSTOMERSWITHOUTEMAIL.AMOUNTPAID"))
        IDBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Billing.MainForm.MainTable, "CUSTOMERSWITHOUTEMAIL.CUSTOMERNAME"))
        PRINTEDBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", Billing.MainForm.MainTable, "CUSTOMERSWITHOUTEMAIL.ACCOUNTNUMBER"))
        _recordTable = Invoicedatatable1
        Dim MYCOUNT As Integer = Me.BindingContext(Invoicedatatable1).Count
        ' Timer1 fires after 500 ms; its Tick runs DELETEEROWS once and only then enables Button1
        ' and Button6, which start disabled.
        Timer1.Start()
    End Sub

    ''' <summary>
    ''' Walks the table once from the top, keeping a row only when its bound PAYMENTMETHODBOX text
    ''' equals the PRINTEDCUSTOMERS_DELETEBUTTON marker.
    ''' </summary>
    Private Sub DELETEEROWS()

        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)

        Dim MYSTARTTEXT As String = "PRINTEDCUSTOMERS_DELETEBUTTON"
        Dim MYFOUNDCOUNT As Integer
        MYFOUNDCOUNT = Me.BindingContext(_recordTable).Count
        ' The count is taken once, so the loop makes exactly one step per row present at the
        ' start; an empty table gives zero steps.
        Dim BINDINGCOUNT As Integer = Me.BindingContext(_recordTable).Count
        Dim SPOTNUMBER As Integer = BINDINGCOUNT
        Dim MYCOUNT As Integer = SPOTNUMBER
        Dim iloop As Integer
        For iloop = 1 To MYCOUNT
            ' Read inside the loop because the bound box changes whenever the current row moves or
            ' is removed.
            Dim SEARCHCOUNTTEXT As String = PAYMENTMETHODBOX.Text
            If MYFOUNDCOUNT > 0 And MYSTARTTEXT <> SEARCHCOUNTTEXT Then
                Dim currentCell As DataGridCell = DataGrid1.CurrentCell
                Dim currentRow As Integer = currentCell.RowNumber

                ' No advance after a removal, because the next row slides into the same index.
                ' With rows 0, 1 and 2 none matching, each of the three steps removes index 0 and
                ' the table ends empty.
                _recordTable.Rows.RemoveAt(currentRow)

            Else
                CHECKFILTERCUSTOMER()
            End If
        Next

        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)
    End Sub

    ''' <summary>
    ''' The currency manager clamps Position to the last row, so stepping past the end leaves the
    ''' last row current instead of throwing.
    ''' </summary>
    Private Sub CHECKFILTERCUSTOMER()

        Me.BindingContext(_recordTable).Position = Me.BindingContext(_recordTable).Position + 1
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Stop()

        DELETEEROWS()
        Button1.Enabled = True

        Button6.Enabled = True
    End Sub

    ''' <summary>
    ''' Removes the grid's current row by index from the main table; this relies on the unsorted
    ''' grid so the row number matches the table index.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'remove from view and filter
        Dim currentCell As DataGridCell = DataGrid1.CurrentCell
        Dim currentRow As Integer = currentCell.RowNumber
        Billing.MainForm.MainTable.Rows.RemoveAt(currentRow)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Exporting is refused while the resend box is ticked and TextBox1 holds exactly 3 after
        ' trimming.
        If CheckBox3.Checked = True And TextBox1.Text.Trim = "3" Then
            MessageBox.Show("Please choose Export Current Grid Data or Export Entire Data", "EXPORT ENTIRE DATA OR EXPORT GRID VIEW!!!", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If


        _fileDialog.Filter = "EXCEL FILES (*xls)|*.xls"

        If _fileDialog.ShowDialog = DialogResult.OK Then

            _selectedFilePath = _fileDialog.FileName
            Cursor = Cursors.WaitCursor
            ' Export runs as a timer chain: Timer2 (3 s) writes the workbook, then WRITETOEXCEL
            ' starts Timer3 (8 s), which saves under the chosen name. The path must be stored
            ' before this start, because the last step reads it.
            Timer2.Start()
            Exit Sub

        Else
            Exit Sub

        End If

    End Sub

    Private Sub WRITETOEXCEL()

        ' ProgressBar1.Value rises by one per row in the loop below, so the maximum must equal
        ' that row count or setting Value past it throws.
        Dim MYPROGRESSBAR As Integer = BindingContext(_recordTable).Count
        ProgressBar1.Maximum = MYPROGRESSBAR
        ProgressBar1.Value = 0

        Dim objApp As Excel.Application = Nothing
        Try
            objApp = New Excel.Application
        Catch
        End Try
        If objApp Is Nothing Then
            MessageBox.Show("FAILED TO EXPORT DATA", "CLOSE ALL EXCEL WINDOWS OPEN/RESTART COMPUTER IF NECESSARY", MessageBoxButtons.OK, MessageBoxIcon.Error)

            Exit Sub

        End If
        Dim objWorkbook As Excel.Workbook = objApp.Workbooks.Add
        Dim Worksheet1 As Excel.Worksheet

        Worksheet1 = DirectCast(objWorkbook.Worksheets(1), _
        Excel.Worksheet)

        Worksheet1.Name = "INVOICE TEMPLATE"


        With Worksheet1
            'NEED TO CHANGE COLUMN WIDTH WHEN LOADING DATA THROUGH EXCEL
            .Columns.ColumnWidth = 30


            'customer info
            .Range("A1").Cells(1, 1) = "COLLECTIONSMAX - UNPAID INVOICE SINCE 30 DAYS AGO and have NOT recieved email reminder"

            .Range("a3").value = " CONTOSO ACCOUNT#                                                        "

            .Range("A3").Font.Bold = True

            .Range("b3").value = "CUSTOMER NAME                                                                                "

            .Range("B3").Font.Bold = True

            .Range("C3").value = "SERVICE ADDRESS                                                                               "


            .Range("E3").Font.Bold = True
            .Range("E3").value = "DAYS PAST DUE                                                                                                                    "
            .Range("E3").Font.Bold = True
            .Range("D3").value = "PHONE#                                                                                                                                "
            .Range("D3").Font.Bold = True
            .Range("C3").value = "CORE                                                                  "
            .Range("C3").Font.Bold = True


            .Range("F3").value = "DEPARTMENT "

            .Range("F3").Font.Bold = True
            .Range("G3").value = "INVOICE # "

            .Range("G3").Font.Bold = True
            .Range("h3").value = "INVOICE DATE                                                                                                                                  "

            .Range("h3").Font.Bold = True
            .Range("i3").value = "DUE/PAST DUE DATE                                                                                                                           "
            .Range("i3").Font.Bold = True
            .Range("J3").value = "BALANCE                                                                                                                                         "
            .Range("J3").font.bold = True
            .Range("K3").value = "AMOUNT DUE                                                                                                                                   "
            .Range("K3").font.bold = True

            .Range("L3").value = "NOTES                                                                                                                                                                               "
            .Range("L3").font.bold = True


            ' Data starts at worksheet row 2, so the first record goes to row 2 and the third to
            ' row 4.
            Dim iloop As Integer = 2
            For Each rw As DataRow In _recordTable.Rows
                ' Every cell from A to P gets a placeholder first; A to M are overwritten below,
                ' so N, O and P keep these texts and H and K end as a single space.
                .Range(("A") & iloop.ToString).value = " "
                .Range(("B") & iloop.ToString).value = "CUSTOMER NAME                                               "

                .Range(("C") & iloop.ToString).value = "SERVICE ADDRESS                                                                          "
                .Range(("d") & iloop.ToString).value = " PHONE#"

                .Range(("E") & iloop.ToString).value = " DAYS PAST DUE"

                .Range(("F") & iloop.ToString).value = " COMPANY                                                                  "

                .Range(("G") & iloop.ToString).value = " DEPARTMENT                                                              "
                .Range(("H") & iloop.ToString).value = " INVOICE # "

                .Range(("I") & iloop.ToString).value = " INVOICE DATE                                                                                                "

                .Range(("J") & iloop.ToString).value = " DUE DATE                                             "

                .Range(("K") & iloop.ToString).value = "BALANCE"
                .Range(("L") & iloop.ToString).value = " UNPAID BALANCE                                        "

                .Range(("M") & iloop.ToString).value = "NOTES                                                                                      "

                .Range(("N") & iloop.ToString).value = " "
                .Range(("O") & iloop.ToString).value = " EMAIL:              "
                .Range(("P") & iloop.ToString).value = " "

                ' Each named column must exist in the table, otherwise the DataRow indexer throws
                ' ArgumentException and the export stops before the workbook is saved.
                .Range(("A") & iloop.ToString).value = rw("ACCOUNTNUMBER")
                .Range(("B") & iloop.ToString).value = rw("CUSTOMERNAME")
                .Range(("C") & iloop.ToString).value = rw("SERVICEADRESS")

                .Range(("D") & iloop.ToString).value = rw("PHONENUMBER")
                .Range(("E") & iloop.ToString).value = rw("DAYSPASTDUE")
                .Range(("F") & iloop.ToString).value = rw("CORE")
                .Range(("G") & iloop.ToString).value = rw("LOCATION")
                .Range(("H") & iloop.ToString).value = " "
                .Range(("I") & iloop.ToString).value = rw("INVOICEDATE")
                .Range(("J") & iloop.ToString).value = rw("DUEDATE")
                .Range(("K") & iloop.ToString).value = " "
                .Range(("L") & iloop.ToString).value = rw("TOTALAMOUNTDUE")
                .Range(("M") & iloop.ToString).value = rw("NOTES")


                iloop = iloop + 1
                ProgressBar1.Value += 1
            Next
        End With

        'close/reset excel
        objApp.Visible = False
        ' Saved under a fixed name next to the program; SAVEEXCELFILE opens and later deletes this
        ' exact path, so both names must stay the same.
        objWorkbook.SaveAs(Application.StartupPath & "\INVOICE TEMPLATE.xls")


        ' Workbook closed and Excel quit before Timer3 reopens the file in a new Excel instance.
        objApp.Workbooks.Close()
        objApp.Application.Quit()
        Worksheet1 = Nothing
        objWorkbook = Nothing
        objApp = Nothing

        Timer3.Start()

    End Sub

    ''' <summary>
    ''' Converts the fixed temporary workbook into the chosen file, optionally flags the exported
    ''' customers as printed, then deletes the temporary file.
    ''' </summary>
    Private Sub SAVEEXCELFILE()
        Dim TEMPFILENAME As String
        Dim SAVEFILENAME As String
        Dim EXCELAPP As Object
        Dim EXCELBOOK As Object

        TEMPFILENAME = Application.StartupPath & "\" & "INVOICE TEMPLATE.xls"
        SAVEFILENAME = _selectedFilePath
        EXCELAPP = CreateObject("Excel.Application")
        EXCELBOOK = EXCELAPP.Workbooks.Open(TEMPFILENAME)
        ' With alerts off, SaveAs overwrites an existing file of the chosen name without asking.
        EXCELAPP.DisplayAlerts = False
        EXCELBOOK.SaveAs(SAVEFILENAME, 6)
        EXCELBOOK.Close()
        EXCELBOOK = Nothing
        EXCELAPP.Quit()
        EXCELAPP = Nothing

        ' CheckBox1 starts checked, so by default every row still in the table is marked PRINTED
        ' in the database after the save.
        If CheckBox1.Checked Then
            UPDATEPRINTEDCUSTOMERS()
        End If

        ProgressBar1.Value = 0
        Billing.MainForm.EntryTextBox31.Text = "UNPAIDCUSTOMERS"
        Me.Hide()
        MessageBox.Show("EXCEL FILE SAVED", "EXPORT COMPLETE", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Deleted last, after the workbook that held it has been closed; Kill throws if the file
        ' is already gone.
        Kill(TEMPFILENAME)
    End Sub

    ''' <summary>
    ''' Visits each row once from the top, updating that customer's INVOICE rows and then stepping
    ''' on; one database connection is opened per row.
    ''' </summary>
    Private Sub UPDATEPRINTEDCUSTOMERS()
        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)

        Dim MYCOUNT As Integer = Me.BindingContext(_recordTable).Count
        Dim MYCOUNTVALUE As Integer = CInt(MYCOUNT.ToString)
        Dim SPOTNUMBER As Integer = MYCOUNTVALUE
        Dim iloop As Integer
        For iloop = 1 To SPOTNUMBER
            UPDATEPRINTED()
            CHECKFILTERCUSTOMER()
        Next
    End Sub

    ''' <summary>
    ''' Same walk as DELETEEROWS, but a row is dropped only when its bound PRINTEDBOX text is
    ''' exactly PRINTED.
    ''' </summary>
    Private Sub REMOVEPRINTEDROWS()
        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)

        Dim MYSTARTTEXT As String = "PRINTED"
        Dim MYFOUNDCOUNT As Integer = Me.BindingContext(_recordTable).Count
        Dim BINDINGCOUNT As Integer = Me.BindingContext(_recordTable).Count
        Dim SPOTNUMBER As Integer = BINDINGCOUNT
        Dim iloop As Integer
        For iloop = 1 To SPOTNUMBER
            Dim SEARCHCOUNTTEXT As String = PRINTEDBOX.Text
            If MYFOUNDCOUNT > 0 And MYSTARTTEXT = SEARCHCOUNTTEXT Then
                Dim currentCell As DataGridCell = DataGrid1.CurrentCell
                Dim currentRow As Integer = currentCell.RowNumber
                _recordTable.Rows.RemoveAt(currentRow)
            Else
                CHECKFILTERCUSTOMER()
            End If
        Next

        Dim MYCOUNT As Integer = Me.BindingContext(_recordTable).Count
        ' Guarded because an empty table has no row 0 to select.
        If MYCOUNT > 0 Then
            DataGrid1.CurrentRowIndex = 0
            DataGrid1.Select(0)
        End If
    End Sub

    ''' <summary>
    ''' Sets PRINTED on every INVOICE row whose accountnumber equals IDBOX's text, not on a single
    ''' invoice.
    ''' </summary>
    Private Sub UPDATEPRINTED()
        Dim connection As New MySqlConnection()
        Dim MYSECONDCOMMAND As New MySqlCommand
        Dim MYSECONDDataAdapter As New MySqlDataAdapter

        Dim MYSTATUS As String = "PRINTED"
        connection.ConnectionString = _
"server=" + App.Controls.LoginForm._lastServerBox.Text + ";" & _
"User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
"password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
"database=COLLECTIONSMAX"

        MYSECONDCOMMAND.Connection = connection
        MYSECONDCOMMAND.CommandText = "UPDATE INVOICE SET PRINTED = @PRINTED WHERE INVOICE.accountnumber= @ACCOUNTID"
        MYSECONDCOMMAND.Parameters.Add("@ACCOUNTID", IDBOX.Text)
        MYSECONDCOMMAND.Parameters.Add("@PRINTED", MYSTATUS)

        Try
            connection.Open()
            MYSECONDCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the server: " & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Set after the Try block, so the box reads PRINTED even when the update failed.
        PRINTEDBOX.Text = MYSTATUS
    End Sub

    ''' <summary>
    ''' Disables itself once ticked so the filter runs only once; Button2 re-enables it.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox2.Enabled = False
            REMOVEPRINTEDROWS()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        _recordTable.Clear()
        Billing.MainForm.EntryTextBox31.Text = "UNPAIDCUSTOMERS"
        ' Runs on the just-cleared table, so its loop makes no steps.
        DELETEEROWS()
        ' Unchecking raises CheckedChanged again, but the handler acts only on a checked box, so
        ' no second filter runs.
        CheckBox2.Checked = False
        CheckBox2.Enabled = True
    End Sub

    ''' <summary>
    ''' Writes REMOVED into NOTES of every INVOICE row for the current account, then shows it in
    ''' PRINTEDBOX.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dim connection As New MySqlConnection()
        Dim MYSECONDCOMMAND As New MySqlCommand
        Dim MYSECONDDataAdapter As New MySqlDataAdapter

        Dim MUDID As String = "REMOVED"
        connection.ConnectionString = _
"server=" + App.Controls.LoginForm._lastServerBox.Text + ";" & _
"User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
"password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
"database=COLLECTIONSMAX"

        MYSECONDCOMMAND.Connection = connection
        MYSECONDCOMMAND.CommandText = "UPDATE INVOICE SET NOTES = @NOTES WHERE INVOICE.accountnumber= @ACCOUNTID"
        MYSECONDCOMMAND.Parameters.Add("@ACCOUNTID", IDBOX.Text)
        MYSECONDCOMMAND.Parameters.Add("@NOTES", MUDID)

        Try
            connection.Open()
            MYSECONDCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the server: " & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        PRINTEDBOX.Text = MUDID
        ' Steps forward and back so the same row is current again; on the last row the forward
        ' step is clamped, so the net move is one row back.
        Me.BindingContext(_recordTable).Position = Me.BindingContext(_recordTable).Position + 1
        Me.BindingContext(_recordTable).Position = Me.BindingContext(_recordTable).Position - 1
    End Sub

    ''' <summary>
    ''' Same as Button3 but writes ADDED into NOTES.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim connection As New MySqlConnection()
        Dim MYSECONDCOMMAND As New MySqlCommand
        Dim MYSECONDDataAdapter As New MySqlDataAdapter

        Dim MYSTATUS As String = "ADDED"
        connection.ConnectionString = _
"server=" + App.Controls.LoginForm._lastServerBox.Text + ";" & _
"User ID=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
"password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
"database=COLLECTIONSMAX"

        MYSECONDCOMMAND.Connection = connection
        MYSECONDCOMMAND.CommandText = "UPDATE INVOICE SET NOTES = @NOTES WHERE INVOICE.accountnumber= @ACCOUNTID"
        MYSECONDCOMMAND.Parameters.Add("@ACCOUNTID", IDBOX.Text)
        MYSECONDCOMMAND.Parameters.Add("@NOTES", MYSTATUS)

        Try
            connection.Open()
            MYSECONDCOMMAND.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the server: " & myerror.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        PRINTEDBOX.Text = MYSTATUS
        Me.BindingContext(_recordTable).Position = Me.BindingContext(_recordTable).Position + 1
        Me.BindingContext(_recordTable).Position = Me.BindingContext(_recordTable).Position - 1
    End Sub

    ''' <summary>
    ''' Stops first so each timer step runs once per export.
    ''' </summary>
    Private Sub Timer2_Tick_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Stop()
        WRITETOEXCEL()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim EXCELFILENAME As String
        Dim TEXTFILENAME As String
        Dim EXCELAPP As Object
        Dim EXCELBOOK As Object

        EXCELFILENAME = "INVOICE TEMPLATE.xls"
        TEXTFILENAME = "INVOICE TEMPLATE.txt"
        EXCELAPP = CreateObject("Excel.Application")
        EXCELBOOK = EXCELAPP.Workbooks.Open(EXCELFILENAME)
        EXCELAPP.DisplayAlerts = False
        EXCELBOOK.SaveAs(EXCELFILENAME, -4158)
        EXCELBOOK.Close()
        EXCELBOOK = Nothing
        EXCELAPP.Quit()
        EXCELAPP = Nothing
    End Sub

    ''' <summary>
    ''' Hidden in the designer; writes a .csv copy using the same format code as SAVEEXCELFILE.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Dim EXCELFILENAME As String
        Dim CSVFILENAME As String
        Dim EXCELAPP As Object
        Dim EXCELBOOK As Object

        EXCELFILENAME = "INVOICE TEMPLATE.xls"
        CSVFILENAME = "INVOICE TEMPLATE.csv"
        EXCELAPP = CreateObject("Excel.Application")
        EXCELBOOK = EXCELAPP.Workbooks.Open(EXCELFILENAME)
        EXCELAPP.DisplayAlerts = False
        EXCELBOOK.SaveAs(CSVFILENAME, 6)
        EXCELBOOK.Close()
        EXCELBOOK = Nothing
        EXCELAPP.Quit()
        EXCELAPP = Nothing
    End Sub

    Private Sub Timer3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer3.Tick
        Timer3.Stop()
        SAVEEXCELFILE()
    End Sub

    ''' <summary>
    ''' TextBox1 is editable only while this box is ticked; Button1's guard reads both.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            TextBox1.Enabled = True
        Else
            TextBox1.Enabled = False
        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' And binds tighter than Or, so this accepts characters between / and : (the digits 0 to
        ' 9), backspace (ChrW(8)) and a dot.
        If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show("PLEASE ENTER NUMBERS ONLY", "INVALID ENTRY", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub
End Class
End Namespace
