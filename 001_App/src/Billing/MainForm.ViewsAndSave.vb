' Fills the main payment grid from the MySQL database and carries out saving a transaction.
' LoadDataForDay and LoadDataByDateRange refill MainTable for one day or for a date span, and each
' ends by calling UpdateControlStates, which turns buttons and menus on or off by the number of
' rows bound to MainTable. OnModeChanged picks the loader from the two radio buttons and stores
' the choice in ActiveFilter, which HandleSaveClick reads after a save to decide how to refresh
' the grid. RefreshStatusIndicator reloads remark and interest rows for the account in NameTextBox
' and colours the status box by whether interest rows exist. Each query here opens a new
' connection built from the login form's user, password and server boxes and closes it in a
' Finally block.
Imports MySql.Data.MySqlClient

Namespace Billing
    Partial Public NotInheritable Class MainForm
        Inherits Form

        ''' <summary>
        ''' Sets control availability from the row count of MainTable. With no rows it disables
        ''' every listed control and returns early, so none of the enabling below runs. With rows it
        ''' enables the common set, then Print, Help and Report when CreditCardEnabledBox reads
        ''' "MySQL", and Print, Export and Report when both DLL files are present. The enabling path
        ''' never turns Print, Export or Report off, so they keep the state an earlier call left
        ''' them in until the count drops to zero.
        ''' </summary>
        Public Sub UpdateControlStates()
            REM 'zero transaction situation
            Dim countTransaction As Integer
            ' The count comes from the form's binding manager for MainTable, so it matches the
            ' rows the bound grid sees.
            countTransaction = Me.BindingContext(MainTable).Count
            ' For example, three loaded rows give the status text "3 Transaction(s)".
            StatusLabel4.Text = countTransaction.ToString + " Transaction(s)"
            If Me.BindingContext(MainTable).Count < 1 Then
                ApplyButton.Enabled = False
                StatusIndicatorBox.Enabled = False
                FileMenuItem.Enabled = False
                OpenMenuItem.Enabled = False
                SaveMenuItem.Enabled = False
                EditMenuItem.Enabled = False
                ExitMenuItem.Enabled = False
                HelpMenuItem.Enabled = False
                ViewMenuItem.Enabled = False
                ToolsMenuItem.Enabled = False
                SettingsMenuItem.Enabled = False
                ExitMenuItem.Enabled = False
                SaveMenuItem.Enabled = False
                PrintMenuItem.Enabled = False
                HelpMenuItem.Enabled = False
                ClearMenuItem.Enabled = False
                ExportMenuItem.Enabled = False
                ReportMenuItem.Enabled = False
                Exit Sub
            End If

            ApplyButton.Enabled = True
            StatusIndicatorBox.Enabled = True
            FileMenuItem.Enabled = True
            OpenMenuItem.Enabled = True
            SaveMenuItem.Enabled = True
            EditMenuItem.Enabled = True
            ExitMenuItem.Enabled = True
            HelpMenuItem.Enabled = True
            ViewMenuItem.Enabled = True
            ToolsMenuItem.Enabled = True
            SettingsMenuItem.Enabled = True
            ExitMenuItem.Enabled = True
            SaveMenuItem.Enabled = True
            ClearMenuItem.Enabled = True
            ' This check compares against the exact text "MySQL", including case; any other text
            ' leaves these three items as they were.
            If CreditCardEnabledBox.Text = "MySQL" Then
                PrintMenuItem.Enabled = True
                HelpMenuItem.Enabled = True
                ReportMenuItem.Enabled = True
            End If

            ' Both paths are relative to the application's startup folder, so the files must sit
            ' in its dll subfolder.
            Dim chilkatNetPath As String = Application.StartupPath + "\dll\ChilkatDotNet.dll"
            Dim chilkatNetExists As Boolean = System.IO.File.Exists(chilkatNetPath)
            Dim chilkatPath As String = Application.StartupPath + "\dll\chilkat.dll"
            Dim chilkatExists As Boolean = System.IO.File.Exists(chilkatPath)
            ' Both files must exist; if only one is found, nothing changes.
            If chilkatNetExists = True And chilkatExists = True Then
                PrintMenuItem.Enabled = True
                ExportMenuItem.Enabled = True
                ReportMenuItem.Enabled = True
            End If
        End Sub

        ''' <summary>
        ''' Reloads DetailTable with remark rows and DetailTable2 with interest rows for the account
        ''' in NameTextBox, then counts the interest rows to set the indicator. The tables are
        ''' cleared first, so Fill replaces the old rows instead of adding to them. If the
        ''' connection or any query fails, a message is shown, existingCount keeps its default of 0,
        ''' and the indicator shows white "Saved !" as if no interest rows existed.
        ''' </summary>
        Private Sub RefreshStatusIndicator()
            Dim existingCount As Integer
            REM Create Connection , Command and DataAdapter
            Dim con As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            DetailTable.Clear()
            DetailTable2.Clear()
            con.ConnectionString = "user id=" + App.Controls.LoginForm._lastUserBox.Text + ";" _
                                 & "password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" _
                                 & "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
                                 & "database=dbcollectmax; " _
                                 & "connection timeout=500"
            REM 'Load data into datagrid
            Dim remarksQuery As String = "SELECT * FROM tblremarks WHERE AccountNo=@AccountNo"
            Dim interestQuery As String = "SELECT * FROM tblinterest WHERE AccountNo=@AccountNo"
            Dim countQuery As String = "SELECT COUNT(*) FROM tblinterest WHERE AccountNo=@AccountNo" + " ORDER BY tblinterest.TransDate ASC"
            ' The parameter is added once to the single command object and remains attached while
            ' the three command texts are swapped in, so all three queries filter on the same
            ' account.
            cmd.Parameters.Add(New MySqlParameter("@AccountNo", Me.NameTextBox.Text))

            REM Open Connection
            Try
                con.Open()
                Try
                    REM Write command text
                    cmd.Connection = con
                    cmd.CommandText = remarksQuery
                    da.SelectCommand = cmd
                    ' The connection is already open here, so the three calls share one session.
                    da.Fill(DetailTable)
                    cmd.Connection = con
                    cmd.CommandText = interestQuery
                    da.SelectCommand = cmd
                    da.Fill(DetailTable2)
                    cmd.Connection = con
                    cmd.CommandText = countQuery
                    da.SelectCommand = cmd
                    ' ExecuteScalar returns the single COUNT value, which CInt converts; for
                    ' example, two interest rows give 2.
                    existingCount = CInt(cmd.ExecuteScalar())
                Catch ex As MySqlException
                    MsgBox("Error: " + ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show("DatabaseError: " + ex.Message)
            Finally
                ' The Finally block closes the connection whether the queries succeeded or threw,
                ' and skips the close when Open itself failed.
                If con.State <> ConnectionState.Closed Then
                    con.Close()
                End If
            End Try

            REM Compare The data
            Select Case existingCount
                ' Any positive count, for example 2, gives red "Existing !"; a count of 0 gives
                ' white "Saved !".
                Case Is > 0
                    REM alert
                    StatusIndicatorBox.BackColor = Color.Red
                    StatusIndicatorLabel.Text = "Existing !"
                Case Else
                    StatusIndicatorBox.BackColor = Color.White
                    StatusIndicatorLabel.Text = "Saved !"
            End Select
        End Sub

        ''' <summary>
        ''' Handles both radio buttons. Only the branch for the button that is currently checked
        ''' runs. ActiveFilter is set to "1" for the single-day view and to "0" for the range view,
        ''' and HandleSaveClick depends on that value.
        ''' </summary>
        Private Sub OnModeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged, RadioButton2.CheckedChanged
            If RadioButton1.Checked = True Then
                LoadDataForDay()
                ActiveFilter = "1"
                UpdateControlStates()
            End If
            If RadioButton2.Checked = True Then
                LoadDataByDateRange()
                ActiveFilter = "0"
                UpdateControlStates()
            End If
        End Sub

        ''' <summary>
        ''' Replaces MainTable's rows with every tblpayment row whose TransDate lies in the picked
        ''' span. BETWEEN includes both ends, and unlike the day view there is no IdDelete filter.
        ''' Date parts are written without zero padding: year Y, month 3, day 5 becomes 'Y/3/5'. The
        ''' method ends by showing a notice when nothing was found and then refreshes control
        ''' states.
        ''' </summary>
        Private Sub LoadDataByDateRange()
            REM 'Create Connection , Command and DataAdapter
            Dim con As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter

            REM 'Clear Grid values
            MainTable.Clear()

            con.ConnectionString = "user id=" + App.Controls.LoginForm._lastUserBox.Text + ";" _
                                 & "password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" _
                                 & "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
                                 & "database=dbcollectmax; " _
                                 & "connection timeout=500"
            REM 'Retrieve with date from-to
            Dim dateQuery As String = "SELECT * FROM tblpayment WHERE (TransDate BETWEEN '" + StartDatePicker.Value.Year.ToString + "/" + StartDatePicker.Value.Month.ToString + "/" + StartDatePicker.Value.Day.ToString _
                                + "' AND '" + EndDatePicker.Value.Year.ToString + "/" + EndDatePicker.Value.Month.ToString + "/" + EndDatePicker.Value.Day.ToString + "')"

            REM 'Connecting second time
            con.ConnectionString = "user id=" + App.Controls.LoginForm._lastUserBox.Text + ";" _
                                 & "password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" _
                                 & "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
                                 & "database=dbcollectmax; " _
                                 & "connection timeout=500"

            REM 'Open Connection
            Try
                con.Open()
                Try
                    REM 'Write command text
                    cmd.Connection = con
                    cmd.CommandText = dateQuery
                    da.SelectCommand = cmd
                    da.Fill(MainTable)
                Catch ex As MySqlException
                    MsgBox("Error: " + ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show("DatabaseError: " + ex.Message)
            Finally
                If con.State <> ConnectionState.Closed Then
                    con.Close()
                End If
            End Try

            REM 'Zero record found on grid
            Dim countTransaction As Integer = Me.BindingContext(MainTable).Count
            ' Converting the count to a string and back leaves the number the same, so getCounter
            ' equals countTransaction.
            Dim getCounter As Integer = CInt(countTransaction.ToString)
            ' When the query fails, MainTable is still empty from the Clear above, so this notice
            ' also appears after the error message.
            If getCounter = 0 Then
                MessageBox.Show("No record(s) found on database !", "collectsys", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            UpdateControlStates()
        End Sub

        ''' <summary>
        ''' Replaces MainTable's rows with tblpayment rows dated on the day picked in
        ''' DateTimePicker1 that have IdDelete = 1. The date is formatted zero-padded as yyyy-MM-dd,
        ''' which the TransDate comparison uses.
        ''' </summary>
        Private Sub LoadDataForDay()
            Dim con As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim da As New MySqlDataAdapter
            MainTable.Clear()
            Dim strDate As String = DateTimePicker1.Value.ToString("yyyy-MM-dd")
            Dim GetQuerry As String = "Select * From tblpayment Where IdDelete = 1 AND (TransDate='" & strDate & "')"
            con.ConnectionString = "user id=" + App.Controls.LoginForm._lastUserBox.Text + ";" _
                                + "password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" _
                                + "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
                                + "database=dbcollectmax; " _
                                + "connection timeout=500"
            REM Open Connection
            Try
                con.Open()
                Try
                    REM Write command text
                    cmd.Connection = con
                    cmd.CommandText = GetQuerry
                    da.SelectCommand = cmd
                    da.Fill(MainTable)
                Catch ex As MySqlException
                    MsgBox("Error: " + ex.Message)
                End Try
            Catch ex As MySqlException
                MessageBox.Show("DatabaseError: " + ex.Message)
            Finally
                If con.State <> ConnectionState.Closed Then
                    con.Close()
                End If
            End Try

            REM ' Zero record found on grid
            Dim countTransaction As Integer = Me.BindingContext(MainTable).Count
            ' As in the range loader, the string round trip keeps the count unchanged, and zero
            ' rows trigger the notice before the control states are refreshed.
            Dim getCounter As Integer = CInt(countTransaction.ToString)
            If getCounter = 0 Then
                MessageBox.Show("No record(s) Found", "collectsys", MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
            UpdateControlStates()
        End Sub

        ''' <summary>
        ''' Checks EmailTextBox and CodeTextBox against fixed marker texts in order. The first match
        ''' shows its message and nothing is saved. Otherwise the method rebinds field references,
        ''' asks MainForm2 for confirmation, saves, checks for existing remarks, and refreshes the
        ''' grid for the active view.
        ''' </summary>
        Private Sub HandleSaveClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SubmitButton2.Click
            If EmailTextBox.Text.Trim = "" Then
                MessageBox.Show("Transaction Code", "Entry Office", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ElseIf EmailTextBox.Text.Trim = "None" Then
                MessageBox.Show("Loan Component", "Entry Office", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf EmailTextBox.Text.Trim = "1" Then
                MessageBox.Show("Invalid Totals", "Entry Office", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf EmailTextBox.Text.Trim = "0" Then
                MessageBox.Show("Blank Remarks", "Request", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            ElseIf CodeTextBox.Text.Trim = "No Data Found" Then
                MessageBox.Show("Interest type is blank!", "Blank entry", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Else

                ' These lines copy control references, not text, so each field on the left then
                ' points to the same control as the one on the right. For example, after AmountBox
                ' = CodeTextBox, writing AmountBox.Text changes CodeTextBox.
                CodeBox = NameTextBox
                EntryTextBox30 = NotesTextBox
                EntryTextBox71 = CommentTextBox
                AmountBox = CodeTextBox
                EntryTextBox78 = PaymentAmountPositiveBox
                CategoryBox2 = NotesTextBox
                EntryTextBox32 = AmountBox2
                EntryTextBox33 = QuantityBox
                EntryTextBox34 = DiscountBox2
                EntryTextBox35 = TotalBox
                CityBox2 = TaxBox
                EntryTextBox37 = ShippingBox
                BatchBox = CommentBox
                EntryTextBox47 = EntryTypeBox
                ContactBox2 = SearchTextBox
                EmailBox2 = TitleTextBox
                EntryTextBox41 = SubjectTextBox
                EntryTextBox42 = PriceTextBox
                EntryTextBox73 = QuantityTextBox
                BrandBox = CodeTextBox
                ColorBox2 = UnitTextBox
                EntryTextBox76 = TransactionTypeBox
                EntryTextBox77 = FilterTextBox

                DateBox = EmailBox3
                AddressBox = PasswordBox
                EntryTextBox13 = NameTextBox
                EmailBox = EmailTextBox
                CityBox = PhoneTextBox
                EntryTextBox16 = AddressTextBox
                BarcodeBox = CityTextBox
                ColorBox = ZipTextBox
                ContactBox = PhoneBox
                EntryTextBox20 = CityBox3
                DimensionBox = CountryBox
                EntryTextBox22 = ZipBox
                DiscountBox = StreetBox
                EntryTextBox24 = RegionBox
                EntryTextBox25 = CompanyBox
                ContactBox2 = SearchTextBox
                AddressBox2 = WebsiteBox
                EntryTextBox28 = AmountTextBox
                EntryTextBox43 = PhoneTextBox

                ' These three checks only warn. The method keeps going after any of the messages.
                If SelectedKind <> "MySQL" Then
                    If TransactionTypeBox.Text = "Blank" Then
                        MessageBox.Show("Transaction type is blank!", "Interface invalid", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                    If TransactionTypeBox.Text = "Invalid" Then
                        MessageBox.Show("Transaction type is invalid!", "Entry Office", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                    If TransactionTypeBox.Text = "None" Then
                        MessageBox.Show("Select a transaction type!", "Entry Office", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    End If
                End If

                Dim fmsnumber As Double
                ' For a Reverse entry, the amount is negated in place: "150" becomes -150 and is
                ' written back as "-150". Text that CDbl cannot read as a number throws here.
                ' Because AmountBox refers to CodeTextBox, the new value appears in that control.
                If EntryTextBox47.Text = "Reverse" Then
                    fmsnumber = CDbl(AmountBox.Text)
                    fmsnumber *= -1
                    AmountBox.Text = fmsnumber.ToString
                End If

                ' The dialog is modal, and its result is read afterward from the shared
                ' MainForm2.SharedNote field, not from a dialog return value.
                Dim paymentDialog As New App.Ui.MainForm2
                paymentDialog.ShowInTaskbar = False
                paymentDialog.ShowDialog()

                ' "0" means the user backed out. The shared note is reset to "cancel" and the
                ' method returns before anything is saved.
                If App.Ui.MainForm2.SharedNote = "0" Then
                    App.Ui.MainForm2.SharedNote = "cancel"
                    Exit Sub
                ElseIf SelectedKind = "MySQL" Then
                    MovePrevious()
                    Exit Sub
                Else
                    ' The three save calls run in this order, and only on this branch.
                    SaveNote()
                    InsertRecord2()
                    SaveWarranty()
                End If

                ' The current grid row is captured before any refresh so the same row can be
                ' selected again at the end.
                Dim gridCell As New DataGridCell
                gridCell = ResultsGrid.CurrentCell
                Dim rowIndex As Integer = gridCell.RowNumber

                Dim existingCount As Integer
                Dim con As New MySqlConnection
                Dim cmd As New MySqlCommand
                Dim da As New MySqlDataAdapter
                con.ConnectionString = "user id=" + App.Controls.LoginForm._lastUserBox.Text + ";" _
                                 + "password=" + App.Controls.LoginForm._lastPasswordBox.Text + ";" _
                                 + "server=" + App.Controls.LoginForm._lastServerBox.Text + ";" _
                                 + "database=dbcollectmax; " _
                                 + "connection timeout=500"
                ' Counts remark rows for the account. If the query fails, existingCount stays 0
                ' and the editor below is not opened.
                Dim countQuery As String = "SELECT COUNT(*) FROM tblremarks WHERE AccountNo=@AccountNo" + " ORDER BY tblremarks.TransDate ASC"
                cmd.Parameters.Add(New MySqlParameter("@AccountNo", Me.NameTextBox.Text))
                REM Open Connection
                Try
                    con.Open()
                    Try
                        REM Write command text
                        cmd.Connection = con
                        cmd.CommandText = countQuery
                        da.SelectCommand = cmd
                        ' COUNT returns a single value, and CInt turns it into the number compared
                        ' below.
                        existingCount = CInt(cmd.ExecuteScalar())
                    Catch ex As MySqlException
                        MsgBox("Error: " + ex.Message)
                    End Try
                Catch ex As MySqlException
                    MessageBox.Show("DatabaseError: " + ex.Message)
                Finally
                    If con.State <> ConnectionState.Closed Then
                        con.Close()
                    End If
                End Try

                ' When remarks already exist, the record editor opens modally and the method waits
                ' for it to close. CodeBox is pointed at NameTextBox again just before it opens.
                If existingCount > 0 Then
                    CodeBox = NameTextBox
                    Dim recordEditor As New Activation.RecordEditorForm
                    recordEditor.ShowInTaskbar = False
                    recordEditor.ShowDialog()
                End If

                ' The confirmation depends only on SaveStatusLabel's text, not on the outcome of
                ' the calls above.
                If SaveStatusLabel.Text = "Saved !" Then
                    MessageBox.Show("Transaction saved.", "collectsys", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If

                ' When the marker reads "1", the indicator is refreshed before and after
                ' ValidateEntries, so the final colour reflects any record inserted in between.
                If PostPaymentLetterBox.Text.Trim = "1" Then
                    RefreshStatusIndicator()
                    ValidateEntries()
                    RefreshStatusIndicator()
                End If

                ' In the single-day view, RefreshDayView reloads the grid and the method returns,
                ' so the row reselection below is skipped.
                If ActiveFilter = "1" Then
                    RefreshDayView()
                    Exit Sub
                End If

                ' In the range view, the submit button is clicked twice in code, then the row
                ' index captured before saving is selected again.
                SubmitButton.PerformClick()
                SubmitButton.PerformClick()
                ResultsGrid.CurrentRowIndex = rowIndex
                ResultsGrid.Select(rowIndex)
            End If
        End Sub

        ''' <summary>
        ''' Decides which insert runs after a save. When AttorneyLettersBox reads "MySQL", only the
        ''' secondary insert runs. Otherwise any of the four marker texts blocks the insert with an
        ''' error message. If none matches, the primary insert runs. EmailBox3 and PasswordBox are
        ''' the same controls that DateBox and AddressBox were set to in HandleSaveClick.
        ''' </summary>
        Private Sub ValidateEntries()
            If AttorneyLettersBox.Text = "MySQL" Then
                InsertSecondaryRecord()
                Exit Sub
            End If
            ' Or evaluates all four comparisons, and any single match is enough to show the
            ' message and stop.
            If PathBox.Text.Trim = "Debit" Or UserBox.Text.Trim = "Debit" Or EmailBox3.Text.Trim = "Saved !" Or PasswordBox.Text.Trim = "cancel" Then
                MessageBox.Show("There is no saved transaction", "Transfer Interest", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            InsertPrimaryRecord()
        End Sub
    End Class
End Namespace
