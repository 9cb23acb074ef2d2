Imports Billing
Imports App.Controls
Imports App.Ui.MessageTexts
Imports App.Ui.CaptionTexts

Namespace App.Ui
    Partial Public NotInheritable Class PaymentRecordsForm

        ''' <summary>
        ''' Shared fields hold one set of tables for every instance; a second form's Load replaces
        ''' them.
        ''' </summary>
        Public Shared _searchData As DataTable
        Public Shared _reportData As DataTable
        Public Shared _exportFilePath As String
        Public Shared _saveFileDialog As New SaveFileDialog

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Hides rather than closes, so this instance and the Shared tables stay alive.
        ''' </summary>
        Private Sub PrintButton_Click() Handles PrintButton.Click
            Billing.MainForm.EntryTextBox31.Text = "Client Entry Form..."
            Me.Hide()
        End Sub

        Private Sub Form_ST_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
            Dim CREDITCARDLEADQUERY As String
            ' Visits ReportTab once and returns, leaving SearchTab as the visible page after load.
            Me.MainTabControl.SelectedTab = Me.SearchTab
            Me.MainTabControl.SelectedTab = ReportTab
            Me.MainTabControl.SelectedTab = Me.SearchTab
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter

            Dim GartenixDataTable As New DataTable
            Dim CreditCardLeadsDataTable As New DataTable
            Dim GartenixDataGridTableStyle As New DataGridTableStyle
            With GartenixDataGridTableStyle
                .AllowSorting = False
                .AlternatingBackColor = Color.GhostWhite
                .SelectionBackColor = Color.LightSteelBlue
            End With
            Dim WINDAYTRANSACTIONCAPTIONDATAGRID As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONCAPTIONDATAGRID
                .MappingName = "CAPTION"
                .HeaderText = "Caption"
                .Width = 83
                ' NullText is what the grid shows for a DBNull cell.
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYTRANSACTIONCAPTIONDATAGRID)
            SearchGrid.TableStyles.Add(GartenixDataGridTableStyle)
            Dim WINDAYTRANSACTIONClientIDDATAGRID As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONClientIDDATAGRID
                .MappingName = "ClientID"
                .HeaderText = "Transaction ID"
                .Width = 115
                .NullText = "20"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYTRANSACTIONClientIDDATAGRID)
            Dim WINDAYTRANSACTIONFULLNAMEDATAGRID As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONFULLNAMEDATAGRID
                .MappingName = "FULLNAME"
                .HeaderText = "Full Name"
                .Width = 115
                .NullText = "NULL"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYTRANSACTIONFULLNAMEDATAGRID)
            Dim WindaytransactionAmountToPayDayDataGrid As New DataGridTextBoxColumn
            With WindaytransactionAmountToPayDayDataGrid
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
                .MappingName = "amounttopay"
                .HeaderText = "A-T-P"
                .Width = 63
                .NullText = "NULL"
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WindaytransactionAmountToPayDayDataGrid)
            Dim WINDAYTRANSACTIONNEXTOCCURRENCEDATACOLUMNDATAGRID As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONNEXTOCCURRENCEDATACOLUMNDATAGRID
                .MappingName = "nextoccurrencedate"
                .HeaderText = "N-PAyment"
                .Width = 75
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYTRANSACTIONNEXTOCCURRENCEDATACOLUMNDATAGRID)
            Dim WINDAYTRANSACTIONEFFECTIVECARDNUMBER As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONEFFECTIVECARDNUMBER
                .MappingName = "effectivecardno"
                .HeaderText = "C- Number"
                .Width = 100
                .NullText = "NULL"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYTRANSACTIONEFFECTIVECARDNUMBER)
            Dim WINDAYCURRENTBALANCEDATACOLUMNDATAGRID As New DataGridTextBoxColumn
            With WINDAYCURRENTBALANCEDATACOLUMNDATAGRID
                .MappingName = "currentbalance"
                .HeaderText = "C-Balance"
                .Width = 110
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            GartenixDataGridTableStyle.GridColumnStyles.Add(WINDAYCURRENTBALANCEDATACOLUMNDATAGRID)
            Dim WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO As New DataGridTableStyle
            With WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO
                .AllowSorting = False
                .AlternatingBackColor = Color.GhostWhite
                .SelectionBackColor = Color.LightSteelBlue
            End With
            Dim WINDAYTRANSACTIONCLIENTID As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONCLIENTID
                .MappingName = "clientid"
                .HeaderText = "Client ID"
                .Width = 83
                .NullText = "NULL"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With

            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONCLIENTID)
            ReportGrid.TableStyles.Add(WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCYFIVE As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCYFIVE
                .MappingName = "fullname"
                .HeaderText = "Full Name"
                .Width = 115
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCYFIVE)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCY As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCY
                .MappingName = "creationdate"
                .HeaderText = "Creation Date"
                .Width = 115
                .NullText = "NULL"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCY)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCYONE As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCYONE
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
                .MappingName = "log"
                .HeaderText = "Amount To Pay "
                .Width = 63
                .NullText = "0.00"
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCYONE)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCYTWO As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCYTWO
                .MappingName = "processdate"
                .HeaderText = "Process Date"
                .Width = 75
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCYTWO)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCYThree As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCYThree
                .MappingName = "CARDNUMBER"
                .HeaderText = "Card Number"
                .Width = 100
                .NullText = "NULL"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCYThree)
            Dim WINDAYTRANSACTIONDATAGRIDCURRENCYFour As New DataGridTextBoxColumn
            With WINDAYTRANSACTIONDATAGRIDCURRENCYFour
                .MappingName = "balance"
                .HeaderText = "Current Balance"
                .Width = 110
                .NullText = "0.00"
                .Alignment = HorizontalAlignment.Left
                .ReadOnly = True
            End With
            WINDAYTRANSACTIONDATAGRIDTABLESTYLETWO.GridColumnStyles.Add(WINDAYTRANSACTIONDATAGRIDCURRENCYFour)

            Dim TRANSACTIONQUERY As String = SharedErrorTexts.jip(393197540)
            ' One mode radio is expected to be checked, because CREDITCARDLEADQUERY is assigned
            ' only inside these two branches. The pasted dates come from pickers formatted
            ' yyyy-MM-dd.
            If Billing.MainForm.ModeAllRadio.Checked = True Then
                Dim FROMDATE As String = Billing.MainForm.FromDatePicker.Value.ToString("yyyy-MM-dd")
                Dim RANGEEND As String = EighthErrorTexts.Ⴃ(393197544)
                Dim RANGESUFFIX As String = ErrorCaptions.Ⴃ(1577521026)
                CREDITCARDLEADQUERY = FifthErrorTexts.Ⴃ(393197296)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & FROMDATE & RANGESUFFIX
            End If
            If Billing.MainForm.ModeSelectedRadio.Checked = True Then
                Dim QUOTE As String = SixthErrorTexts.Ⴃ(393197510)
                Dim STARTDATE As String = Billing.MainForm.ToDatePicker.Value.ToString("yyyy-MM-dd")
                Dim ENDDATE As String = Billing.MainForm.ExportDatePicker.Value.ToString("yyyy-MM-dd")
                CREDITCARDLEADQUERY = FourthErrorTexts.Ⴃ(393197076)
                Dim BETWEENTEXT As String = SeventhErrorTexts.Ⴃ(393197184)
                Dim CLOSINGTEXT As String = SharedErrorTexts.jip(393197190)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & STARTDATE & QUOTE & BETWEENTEXT & QUOTE & ENDDATE & QUOTE & CLOSINGTEXT
            End If
            ' The connection string is rebuilt from LoginForm's shared text boxes, always against
            ' database dbcustom. A later login changes every command this form sends afterwards.
            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            Try
                GartenixConnection.Open()
                ' Both Fill calls share this inner Try, so a failure in the payment query also
                ' skips the lead query. The outer Catch covers Open failures, and Finally always
                ' closes the connection.
                Try
                    GartenixCommand.Connection = GartenixConnection
                    GartenixCommand.CommandText = TRANSACTIONQUERY
                    GartenixDataAdapter.SelectCommand = GartenixCommand
                    GartenixDataAdapter.Fill(GartenixDataTable)

                    GartenixCommand.Connection = GartenixConnection
                    GartenixCommand.CommandText = CREDITCARDLEADQUERY
                    GartenixDataAdapter.SelectCommand = GartenixCommand
                    GartenixDataAdapter.Fill(CreditCardLeadsDataTable)

                Catch myerror5 As MySql.Data.MySqlClient.MySqlException

                    MsgBox("ERROR OCCURED: " & myerror5.Message)
                End Try
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException

                MessageBox.Show("ERROR OCCURED: " & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            ' These hidden text boxes show fields of the current row to the filter loops.
            ' PaymentMethodTextBox shows CARDNUMBER, IdTextBox shows ZIP and PaymentStatusTextBox
            ' shows DAY. Changing a column name here changes what the filters compare and what the
            ' updates send.
            PaymentMethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", Billing.MainForm.MainTable, "CARDNUMBER"))
            IdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", Billing.MainForm.MainTable, "ZIP"))
            PaymentStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", Billing.MainForm.MainTable, "DAY"))
            PrintedTextBox.DataBindings.Add(New System.Windows.Forms.Binding(FifthErrorTexts.Ⴃ(393197330), Billing.MainForm.MainTable, FifthErrorTexts.Ⴃ(393197303)))

            CardPaymentMethodTextBox.DataBindings.Add(New System.Windows.Forms.Binding(EighthErrorTexts.Ⴃ(393197342), CreditCardLeadsDataTable, ErrorCaptions.Ⴃ(1577520661)))
            CardPaymentStatusTextBox.DataBindings.Add(New System.Windows.Forms.Binding(ThirdErrorTexts.Ⴃ(393197328), CreditCardLeadsDataTable, EighthErrorTexts.Ⴃ(393197310)))
            CardIdTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", CreditCardLeadsDataTable, ThirdErrorTexts.Ⴃ(393197385)))
            ' CardPrintedTextBox is bound to rangercode. The status that FilterButton_Click,
            ' ClearButton_Click and UPDATECREDITCARDLEADRECORD write into it lands in that column
            ' of the current lead row once the position moves.
            CardPrintedTextBox.DataBindings.Add(New System.Windows.Forms.Binding("text", CreditCardLeadsDataTable, "rangercode"))

            ' _searchData is the same DataTable object as Billing.MainForm.MainTable.
            ' BindingContext(_searchData) is therefore the same currency manager that SearchGrid
            ' and the hidden text boxes use, and every removal or Clear in this form changes
            ' MainForm's table.
            _searchData = Billing.MainForm.MainTable
            ' _reportData keeps pointing at this table. ExportButton_Click and
            ' MOVEPAYMENTMETHODFROMCREDITCARDLEAD clear and refill it rather than replace it,
            ' which keeps ReportGrid and the Card text box bindings attached.
            _reportData = CreditCardLeadsDataTable
            SearchGrid.DataSource = Billing.MainForm.MainTable
            ReportGrid.DataSource = CreditCardLeadsDataTable
            ' The timer defers filtering until Load has returned and the form is shown. The chain
            ' runs SearchTimer, then TRANSACTIONPAYMENTSUB, then ReportTimer, then
            ' AUTOCREDITLEADPROCESS.
            SearchTimer.Start()
        End Sub

        Private Sub SearchTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTimer.Tick
            ' Stopping first makes the timer fire once; every Tick handler below follows the same
            ' pattern.
            SearchTimer.Stop()
            TRANSACTIONPAYMENTSUB()
        End Sub

        Private Sub TRANSACTIONPAYMENTSUB()
            Dim PENDINGSTATUS As String = "pending"
            ' Count is read once and not refreshed inside the loops, so the pass count LASTRECORD
            ' is fixed at the starting row count.
            Dim RECORDCOUNT As Integer = Me.BindingContext(_searchData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_searchData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            ' When checked, MainForm's table is emptied instead of filtered, and the method check
            ' then finds no rows. ReportTimer is not started on this path, so lead filtering does
            ' not follow.
            If PaymentCheckBox.Checked Then
                _searchData.Clear()
                Billing.MainForm.EntryTextBox31.Text = ErrorCaptions.Ⴃ(1577520849)
                TRANSACTIONMETHODCHECK()
                Exit Sub
            End If
            If RECORDCOUNT = 0 Then Exit Sub
            SearchGrid.CurrentRowIndex = 0
            SearchGrid.Select(0)
            ' Each pass either removes the current row, which slides the next row into the same
            ' index, or advances the position by one. So LASTRECORD passes visit every starting
            ' row exactly once. With statuses pending, paid, pending: pass 1 keeps row 0 and moves
            ' to 1. Pass 2 removes the paid row, so the third row becomes row 1. Pass 3 keeps it,
            ' leaving two rows.
            For RECORDINDEX As Integer = 1 To LASTRECORD
                If RECORDCOUNT = 0 Then Exit For
                ' The text is the DAY column of whatever row the position points at. The match
                ' against "pending" is exact and case-sensitive.
                Dim CURRENTSTATUS As String = PaymentStatusTextBox.Text
                If RECORDCOUNT > 0 And PENDINGSTATUS <> CURRENTSTATUS Then
                    Dim CURRENTCELL As DataGridCell = SearchGrid.CurrentCell
                    ' SearchGrid is bound to the same table, so its current row follows the
                    ' binding position. The grid index is used directly as a Rows index, which
                    ' matches only while the grid shows rows unsorted, as AllowSorting = False
                    ' keeps it.
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _searchData.Rows.RemoveAt(ROWNUMBER)
                Else
                    CONTINUEDELETION()
                End If
            Next
            Dim REMAININGRECORDS As Integer = Me.BindingContext(_searchData).Count
            ' Returning on zero also skips ReportTimer, so leads are not filtered automatically
            ' when no payments remain.
            If REMAININGRECORDS = 0 Then Exit Sub
            If REMAININGRECORDS > 0 Then
                ' The first pass leaves the position near the end, and the method check must start
                ' again from row 0.
                SearchGrid.CurrentRowIndex = 0
                SearchGrid.Select(0)
                TRANSACTIONMETHODCHECK()
            End If
            ReportTimer.Start()
        End Sub

        ''' <summary>
        ''' Keeps rows whose CARDNUMBER text, read through PaymentMethodTextBox, equals
        ''' PAYMENTMETHOD, and removes the rest. It uses the same remove-or-advance walk, and
        ''' callers must put the position on row 0 first.
        ''' </summary>
        Private Sub TRANSACTIONMETHODCHECK()
            Dim PAYMENTMETHOD As String = SeventhErrorTexts.Ⴃ(393197080)
            Dim RECORDCOUNT As Integer = Me.BindingContext(_searchData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_searchData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            For RECORDINDEX As Integer = 1 To LASTRECORD
                Dim CURRENTMETHOD As String = PaymentMethodTextBox.Text
                If RECORDCOUNT = 0 Then Exit For
                If RECORDCOUNT > 0 And PAYMENTMETHOD = CURRENTMETHOD Then
                    CONTINUEDELETION()
                Else
                    Dim CURRENTCELL As DataGridCell = SearchGrid.CurrentCell
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _searchData.Rows.RemoveAt(ROWNUMBER)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Advancing the position also moves SearchGrid's current row and refreshes every text box
        ''' bound to Billing.MainForm.MainTable.
        ''' </summary>
        Private Sub CONTINUEDELETION()
            Me.BindingContext(_searchData).Position = Me.BindingContext(_searchData).Position + 1
        End Sub

        ''' <summary>
        ''' Removes the grid's current row from Billing.MainForm.MainTable, the same table as _searchData.
        ''' </summary>
        Private Sub REMOVEROWFROMTRANSACTIONDATAGRID()
            Dim CURRENTCELL As DataGridCell = SearchGrid.CurrentCell
            Dim intrownumber As Integer = CURRENTCELL.RowNumber
            Billing.MainForm.MainTable.Rows.RemoveAt(intrownumber)
        End Sub

        Private Sub ReportTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportTimer.Tick
            ReportTimer.Stop()
            AUTOCREDITLEADPROCESS()
        End Sub

        ''' <summary>
        ''' Lead counterpart of TRANSACTIONPAYMENTSUB. It first drops leads whose
        ''' CardPaymentStatusTextBox text is not "pending", then keeps only the method match.
        ''' </summary>
        Private Sub AUTOCREDITLEADPROCESS()
            Dim PENDINGSTATUS As String = "pending"
            Dim RECORDCOUNT As Integer = Me.BindingContext(_reportData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_reportData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            ' When checked, the table is reloaded from the database and only the method check
            ' runs, so the pending-status pass is skipped for the reloaded rows.
            If ReportCheckBox.Checked Then
                _reportData.Clear()
                MOVEPAYMENTMETHODFROMCREDITCARDLEAD()
                CREDITLEADMETHODCHECK()
                Exit Sub
            End If
            If RECORDCOUNT = 0 Then
                ' With no leads, the user is sent back to the transactions tab.
                MainTabControl.SelectedTab = SearchTab
                Exit Sub
            End If
            ReportGrid.CurrentRowIndex = 0
            ReportGrid.Select(0)
            For RECORDINDEX As Integer = 1 To LASTRECORD
                If RECORDCOUNT = 0 Then Exit For
                Dim CURRENTSTATUS As String = CardPaymentStatusTextBox.Text
                If RECORDCOUNT > 0 And PENDINGSTATUS <> CURRENTSTATUS Then
                    Dim CURRENTCELL As DataGridCell = ReportGrid.CurrentCell
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _reportData.Rows.RemoveAt(ROWNUMBER)
                Else
                    CONTINUECREDITDELETION()
                End If
            Next
            Dim REMAININGRECORDS As Integer = Me.BindingContext(_reportData).Count
            If REMAININGRECORDS = 0 Then Exit Sub
            If REMAININGRECORDS > 0 Then
                ReportGrid.CurrentRowIndex = 0
                ReportGrid.Select(0)
                CREDITLEADMETHODCHECK()
            End If
        End Sub

        Private Sub CREDITLEADMETHODCHECK()
            ' Only rows whose method text is exactly "Decline" survive this pass; case and
            ' surrounding spaces must match.
            Dim DECLINEDMETHOD As String = "Decline"
            Dim RECORDCOUNT As Integer = Me.BindingContext(_reportData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_reportData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            For RECORDINDEX As Integer = 1 To LASTRECORD
                Dim CURRENTMETHOD As String = CardPaymentMethodTextBox.Text
                If RECORDCOUNT = 0 Then Exit For
                If RECORDCOUNT > 0 And DECLINEDMETHOD = CURRENTMETHOD Then
                    CONTINUECREDITDELETION()
                Else
                    Dim CURRENTCELL As DataGridCell = ReportGrid.CurrentCell
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _reportData.Rows.RemoveAt(ROWNUMBER)
                End If
            Next
        End Sub

        ''' <summary>
        ''' Advancing also moves ReportGrid's current row and refreshes the Card text boxes.
        ''' </summary>
        Private Sub CONTINUECREDITDELETION()
            Me.BindingContext(_reportData).Position = Me.BindingContext(_reportData).Position + 1
        End Sub

        ''' <summary>
        ''' Removes the lead grid's current row; the grid index matches the Rows index because
        ''' sorting is off.
        ''' </summary>
        Private Sub REMOVEROWFROMCREDITCARDTRANSACTIONDATAGRID()
            Dim CURRENTCELL As DataGridCell = ReportGrid.CurrentCell
            Dim intrownumber As Integer = CURRENTCELL.RowNumber
            _reportData.Rows.RemoveAt(intrownumber)
        End Sub

        Private Sub DeleteRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteRowButton.Click
            ' Removes the current row of the transactions grid.
            REMOVEROWFROMTRANSACTIONDATAGRID()
        End Sub

        ''' <summary>
        ''' Writes NEWSTATUS for the current payment row, passing IdTextBox's text, the ZIP column,
        ''' as a parameter. Each call opens and closes its own connection.
        ''' </summary>
        Private Sub ReportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportButton.Click
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = SharedErrorTexts.jip(393197189)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = ErrorCaptions.Ⴃ(1577520646)
            GartenixCommand.Parameters.Add(ThirdErrorTexts.Ⴃ(393197384), IdTextBox.Text)
            GartenixCommand.Parameters.Add(FirstErrorTexts.Ⴃ(393197188), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(FifthErrorTexts.Ⴃ(393197373) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            PrintedTextBox.Text = NEWSTATUS
            ' Moving the position off the row and back makes the binding push the new
            ' PrintedTextBox text into the current row, so the grid and later filters see it. The
            ' text is set whether or not the database update succeeded.
            Me.BindingContext(_searchData).Position = Me.BindingContext(_searchData).Position + 1
            Me.BindingContext(_searchData).Position = Me.BindingContext(_searchData).Position - 1
        End Sub

        ''' <summary>
        ''' Same command and parameter names as UPDATETRANSACTIONRECORD; only the status value
        ''' passed differs.
        ''' </summary>
        Private Sub ExportSearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportSearchButton.Click
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = ThirdErrorTexts.Ⴃ(393197363)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = FourthErrorTexts.Ⴃ(393197306)
            GartenixCommand.Parameters.Add(FifthErrorTexts.Ⴃ(393197194), IdTextBox.Text)
            GartenixCommand.Parameters.Add(SharedErrorTexts.jip(393197211), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(SeventhErrorTexts.Ⴃ(393197312) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            PrintedTextBox.Text = NEWSTATUS
            Me.BindingContext(_searchData).Position = Me.BindingContext(_searchData).Position + 1
            Me.BindingContext(_searchData).Position = Me.BindingContext(_searchData).Position - 1
        End Sub

        ''' <summary>
        ''' The status written here is the same expression the two REMOVEPRINTED passes compare
        ''' against. A row carrying it is dropped the next time ExportCheckBox or PrintCheckBox is
        ''' checked.
        ''' </summary>
        Private Sub FilterButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterButton.Click
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = FifthErrorTexts.Ⴃ(393197301)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = SixthErrorTexts.Ⴃ(393197308)
            GartenixCommand.Parameters.Add(SeventhErrorTexts.Ⴃ(393197354), CardIdTextBox.Text)
            GartenixCommand.Parameters.Add(ThirdErrorTexts.Ⴃ(393197186), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(SecondErrorTexts.Ⴃ(393197368) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            CardPrintedTextBox.Text = NEWSTATUS
            Me.BindingContext(_reportData).Position = Me.BindingContext(_reportData).Position + 1
            Me.BindingContext(_reportData).Position = Me.BindingContext(_reportData).Position - 1
        End Sub

        ''' <summary>
        ''' Same command and parameter names as UPDATECREDITCARDLEADRECORD; only the status value
        ''' passed differs.
        ''' </summary>
        Private Sub ClearButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = SeventhErrorTexts.Ⴃ(393197363)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = EighthErrorTexts.Ⴃ(393197189)
            GartenixCommand.Parameters.Add(SecondErrorTexts.Ⴃ(393197322), CardIdTextBox.Text)
            GartenixCommand.Parameters.Add(FifthErrorTexts.Ⴃ(393197176), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(ErrorCaptions.Ⴃ(1577521119) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            CardPrintedTextBox.Text = NEWSTATUS
            Me.BindingContext(_reportData).Position = Me.BindingContext(_reportData).Position + 1
            Me.BindingContext(_reportData).Position = Me.BindingContext(_reportData).Position - 1
        End Sub

        Private Sub PrintSearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintSearchButton.Click
            ' Removes the current row of the leads grid.
            REMOVEROWFROMCREDITCARDTRANSACTIONDATAGRID()
        End Sub

        ''' <summary>
        ''' After the Clear, TRANSACTIONPAYMENTSUB returns at its zero-count check unless
        ''' PaymentCheckBox is checked. The status message is set either way.
        ''' </summary>
        Private Sub ImportClientTransactionsFromExcel(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportExportButton.Click
            _searchData.Clear()
            ExportCheckBox.Enabled = True
            ExportCheckBox.Checked = False
            Billing.MainForm.EntryTextBox31.Text = "New Payments Successfully Imported"
            TRANSACTIONPAYMENTSUB()
        End Sub

        Private Sub PrintCardButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCardButton.Click
            ' The export is refused only when an amount change is requested and the text is the
            ' literal "Select File...". Any other non-numeric text reaches CDbl in
            ' EXPORTTRANSACTIONS.
            If ReportPaymentCheckBox.Checked And SearchTextBox.Text.Trim = "Select File..." Then
                MessageBox.Show(ErrorCaptions.Ⴃ(1577520714), SharedErrorTexts.jip(393197138), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' _saveFileDialog is Shared, so its last folder and file name carry over between the
            ' two exports and between form instances.
            _saveFileDialog.Filter = "Excel Documents|*.xlsx"
            If _saveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                _exportFilePath = _saveFileDialog.FileName
                Me.Cursor = Cursors.WaitCursor
                ' The export runs on the next ExcelTimer tick, after the dialog has closed and the
                ' wait cursor is shown.
                ExcelTimer.Start()
            End If
        End Sub

        Private Sub EXPORTTRANSACTIONS()
            Dim rowcount As Integer = Me.BindingContext(_searchData).Count
            ' The bar advances one step per row, and the loop walks _searchData.Rows, whose count
            ' matches the binding count, so the bar ends at Maximum.
            SearchProgressBar.Maximum = rowcount
            SearchProgressBar.Value = 0
            Dim wscreensheetname As String = "NEW TRANSACTION EXPORT"
            Dim wscreensheetcolumnone As String = "ClientId"
            Dim wscreensheetcolumntwo As String = SixthErrorTexts.Ⴃ(393197067)
            Dim wscreensheetcolumnthree As String = SeventhErrorTexts.Ⴃ(393197191)
            Dim wscreensheetcolumnfour As String = SharedErrorTexts.jip(393197357)
            Dim wscreensheetcolumnfive As String = SixthErrorTexts.Ⴃ(393197209)
            Dim wscreensheetcolumnsix As String = SecondErrorTexts.Ⴃ(393197210)
            Dim wscreensheetcolumnseven As String = ThirdErrorTexts.Ⴃ(393197184)
            Dim wapplication As New Excel.Application
            Dim workbook As Excel.Workbook = wapplication.Workbooks.Add()
            Dim wworksheetone As Excel.Worksheet = workbook.Worksheets(1)
            wworksheetone.Name = "NEW TRANSACTION EXPORT"
            If wapplication Is Nothing Then
                MessageBox.Show("ERROR OCCURED WHEN UPDATING, PLEASE RETURN TO THE MAIN MENU AND TRY AGAIN", "Windays Systems", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            With wworksheetone
                .Columns.ColumnWidth = 30
                .Range("a1").Cells(1, 1) = "TRANSACTIONS FOR ALL CLIENTS"
                .Range(SixthErrorTexts.Ⴃ(393197299)).Value = SixthErrorTexts.Ⴃ(393197298)
                .Range(FirstErrorTexts.Ⴃ(393197307)).Font.Bold = True
                .Range(FifthErrorTexts.Ⴃ(393197187)).EntireColumn.Cells.NumberFormat = SixthErrorTexts.Ⴃ(393197297)
                .Range(FirstErrorTexts.Ⴃ(393197211)).Value = FirstErrorTexts.Ⴃ(393197306)
                .Range(ThirdErrorTexts.Ⴃ(393197190)).Font.Bold = True
                .Range(SecondErrorTexts.Ⴃ(393197219)).EntireColumn.Cells.NumberFormat = FirstErrorTexts.Ⴃ(393197215)
                .Range(ThirdErrorTexts.Ⴃ(393197189)).Value = ThirdErrorTexts.Ⴃ(393197188)
                .Range(SeventhErrorTexts.Ⴃ(393197188)).Font.Bold = True
                .Range(FourthErrorTexts.Ⴃ(393197295)).EntireColumn.Cells.NumberFormat = ThirdErrorTexts.Ⴃ(393197307)
                .Range(SeventhErrorTexts.Ⴃ(393197307)).Value = SeventhErrorTexts.Ⴃ(393197306)
                .Range(ErrorCaptions.Ⴃ(1577520641)).Font.Bold = True
                .Range(EighthErrorTexts.Ⴃ(393197308)).Value = EighthErrorTexts.Ⴃ(393197299)
                .Range(SharedErrorTexts.jip(393197307)).Font.Bold = True
                .Range(SeventhErrorTexts.Ⴃ(393197305)).Value = SeventhErrorTexts.Ⴃ(393197304)
                .Range(ErrorCaptions.Ⴃ(1577520642)).Font.Bold = True
                .Range(EighthErrorTexts.Ⴃ(393197298)).EntireColumn.Cells.NumberFormat = SeventhErrorTexts.Ⴃ(393197204)
                .Range(ErrorCaptions.Ⴃ(1577520739)).Value = ErrorCaptions.Ⴃ(1577520643)
                .Range(SixthErrorTexts.Ⴃ(393197199)).Font.Bold = True
                .Range(SharedErrorTexts.jip(393197205)).EntireColumn.Cells.NumberFormat = ErrorCaptions.Ⴃ(1577520652)
                .Range(SixthErrorTexts.Ⴃ(393197296)).Value = SixthErrorTexts.Ⴃ(393197303)
                .Range(FirstErrorTexts.Ⴃ(393197305)).Font.Bold = True
                .Range(FifthErrorTexts.Ⴃ(393197191)).EntireColumn.Cells.NumberFormat = SixthErrorTexts.Ⴃ(393197297)
                .Range(FirstErrorTexts.Ⴃ(393197304)).Value = FirstErrorTexts.Ⴃ(393197311)
                .Range(ThirdErrorTexts.Ⴃ(393197306)).Font.Bold = True
                .Range(SecondErrorTexts.Ⴃ(393197304)).Value = SecondErrorTexts.Ⴃ(393197311)
                .Range(FourthErrorTexts.Ⴃ(393197294)).Font.Bold = True
                ' Row 1 holds the headers; data starts at row 2.
                Dim wnumber As Integer = 2
                For Each wdatarow As DataRow In _searchData.Rows
                    If wdatarow.Item(EighthErrorTexts.Ⴃ(393197297)) <> EighthErrorTexts.Ⴃ(393197354) Then
                        ' CStr on a DBNull groupname throws InvalidCastException, which ends the
                        ' export partway through the sheet.
                        Dim wgroup As String = CStr(wdatarow.Item("groupname"))
                        ' Splitting on single spaces picks a column by word count. "A B C D"
                        ' writes "A C" to column e, "A B C" writes "A C" to column f, "A B" writes
                        ' "A B" to column i, and a single word writes nothing. Doubled spaces give
                        ' empty words that still count.
                        Dim wpaymentgroup() As String = Split(wgroup, " ")
                        If UBound(wpaymentgroup) >= 3 Then
                            Dim wfisrtdata As String = wpaymentgroup(0)
                            Dim wsecondata As String = wpaymentgroup(1)
                            Dim wthirddata As String = wpaymentgroup(2)
                            .Range("e" & wnumber.ToString).Value = wfisrtdata & " " & wthirddata
                        Else
                            If UBound(wpaymentgroup) >= 2 Then
                                Dim wfirstdata As String = wpaymentgroup(0)
                                Dim wsecondata As String = wpaymentgroup(1) & " "
                                Dim wthirdata As String = wpaymentgroup(UBound(wpaymentgroup))
                                .Range("f" & wnumber.ToString).Value = wfirstdata & " " & wthirdata
                            Else
                                If UBound(wpaymentgroup) > 0 Then
                                    Dim wfirstdata As String = wpaymentgroup(0)
                                    Dim wthirddata As String = wpaymentgroup(1)
                                    Dim wsecondata As String = " "
                                    .Range("i" & wnumber.ToString).Value = wfirstdata & " " & wthirddata
                                End If
                            End If
                        End If
                    End If
                    .Range("c" & wnumber.ToString).Value = wdatarow.Item("fullname")
                    .Range("a" & wnumber.ToString).Value = wdatarow.Item("ClientId")
                    If ReportPaymentCheckBox.Checked Then
                        ' Adds the typed amount to the row's amount, so a row amount of 49.5 with
                        ' 10 typed writes 59.5. Text such as "1..2" passes the key filter but
                        ' fails CDbl.
                        Dim wupdateamount As Double = CDbl(SearchTextBox.Text)
                        Dim wnewamount As Double = CDbl(wdatarow.Item(ThirdErrorTexts.Ⴃ(393197311)) + wupdateamount)
                        .Range(FifthErrorTexts.Ⴃ(393197300) & wnumber.ToString).Value = wnewamount
                    Else
                        .Range(SeventhErrorTexts.Ⴃ(393197311) & wnumber.ToString).Value = wdatarow.Item(SixthErrorTexts.Ⴃ(393197157))
                    End If
                    .Range(FirstErrorTexts.Ⴃ(393197309) & wnumber.ToString).Value = wscreensheetcolumnfour
                    .Range(SharedErrorTexts.jip(393197306) & wnumber.ToString).Value = wscreensheetcolumnsix
                    .Range(ThirdErrorTexts.Ⴃ(393197310) & wnumber.ToString).Value = wdatarow.Item(ErrorCaptions.Ⴃ(1577520655))
                    .Range(SixthErrorTexts.Ⴃ(393197302) & wnumber.ToString).Value = wdatarow.Item(ThirdErrorTexts.Ⴃ(393197309))
                    .Range(SeventhErrorTexts.Ⴃ(393197310) & wnumber.ToString).Value = wscreensheetcolumnseven
                    .Range(SecondErrorTexts.Ⴃ(393197208) & wnumber.ToString).Value = wdatarow.Item(EighthErrorTexts.Ⴃ(393197099))

                    wnumber += 1

                    SearchProgressBar.Value += 1
                Next
            End With
            wapplication.Visible = False
            ' The workbook is saved to a fixed file next to the executable. TRANSACTIONEXPORTER
            ' reopens and deletes that path, and CREDITCARDLEADEXPORTER opens and deletes the same
            ' path, so only one export may be in progress at a time.
            workbook.SaveAs(Application.StartupPath & "\" & "TransactionImportDocument.xlsx")
            wapplication.Workbooks.Close()
            wapplication.Application.Quit()
            wworksheetone = Nothing
            workbook = Nothing
            wapplication = Nothing

            ' The second stage runs on a later tick, after this Excel instance has been told to
            ' quit.
            ReportExportTimer.Start()
        End Sub

        ''' <summary>
        ''' Second export stage, driven by late-bound calls on a new Excel instance opened on the
        ''' temporary file and handed the user's chosen path.
        ''' </summary>
        Private Sub TRANSACTIONEXPORTER()
            Dim WFILELOCATION As String = Application.StartupPath & "\" & "TransactionImportDocument.xlsx"
            Dim filenamefromopendialogcomprtimesis As String = _exportFilePath
            Dim wexcelobj As Object = CreateObject("Excel.Application", "")
            Dim tempobj As Object = wexcelobj.Workbooks.Open(WFILELOCATION)
            CallByName(wexcelobj, FirstErrorTexts.Ⴃ(393197203), CallType.Let, False)
            CallByName(tempobj, SeventhErrorTexts.Ⴃ(393197208), CallType.Method, filenamefromopendialogcomprtimesis, 6)
            CallByName(tempobj, FifthErrorTexts.Ⴃ(393197195), CallType.Method)
            tempobj = Nothing
            CallByName(wexcelobj, ErrorCaptions.Ⴃ(1577520764), CallType.Method)
            wexcelobj = Nothing
            SearchProgressBar.Value = 0
            Me.Cursor = Cursors.Default
            ' Collecting after dropping the references lets the runtime release the Excel COM
            ' objects so the instances can exit.
            GC.Collect()
            ' CheckBox6 starts checked, so by default every exported row is marked after the file
            ' is written.
            If CheckBox6.Checked Then
                MARKALLTRANSACTIONS()
            End If
            SearchProgressBar.Value = 0
            ' Kill raises an error if the temporary file is missing or still locked.
            Kill(WFILELOCATION)
            MessageBox.Show(SeventhErrorTexts.Ⴃ(393197308), EighthErrorTexts.Ⴃ(393197303), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Sub

        ''' <summary>
        ''' Marks every row left in the table with one database update per row, each on its own
        ''' connection. UPDATETRANSACTIONRECORD changes PrintedTextBox, and the advance that follows
        ''' commits it into the row. No rows are removed.
        ''' </summary>
        Private Sub MARKALLTRANSACTIONS()
            SearchGrid.CurrentRowIndex = 0
            SearchGrid.Select(0)
            Dim RECORDCOUNT As Integer = Me.BindingContext(_searchData).Count
            ' Same value as RECORDCOUNT; the pass count is fixed before any update.
            Dim LASTRECORD As Integer = CInt(RECORDCOUNT.ToString)
            For RECORDINDEX As Integer = 1 To LASTRECORD
                UPDATETRANSACTIONRECORD()
                CONTINUEDELETION()
            Next
        End Sub

        ''' <summary>
        ''' Removes rows whose PrintedTextBox text equals PRINTEDSTATUS, using the same
        ''' remove-or-advance walk.
        ''' </summary>
        Private Sub REMOVEPRINTEDTRANSACTIONS()
            Dim PRINTEDSTATUS As String = FifthErrorTexts.Ⴃ(393197301)
            Dim RECORDCOUNT As Integer = Me.BindingContext(_searchData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_searchData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            If RECORDCOUNT = 0 Then Exit Sub
            SearchGrid.CurrentRowIndex = 0
            SearchGrid.Select(0)
            For RECORDINDEX As Integer = 1 To LASTRECORD
                Dim CURRENTSTATUS As String = PrintedTextBox.Text
                If RECORDCOUNT > 0 And PRINTEDSTATUS = CURRENTSTATUS Then
                    Dim CURRENTCELL As DataGridCell = SearchGrid.CurrentCell
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _searchData.Rows.RemoveAt(ROWNUMBER)
                Else
                    CONTINUEDELETION()
                End If
            Next
            Dim REMAININGRECORDS As Integer = Me.BindingContext(_searchData).Count
            If REMAININGRECORDS > 0 Then
                SearchGrid.CurrentRowIndex = 0
                SearchGrid.Select(0)
            End If
        End Sub

        Private Sub UPDATETRANSACTIONRECORD()
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = ThirdErrorTexts.Ⴃ(393197215)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = FourthErrorTexts.Ⴃ(393197306)
            GartenixCommand.Parameters.Add(FifthErrorTexts.Ⴃ(393197194), IdTextBox.Text)
            GartenixCommand.Parameters.Add(SharedErrorTexts.jip(393197211), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(SeventhErrorTexts.Ⴃ(393197312) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            PrintedTextBox.Text = NEWSTATUS
        End Sub

        Private Sub ExcelTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelTimer.Tick
            ExcelTimer.Stop()
            EXPORTTRANSACTIONS()
        End Sub

        Private Sub ReportExportTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportExportTimer.Tick
            ReportExportTimer.Stop()
            TRANSACTIONEXPORTER()
        End Sub

        Private Sub ExportCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportCheckBox.CheckedChanged
            If ExportCheckBox.Checked Then
                ' Disabling after the first check makes the removal run once per import.
                ' ImportClientTransactionsFromExcel re-enables and unchecks the box, and that
                ' uncheck runs this handler with no effect.
                ExportCheckBox.Enabled = False
                REMOVEPRINTEDTRANSACTIONS()
            End If
        End Sub

        Private Sub ExportButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportButton.Click
            Dim CREDITCARDLEADQUERY As String
            PrintCheckBox.Enabled = True
            PrintCheckBox.Checked = False
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            ' Fill appends, so the table is cleared first. PrintCheckBox is reset so the
            ' printed-lead removal can run again on the new rows.
            _reportData.Clear()
            If Billing.MainForm.ModeAllRadio.Checked = True Then
                Dim FROMDATE As String = Billing.MainForm.FromDatePicker.Value.ToString("yyyy-MM-dd")
                Dim RANGEEND As String = FirstErrorTexts.Ⴃ(393197424)
                Dim RANGESUFFIX As String = FourthErrorTexts.Ⴃ(393197511)
                CREDITCARDLEADQUERY = SeventhErrorTexts.Ⴃ(393197299)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & FROMDATE & RANGESUFFIX
            End If
            If Billing.MainForm.ModeSelectedRadio.Checked = True Then
                Dim QUOTE As String = EighthErrorTexts.Ⴃ(393197362)
                Dim STARTDATE As String = Billing.MainForm.ToDatePicker.Value.ToString("yyyy-MM-dd")
                Dim ENDDATE As String = Billing.MainForm.ExportDatePicker.Value.ToString("yyyy-MM-dd")
                CREDITCARDLEADQUERY = ErrorCaptions.Ⴃ(1577520648)
                Dim BETWEENTEXT As String = FifthErrorTexts.Ⴃ(393197291)
                Dim CLOSINGTEXT As String = FirstErrorTexts.Ⴃ(393197308)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & STARTDATE & QUOTE & BETWEENTEXT & QUOTE & ENDDATE & QUOTE & CLOSINGTEXT
            End If
            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            Try
                GartenixConnection.Open()
                Try
                    GartenixCommand.Connection = GartenixConnection
                    GartenixCommand.CommandText = CREDITCARDLEADQUERY
                    GartenixDataAdapter.SelectCommand = GartenixCommand
                    GartenixDataAdapter.Fill(_reportData)
                Catch myerror9 As MySql.Data.MySqlClient.MySqlException

                    MsgBox("ERROR OCCURED: " & myerror9.Message)
                End Try
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("ERROR OCCURED: " & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            ' Filtering runs directly here, not through a timer.
            AUTOCREDITLEADPROCESS()
        End Sub

        ''' <summary>
        ''' Removes leads whose rangercode text, read through CardPrintedTextBox, equals
        ''' PRINTEDSTATUS.
        ''' </summary>
        Private Sub REMOVEPRINTEDCREDITCARDLEADS()
            ReportGrid.CurrentRowIndex = 0
            ReportGrid.Select(0)
            Dim PRINTEDSTATUS As String = FifthErrorTexts.Ⴃ(393197301)
            Dim RECORDCOUNT As Integer = Me.BindingContext(_reportData).Count
            Dim RECORDCOUNTCOPY As Integer = Me.BindingContext(_reportData).Count
            Dim LASTRECORD As Integer = RECORDCOUNTCOPY
            For RECORDINDEX As Integer = 1 To LASTRECORD
                Dim CURRENTSTATUS As String = CardPrintedTextBox.Text
                If RECORDCOUNT > 0 And PRINTEDSTATUS = CURRENTSTATUS Then
                    Dim CURRENTCELL As DataGridCell = ReportGrid.CurrentCell
                    Dim ROWNUMBER As Integer = CURRENTCELL.RowNumber
                    _reportData.Rows.RemoveAt(ROWNUMBER)
                Else
                    CONTINUECREDITDELETION()
                End If
            Next
            Dim REMAININGRECORDS As Integer = Me.BindingContext(_reportData).Count
            If REMAININGRECORDS > 0 Then
                ReportGrid.CurrentRowIndex = 0
                ReportGrid.Select(0)
            End If
        End Sub

        Private Sub PrintCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCheckBox.CheckedChanged
            If PrintCheckBox.Checked Then
                ' Disabled after the first check so the removal runs once per lead load;
                ' ExportButton_Click re-enables and unchecks it.
                PrintCheckBox.Enabled = False
                REMOVEPRINTEDCREDITCARDLEADS()
            End If
        End Sub

        ''' <summary>
        ''' Mirrors PrintCardButton_Click for the leads export, which runs on the next ProgressTimer
        ''' tick.
        ''' </summary>
        Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
            If ReportFilterCheckBox.Checked And ReportSearchTextBox.Text.Trim = SixthErrorTexts.Ⴃ(393197374) Then
                MessageBox.Show(SixthErrorTexts.Ⴃ(393197195), FifthErrorTexts.Ⴃ(393197355), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            _saveFileDialog.Filter = FifthErrorTexts.Ⴃ(393197290)
            If _saveFileDialog.ShowDialog = Windows.Forms.DialogResult.OK Then
                _exportFilePath = _saveFileDialog.FileName
                Me.Cursor = Cursors.WaitCursor
                ProgressTimer.Start()
            End If
        End Sub

        Private Sub ProgressTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressTimer.Tick
            ProgressTimer.Stop()
            EXPORTCREDITCARDLEADS()
        End Sub

        ''' <summary>
        ''' Lead export with the same layout rules as EXPORTTRANSACTIONS: headers in row 1, data
        ''' from row 2, one ReportProgressBar step per row.
        ''' </summary>
        Private Sub EXPORTCREDITCARDLEADS()
            Dim rowcount As Integer = Me.BindingContext(_reportData).Count
            ReportProgressBar.Maximum = rowcount
            ReportProgressBar.Value = 0
            Dim wscreensheetname As String = EighthErrorTexts.Ⴃ(393197302)
            Dim wscreensheetcolumnone As String = SecondErrorTexts.Ⴃ(393197308)
            Dim wscreensheetcolumntwo As String = SharedErrorTexts.jip(393197120)
            Dim wscreensheetcolumnthree As String = FourthErrorTexts.Ⴃ(393197293)
            Dim wscreensheetcolumnfour As String = SeventhErrorTexts.Ⴃ(393197363)
            Dim wscreensheetcolumnfive As String = SharedErrorTexts.jip(393197305)
            Dim wscreensheetcolumnsix As String = SixthErrorTexts.Ⴃ(393197300)
            Dim wscreensheetcolumnseven As String = SecondErrorTexts.Ⴃ(393197299)
            Dim wapplication As New Excel.Application
            Dim workbook As Excel.Workbook = wapplication.Workbooks.Add()
            Dim wworksheetone As Excel.Worksheet = workbook.Worksheets(1)
            wworksheetone.Name = SecondErrorTexts.Ⴃ(393197298)
            If wapplication Is Nothing Then
                MessageBox.Show(ThirdErrorTexts.Ⴃ(393197308), FourthErrorTexts.Ⴃ(393197292), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            With wworksheetone
                .Columns.ColumnWidth = 30
                .Range(FourthErrorTexts.Ⴃ(393197283)).Cells(1, 1) = EighthErrorTexts.Ⴃ(393197301)
                .Range(SharedErrorTexts.jip(393197212)).Value = SharedErrorTexts.jip(393197304)
                .Range(FifthErrorTexts.Ⴃ(393197221)).Font.Bold = True
                .Range(ErrorCaptions.Ⴃ(1577520649)).EntireColumn.Cells.NumberFormat = SharedErrorTexts.jip(393197226)
                .Range(FifthErrorTexts.Ⴃ(393197187)).Value = FifthErrorTexts.Ⴃ(393197289)
                .Range(SecondErrorTexts.Ⴃ(393197297)).Font.Bold = True
                .Range(SixthErrorTexts.Ⴃ(393197193)).EntireColumn.Cells.NumberFormat = FifthErrorTexts.Ⴃ(393197288)
                .Range(SecondErrorTexts.Ⴃ(393197219)).Value = SecondErrorTexts.Ⴃ(393197296)
                .Range(FourthErrorTexts.Ⴃ(393197282)).Font.Bold = True
                .Range(FirstErrorTexts.Ⴃ(393197210)).EntireColumn.Cells.NumberFormat = SecondErrorTexts.Ⴃ(393197100)
                .Range(FourthErrorTexts.Ⴃ(393197295)).Value = FourthErrorTexts.Ⴃ(393197174)
                .Range(EighthErrorTexts.Ⴃ(393197300)).Font.Bold = True
                .Range(ThirdErrorTexts.Ⴃ(393197299)).Value = ThirdErrorTexts.Ⴃ(393197298)
                .Range(SeventhErrorTexts.Ⴃ(393197297)).Font.Bold = True
                .Range(FourthErrorTexts.Ⴃ(393197195)).EntireColumn.Cells.NumberFormat = ThirdErrorTexts.Ⴃ(393197210)
                .Range(SeventhErrorTexts.Ⴃ(393197305)).Value = SeventhErrorTexts.Ⴃ(393197296)
                .Range(ErrorCaptions.Ⴃ(1577520642)).Font.Bold = True
                .Range(EighthErrorTexts.Ⴃ(393197298)).EntireColumn.Cells.NumberFormat = SeventhErrorTexts.Ⴃ(393197204)
                .Range(ErrorCaptions.Ⴃ(1577520739)).Value = ErrorCaptions.Ⴃ(1577520650)
                .Range(SixthErrorTexts.Ⴃ(393197199)).Font.Bold = True
                .Range(SharedErrorTexts.jip(393197205)).EntireColumn.Cells.NumberFormat = ErrorCaptions.Ⴃ(1577520652)
                .Range(SixthErrorTexts.Ⴃ(393197296)).Value = SixthErrorTexts.Ⴃ(393197291)
                .Range(FirstErrorTexts.Ⴃ(393197305)).Font.Bold = True
                Dim wnumber As Integer = 2
                For Each wdatarow As DataRow In _reportData.Rows
                    .Range(ThirdErrorTexts.Ⴃ(393197305) & wnumber.ToString).Value = wdatarow.Item(ErrorCaptions.Ⴃ(1577520657))
                    .Range(SixthErrorTexts.Ⴃ(393197290) & wnumber.ToString).Value = wdatarow.Item(ThirdErrorTexts.Ⴃ(393197297))
                    .Range(SeventhErrorTexts.Ⴃ(393197303) & wnumber.ToString).Value = wdatarow.Item(SixthErrorTexts.Ⴃ(393197289))
                    If ReportFilterCheckBox.Checked Then
                        ' Adds the typed amount to the lead's amount, so 49.5 plus 10 writes 59.5;
                        ' the text is parsed again for every row.
                        Dim wupdateamount As Double = CDbl(ReportSearchTextBox.Text)
                        Dim wnewamount As Double = CDbl(wdatarow.Item(SeventhErrorTexts.Ⴃ(393197302)) + wupdateamount)
                        .Range(SecondErrorTexts.Ⴃ(393197196) & wnumber.ToString).Value = wnewamount
                    Else
                        .Range(ErrorCaptions.Ⴃ(1577520651) & wnumber.ToString).Value = wdatarow.Item(FirstErrorTexts.Ⴃ(393197133))
                    End If
                    .Range(ThirdErrorTexts.Ⴃ(393197202) & wnumber.ToString).Value = wdatarow.Item(ErrorCaptions.Ⴃ(1577520792))
                    .Range(SixthErrorTexts.Ⴃ(393197190) & wnumber.ToString).Value = wdatarow.Item(ThirdErrorTexts.Ⴃ(393197296))
                    .Range(SeventhErrorTexts.Ⴃ(393197192) & wnumber.ToString).Value = wdatarow.Item(SixthErrorTexts.Ⴃ(393197288))
                    .Range(FirstErrorTexts.Ⴃ(393197299) & wnumber.ToString).Value = wdatarow.Item(SeventhErrorTexts.Ⴃ(393197301))

                    wnumber += 1

                    ReportProgressBar.Value += 1
                Next
            End With
            wapplication.Visible = False
            workbook.SaveAs(Application.StartupPath & SeventhErrorTexts.Ⴃ(393197300) & EighthErrorTexts.Ⴃ(393197291))
            wapplication.Workbooks.Close()
            wapplication.Application.Quit()
            wworksheetone = Nothing
            workbook = Nothing
            wapplication = Nothing

            ReportProgressTimer.Start()
        End Sub

        Private Sub CREDITCARDLEADEXPORTER()
            Dim WFILELOCATION As String = Application.StartupPath & "\" & "TransactionImportDocument.xlsx"
            Dim filenamefromopendialog As String = _exportFilePath
            Dim wexcelobj As Object = CreateObject(SharedErrorTexts.jip(393197311), ErrorCaptions.Ⴃ(1577521140))
            Dim wworkbooks As Object = CallByName(wexcelobj, SeventhErrorTexts.Ⴃ(393197291), CallType.Get)
            Dim tempobj As Object = CallByName(wworkbooks, FifthErrorTexts.Ⴃ(393197295), CallType.Method, WFILELOCATION)
            CallByName(wexcelobj, FifthErrorTexts.Ⴃ(393197294), CallType.Let, False)
            CallByName(tempobj, FourthErrorTexts.Ⴃ(393197281), CallType.Method, filenamefromopendialog, 6)
            CallByName(tempobj, ErrorCaptions.Ⴃ(1577520692), CallType.Method)
            tempobj = Nothing
            CallByName(wexcelobj, EighthErrorTexts.Ⴃ(393197290), CallType.Method)
            wexcelobj = Nothing
            ' Resets the transactions bar here and ReportProgressBar below.
            SearchProgressBar.Value = 0
            Me.Cursor = Cursors.Default
            GC.Collect()
            ' SearchCheckBox starts checked, so by default every exported lead is marked.
            If SearchCheckBox.Checked Then
                MARKALLCREDITCARDLEADS()
            End If
            ReportProgressBar.Value = 0
            Kill(WFILELOCATION)
            MessageBox.Show(FourthErrorTexts.Ⴃ(393197280), ThirdErrorTexts.Ⴃ(393197193), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Sub

        ''' <summary>
        ''' Marks every remaining lead, one connection per row. UPDATECREDITCARDLEADRECORD writes
        ''' CardPrintedTextBox, and the following advance commits it to rangercode.
        ''' </summary>
        Private Sub MARKALLCREDITCARDLEADS()
            ReportGrid.CurrentRowIndex = 0
            ReportGrid.Select(0)
            Dim RECORDCOUNT As Integer = Me.BindingContext(_reportData).Count
            Dim LASTRECORD As Integer = CInt(RECORDCOUNT.ToString)
            For RECORDINDEX As Integer = 1 To LASTRECORD
                UPDATECREDITCARDLEADRECORD()
                CONTINUECREDITDELETION()
            Next
        End Sub

        Private Sub UPDATECREDITCARDLEADRECORD()
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand
            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim NEWSTATUS As String = SeventhErrorTexts.Ⴃ(393197196)

            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"
            GartenixCommand.Connection = GartenixConnection
            GartenixCommand.CommandText = EighthErrorTexts.Ⴃ(393197189)
            GartenixCommand.Parameters.Add(SecondErrorTexts.Ⴃ(393197322), CardIdTextBox.Text)
            GartenixCommand.Parameters.Add(FifthErrorTexts.Ⴃ(393197176), NEWSTATUS)
            Try
                GartenixConnection.Open()
                GartenixCommand.ExecuteNonQuery()
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MsgBox(ErrorCaptions.Ⴃ(1577521119) & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try
            CardPrintedTextBox.Text = NEWSTATUS
        End Sub

        Private Sub ReportProgressTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportProgressTimer.Tick
            ReportProgressTimer.Stop()
            CREDITCARDLEADEXPORTER()
        End Sub

        Private Sub PaymentCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PaymentCheckBox.CheckedChanged
            ' Either state reruns the filter; the timer lets the checkbox finish changing state
            ' before rows are removed.
            If PaymentCheckBox.Checked Then
                ReportDelayTimer.Start()
            Else
                ReportDelayTimer.Start()
            End If
        End Sub

        Private Sub ReportCheckTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportCheckTimer.Tick
            ReportCheckTimer.Stop()
            AUTOCREDITLEADPROCESS()
        End Sub

        Private Sub ReportDelayTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportDelayTimer.Tick
            ReportDelayTimer.Stop()
            TRANSACTIONPAYMENTSUB()
        End Sub

        Private Sub ReportCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportCheckBox.CheckedChanged
            ' Either state reruns the lead filter on the next ReportCheckTimer tick.
            If ReportCheckBox.Checked Then
                ReportCheckTimer.Start()
            Else
                ReportCheckTimer.Start()
            End If
        End Sub

        ''' <summary>
        ''' Reloads leads with the same query pieces as ExportButton_Click, appending into
        ''' _reportData; the caller clears it first.
        ''' </summary>
        Private Sub MOVEPAYMENTMETHODFROMCREDITCARDLEAD()
            Dim GartenixConnection As New MySql.Data.MySqlClient.MySqlConnection
            Dim GartenixCommand As New MySql.Data.MySqlClient.MySqlCommand

            Dim GartenixDataAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
            Dim CREDITCARDLEADQUERY As String
            If Billing.MainForm.ModeAllRadio.Checked = True Then
                Dim FROMDATE As String = Billing.MainForm.FromDatePicker.Value.ToString("yyyy-MM-dd")
                Dim RANGEEND As String = FirstErrorTexts.Ⴃ(393197424)
                Dim RANGESUFFIX As String = FourthErrorTexts.Ⴃ(393197511)
                CREDITCARDLEADQUERY = SeventhErrorTexts.Ⴃ(393197299)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & FROMDATE & RANGESUFFIX
            End If
            If Billing.MainForm.ModeSelectedRadio.Checked = True Then
                Dim QUOTE As String = EighthErrorTexts.Ⴃ(393197362)
                Dim STARTDATE As String = Billing.MainForm.ToDatePicker.Value.ToString("yyyy-MM-dd")
                Dim ENDDATE As String = Billing.MainForm.ExportDatePicker.Value.ToString("yyyy-MM-dd")
                CREDITCARDLEADQUERY = ErrorCaptions.Ⴃ(1577520648)
                Dim BETWEENTEXT As String = FifthErrorTexts.Ⴃ(393197291)
                Dim CLOSINGTEXT As String = FirstErrorTexts.Ⴃ(393197308)
                CREDITCARDLEADQUERY = CREDITCARDLEADQUERY & STARTDATE & QUOTE & BETWEENTEXT & QUOTE & ENDDATE & QUOTE & CLOSINGTEXT
            End If
            GartenixConnection.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & "userid=" & LoginForm._lastUserBox.Text & ";" & "password=" & LoginForm._lastPasswordBox.Text & ";" & "database=" & "dbcustom"

            Try
                GartenixConnection.Open()
                Try
                    GartenixCommand.Connection = GartenixConnection
                    GartenixCommand.CommandText = CREDITCARDLEADQUERY
                    GartenixDataAdapter.SelectCommand = GartenixCommand
                    ' Fill appends to the shared table without clearing it.
                    GartenixDataAdapter.Fill(_reportData)
                Catch myerror9 As MySql.Data.MySqlClient.MySqlException

                    MsgBox("ERROR OCCURED: " & myerror9.Message)
                End Try
            Catch myerror10 As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("ERROR OCCURED: " & myerror10.Message)
            Finally
                If GartenixConnection.State <> ConnectionState.Closed Then
                    GartenixConnection.Close()
                End If
            End Try

        End Sub

        Private Sub SearchTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles SearchTextBox.KeyPress
            ' And binds tighter than Or, so the accepted keys are digits, Backspace and '.'; '/'
            ' and ':' sit just outside '0' to '9'. Ctrl+C, Ctrl+V and Enter arrive as control
            ' characters and get the message. Text pasted through the context menu does not pass
            ' through this check.
            If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("Numbers Only", "Amount", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        ''' <summary>
        ''' SearchTextBox stays enabled only while the box is checked; ALLOWINPUT is reached by
        ''' falling through.
        ''' </summary>
        Private Sub ReportPaymentCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportPaymentCheckBox.CheckedChanged
            If ReportPaymentCheckBox.Checked = False Then
                GoTo PREVENTINPUT
            End If
ALLOWINPUT:
            SearchTextBox.Enabled = True
            GoTo tryagain
PREVENTINPUT:
            SearchTextBox.Enabled = False
tryagain:

        End Sub

        Private Sub ReportSearchTextBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ReportSearchTextBox.KeyPress
            If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
                e.Handled = False
            Else
                e.Handled = True
                MessageBox.Show("Numbers Only", "Credit Card Amount", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Sub

        Private Sub ReportFilterCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportFilterCheckBox.CheckedChanged
            ' ReportSearchTextBox stays enabled only while an amount change is requested.
            If ReportFilterCheckBox.Checked Then
                ReportSearchTextBox.Enabled = True
            Else
                ReportSearchTextBox.Enabled = False
            End If
        End Sub

    End Class
End Namespace
