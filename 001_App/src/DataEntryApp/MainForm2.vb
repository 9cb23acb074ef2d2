Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace DataEntryApp
Partial Public NotInheritable Class MainForm2 'interface used to collect input for posting of payment post

#Region "declarations"

    Public Shared RecordTable As DataTable 'datatable used to hold collection time receipt information for processing
    Public Shared ActiveMode As String 'string used to hold the current post mode
    Public Shared ActiveButton As Button 'reference used to hold control allowing feedback
    Public Shared ActiveTextBox As TextBox 'reference used to hold control allowing feedback

#End Region

    'PRIVATE MODULE USED TO LOAD USER INTERFACE WHEN SCREEN IS CALLED
    Private Sub MainForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'declarations
        Dim conn As New MySqlConnection 'declare connection element
        Dim cmd As New MySqlCommand 'declare command element
        Dim adapter As New MySqlDataAdapter 'declare adapter element
        Dim lookupTable As New DataTable 'declare table element
        Dim recordsTable As New DataTable 'declare table element

        'create gridview formatting to parameters set by user interface
        Dim tableStyle As New DataGridTableStyle
        tableStyle.AlternatingBackColor = Color.GhostWhite
        tableStyle.SelectionBackColor = Color.LightSteelBlue
        tableStyle.AllowSorting = False

        'set gridview column references and properties
        Dim column1 As New DataGridTextBoxColumn
        column1.MappingName = LookupTables4.GetString(393199376)
        column1.HeaderText = StringTables.GetString(1577520346)
        column1.Width = 135
        column1.NullText = LookupTables.GetString(393197369)
        column1.Alignment = HorizontalAlignment.Left
        column1.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column1)

        Dim column2 As New DataGridTextBoxColumn
        column2.MappingName = LookupTables.GetString(393195980)
        column2.HeaderText = StringTable.GetString(393195831)
        column2.Width = 125
        column2.NullText = LookupTables5.GetString(393197341)
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column2)

        Dim column3 As New DataGridTextBoxColumn
        column3.MappingName = LookupTables5.GetString(393196982)
        column3.HeaderText = LookupTables3.GetString(393196966)
        column3.Width = 120
        column3.NullText = StringTables.GetString(1577521140)
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column3)

        Dim column4 As New DataGridTextBoxColumn
        column4.MappingName = StringTables.GetString(1577521071)
        column4.HeaderText = Lexicon.GetString(393197183)
        column4.Width = 110
        column4.NullText = LookupTables6.GetString(393197354)
        column4.Alignment = HorizontalAlignment.Left
        column4.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column4)

        Dim column5 As New DataGridTextBoxColumn
        column5.MappingName = LookupTables6.GetString(393195953)
        column5.HeaderText = LookupTables2.GetString(393196189)
        column5.Width = 120
        column5.NullText = StringTable.GetString(393197363)
        column5.Alignment = HorizontalAlignment.Left
        column5.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column5)

        Dim column6 As New DataGridTextBoxColumn
        column6.MappingName = StringTable.GetString(393196280)
        column6.HeaderText = LookupTables4.GetString(393196485)
        column6.Width = 150
        column6.NullText = Lexicon.GetString(393197374)
        column6.Alignment = HorizontalAlignment.Left
        column6.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column6)

        Dim column17 As New DataGridTextBoxColumn
        column17.MappingName = Lexicon.GetString(393196854)
        column17.HeaderText = LookupTables.GetString(393195744)
        column17.Width = 150
        column17.NullText = LookupTables4.GetString(393197363)
        column17.Alignment = HorizontalAlignment.Left
        column17.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column17)

        Dim column7 As New DataGridTextBoxColumn
        column7.MappingName = LookupTables4.GetString(393196102)
        column7.HeaderText = StringTables.GetString(1577519833)
        column7.Width = 180
        column7.NullText = LookupTables.GetString(393197369)
        column7.Alignment = HorizontalAlignment.Left
        column7.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column7)

        Dim column8 As New DataGridTextBoxColumn
        column8.MappingName = LookupTables.GetString(393197168)
        column8.HeaderText = StringTable.GetString(393195663)
        column8.Width = 120
        column8.NullText = LookupTables5.GetString(393197341)
        column8.Alignment = HorizontalAlignment.Left
        column8.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column8)
        column8.Format = StringTables.GetString(1577520615)

        Dim column9 As New DataGridTextBoxColumn
        column9.MappingName = LookupTables3.GetString(393196652)
        column9.HeaderText = LookupTables7.GetString(393195667)
        column9.Width = 150
        column9.NullText = LookupTables2.GetString(393197357)
        column9.Alignment = HorizontalAlignment.Left
        column9.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column9)

        Dim column10 As New DataGridTextBoxColumn
        column10.MappingName = LookupTables2.GetString(393195996)
        column10.HeaderText = LookupTables5.GetString(393196530)
        column10.Width = 130
        column10.NullText = LookupTables7.GetString(393197369)
        column10.Alignment = HorizontalAlignment.Left
        column10.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column10)

        Dim column12 As New DataGridTextBoxColumn
        column12.MappingName = LookupTables7.GetString(393195666)
        column12.HeaderText = LookupTables6.GetString(393196454)
        column12.Width = 110
        column12.NullText = LookupTables.GetString(393197369)
        column12.Alignment = HorizontalAlignment.Left
        column12.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column12)

        Dim column13 As New DataGridTextBoxColumn
        column13.MappingName = LookupTables.GetString(393195751)
        column13.HeaderText = StringTable.GetString(393196061)
        column13.Width = 110
        column13.NullText = LookupTables5.GetString(393197341)
        column13.Alignment = HorizontalAlignment.Left
        column13.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column13)

        Dim column14 As New DataGridTextBoxColumn
        column14.MappingName = LookupTables5.GetString(393195738)
        column14.HeaderText = LookupTables3.GetString(393196220)
        column14.Width = 170
        column14.NullText = LookupTables6.GetString(393197354)
        column14.Alignment = HorizontalAlignment.Left
        column14.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column14)

        Dim column15 As New DataGridTextBoxColumn
        column15.MappingName = LookupTables6.GetString(393196984)
        column15.HeaderText = LookupTables2.GetString(393195743)
        column15.Width = 140
        column15.NullText = LookupTables3.GetString(393197369)
        column15.Alignment = HorizontalAlignment.Left
        column15.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column15)

        Dim column16 As New DataGridTextBoxColumn
        column16.MappingName = LookupTables3.GetString(393196788)
        column16.HeaderText = LookupTables7.GetString(393196796)
        column16.Width = 150
        column16.NullText = LookupTables2.GetString(393197357)
        column16.Alignment = HorizontalAlignment.Left
        column16.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column16)

        Dim column18 As New DataGridTextBoxColumn
        column18.MappingName = LookupTables2.GetString(393196853)
        column18.HeaderText = LookupTables5.GetString(393196347)
        column18.Width = 150
        column18.NullText = LookupTables7.GetString(393197369)
        column18.Alignment = HorizontalAlignment.Left
        column18.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column18)

        Dim column19 As New DataGridTextBoxColumn
        column19.MappingName = LookupTables7.GetString(393196509)
        column19.HeaderText = LookupTables6.GetString(393196727)
        column19.Width = 170
        column19.NullText = LookupTables5.GetString(393197341)
        column19.Alignment = HorizontalAlignment.Left
        column19.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column19)

        Dim column20 As New DataGridTextBoxColumn
        column20.MappingName = LookupTables5.GetString(393197063)
        column20.HeaderText = LookupTables3.GetString(393195742)
        column20.Width = 180
        column20.NullText = LookupTables6.GetString(393197354)
        column20.Alignment = HorizontalAlignment.Left
        column20.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column20)

        Dim column21 As New DataGridTextBoxColumn
        column21.MappingName = LookupTables6.GetString(393195775)
        column21.HeaderText = LookupTables2.GetString(393196161)
        column21.Width = 180
        column21.NullText = LookupTables3.GetString(393197369)
        column21.Alignment = HorizontalAlignment.Left
        column21.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column21)

        Dim column22 As New DataGridTextBoxColumn
        column22.MappingName = LookupTables3.GetString(393195741)
        column22.HeaderText = LookupTables7.GetString(393195665)
        column22.Width = 180
        column22.NullText = LookupTables2.GetString(393197357)
        column22.Alignment = HorizontalAlignment.Left
        column22.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column22)

        Dim column23 As New DataGridTextBoxColumn
        column23.MappingName = LookupTables2.GetString(393195742)
        column23.HeaderText = LookupTables5.GetString(393195737)
        column23.Width = 130
        column23.NullText = LookupTables7.GetString(393197369)
        column23.Alignment = HorizontalAlignment.Left
        column23.ReadOnly = True
        tableStyle.GridColumnStyles.Add(column23)

        'set gridview table style from custom tablestyle created above
        RecordsGrid.TableStyles.Add(tableStyle)

        'set sql call to fill datatable using mysql transaction
        Dim SqlText As String = LookupTables7.GetString(393197511)
        Dim sqlLookup As String = LookupTables4.GetString(393199383)
        Dim sqlRecords As String = LookupTables2.GetString(393195741)

        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        Try
            conn.Open()

            Try

                cmd.Connection = conn
                cmd.CommandText = sqlLookup
                adapter.SelectCommand = cmd
                adapter.Fill(lookupTable)

                cmd.Connection = conn
                cmd.CommandText = sqlRecords
                adapter.SelectCommand = cmd
                adapter.Fill(recordsTable)

            Catch ex As MySqlException
                MsgBox(LookupTables4.GetString(393197355) & ex.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(LookupTables7.GetString(393197361) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

        'fill gridview
        RecordsGrid.DataSource = recordsTable

        'set id and balance references to gridview values
        RecordTable = recordsTable
        IdBox.DataBindings.Add(New Binding(LookupTables.GetString(393197328), recordsTable, LookupTables7.GetString(393197390)))
        CurrentBalanceBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), recordsTable, LookupTables.GetString(393197168)))

        'set combobox values used for processing
        CategoryComboBox.DataSource = lookupTable
        CategoryComboBox.DisplayMember = LookupTables5.GetString(393196581)
        CategoryComboBox.ValueMember = LookupTables6.GetString(393196441)
        ProductComboBox.DataSource = lookupTable
        ProductComboBox.DisplayMember = LookupTables7.GetString(393197105)
        ProductComboBox.ValueMember = LookupTables5.GetString(393196581)

    End Sub

    'PRIVATE MODULE USED TO CLOSE THE SCREEN
    Private Sub ImageActionButton_Click() Handles ImageActionButton.Click
        Me.Hide()
    End Sub

    'PRIVATE MODULE USED TO START THE SUB CATEGORY LOAD WHEN THE SELECTION CHANGES
    Private Sub ProductComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductComboBox.SelectedIndexChanged
        LoadTimer.Start() 'start feedback gui interval
    End Sub

    Private Sub LoadTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LoadTimer.Tick

        LoadTimer.Stop()
        BatchForApay()

    End Sub

    'PRIVATE MODULE USED TO LOAD SUB CATEGORY VALUES FOR THE SELECTED PRODUCT
    Private Sub BatchForApay()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim subTable As New DataTable
        conn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        Dim sqlTail As String = LookupTables5.GetString(393197369)
        Dim sqlQuery As String = LookupTables.GetString(393195750)
        sqlQuery = sqlQuery + ProductComboBox.SelectedValue + sqlTail + StringTable.GetString(393195662)
        sqlQuery = sqlQuery
        conn.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = sqlQuery
                adapter.SelectCommand = cmd
                adapter.Fill(subTable)
                SubCategoryComboBox.DataSource = subTable
                SubCategoryComboBox.DisplayMember = Lexicon.GetString(393196615)
                SubCategoryComboBox.ValueMember = LookupTables4.GetString(393196765)

            Catch ex As MySqlException
                MsgBox(StringTable.GetString(393197361) & ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED IF RADIO BUTTON SELECTION ANY CHANGE OCCURS 
    Private Sub FirstOptionRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstOptionRadio.CheckedChanged

        If FirstOptionRadio.Checked = True Then
            CategoryComboBox.Enabled = True
        Else : CategoryComboBox.Enabled = False
        End If

    End Sub

    'PRIVATE MODULE USED IF RADIO BUTTON SELECTION ANY CHANGE OCCURS 
    Private Sub SecondOptionRadio_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondOptionRadio.CheckedChanged

        If SecondOptionRadio.Checked = True Then
            ProductComboBox.Enabled = True
            SubCategoryComboBox.Enabled = True
        Else
            ProductComboBox.Enabled = False
            SubCategoryComboBox.Enabled = False
        End If

    End Sub

    'PRIVATE MODULE USED TO CALL PROCESS FOR POST CHECKS OR ALL CASH DEPENDING ON OPERATOR INPUT
    Private Sub ReloadButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReloadButton.Click
        '-----------------------------------------------------------------------------------------------
        'set value for current post
        ActiveMode = LookupTables2.GetString(393197337)
        '-----------------------------------------------------------------------------------------------
        If FirstOptionRadio.Checked = True Then ListingByCheck() 'check post module call
        If SecondOptionRadio.Checked = True Then ListingByCash() 'cash post module call

    End Sub

    'PRIVATE MODULE USED TO LOAD CASH PAYMENTS FOR THE SELECTED PRODUCT AND SUB CATEGORY
    Private Sub ListingByCash()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        'CLEAR VB DATASET USED TO POPULATE GRID
        RecordTable.Clear()

        Dim PaymentsClause As String = LookupTables.GetString(393196730)
        Dim strupdatescaid As String = StringTables.GetString(1577521026)
        Dim strupdatecotypea As String = LookupTables5.GetString(393195791)
        Dim sqlQuery As String = LookupTables.GetString(393196958)
        Dim CurrentActivity As String = LookupTables7.GetString(393196942)
        sqlQuery = sqlQuery + ProductComboBox.SelectedValue + strupdatescaid + CurrentActivity + SubCategoryComboBox.SelectedValue + strupdatescaid + PaymentsClause

        'INITIALIZE SQL CONNECTION DEFINING VARIABLE
        conn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        Try

            conn.Open() 'open the current active mysql connection

            Try

                '=========================================================
                ' This part of the module will be used to pass the stored transaction to mysql
                cmd.Connection = conn
                cmd.CommandText = sqlQuery
                adapter.SelectCommand = cmd
                adapter.Fill(RecordTable)
                '=========================================================

            Catch ex As MySqlException
                MsgBox(LookupTables2.GetString(393197373) & ex.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close() 'close the mysql connection
        End Try

        RefreshRecordCount()

    End Sub

    'PRIVATE MODULE USED TO LOAD CHECK PAYMENTS FOR THE SELECTED CATEGORY
    Private Sub ListingByCheck()

        Dim conn As New MySqlConnection 'create new mysql connection object
        Dim cmd As New MySqlCommand 'create new mysql command object
        Dim adapter As New MySqlDataAdapter 'create new mysql adapter object
        'CLEAR VB DATASET USED TO POPULATE GRID
        RecordTable.Clear()

        Dim PaymentsClause As String = LookupTables2.GetString(393197436)
        Dim strupdatescaid As String = LookupTables7.GetString(393197061)
        Dim strupdatecotypea As String = LookupTables4.GetString(393199382)
        Dim sqlQuery As String = LookupTables2.GetString(393195740)
        sqlQuery = sqlQuery + CategoryComboBox.SelectedValue + PaymentsClause + strupdatecotypea

        'INITIALIZE SQL CONNECTION DEFINING VARIABLE
        conn.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text & StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)

        Try

            conn.Open() 'open the current active mysql connection

            Try
                '=========================================================
                ' This part of the module will be used to pass the stored transaction to mysql
                cmd.Connection = conn
                cmd.CommandText = sqlQuery
                adapter.SelectCommand = cmd
                adapter.Fill(RecordTable)
                '=========================================================

            Catch ex As MySqlException
                MsgBox(LookupTables3.GetString(393197363) & ex.Message)
            End Try

        Catch ex As MySqlException
            MessageBox.Show(Lexicon.GetString(393197362) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close() 'close the mysql connection
        End Try

        RefreshRecordCount()

    End Sub

    'MODULE USED TO CALCULATE RECEIPT COUNT
    Public Sub RefreshRecordCount()
        TitleLabel.Text = Me.BindingContext(RecordTable).Count.ToString & LookupTables6.GetString(393196957)
    End Sub

    'PRIVATE MODULE USED TO REMOVE THE SELECTED RECEIPT FROM THE GRID
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        Dim rowCount As Integer = Me.BindingContext(RecordTable).Count
        If rowCount > 0 Then 'check if gridview has rows
            Dim currentCell As DataGridCell = RecordsGrid.CurrentCell 'get current gridview cell
            Dim rowNumber As Integer = currentCell.RowNumber 'get selected cell rownumber
            RecordTable.Rows.RemoveAt(rowNumber) 'remove selected row from the gridview
        End If
        RefreshRecordCount()

    End Sub

    'PRIVATE MODULE USED TO POP DATA ENTRY SCREEN TO APPEND INFORMATION
    Private Sub OpenEditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEditButton.Click

        ActiveButton = ReloadButton
        ActiveTextBox = FireBox

        Dim editForm As New DebtEntryForm
        editForm.ShowInTaskbar = False

        editForm.ShowDialog()

    End Sub

    'PRIVATE MODULE USED TO CALL ACTIVATE FEEDBACK
    Private Sub FireBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FireBox.TextChanged
        If FireBox.Text = Lexicon.GetString(393197553) Then

            MessageLabel.Visible = True 'show feedback label

            CalculateButton.Enabled = False 'disable total button
            DeleteButton.Enabled = False 'disable remove button
            ReloadButton.Enabled = False 'disable reload button
            OpenEditButton.Enabled = False 'disable data entry button

            ProgressTimer.Start() 'start feedback timer

        End If

        'restore default value to fire box
        FireBox.Text = StringTable.GetString(393197363)
    End Sub

    Private Sub ProgressTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProgressTimer.Tick

        ProgressTimer.Stop()
        RecieptProcessor()

    End Sub

    'PRIVATE MODULE USED TO GET DATA FROM DATASET AND FLOW IT TO PROCESSING UTILITY
    Private Sub RecieptProcessor()
        Dim recordCount, totalRows, lastRow As Integer 'define counter values
        Dim rowIndex As Integer
        '------------------------------------------------------------------------------------------------------------
        'populate declared variables with portions of data picked up from the parent dataset
        recordCount = Me.BindingContext(RecordTable).Count

        'this part of the module only runs if the number of rows in the collections masters dataset
        'counts no data the first thing the system will check when called into process

        If recordCount = 0 Then
            'if the above proves true hence no data found a messagebox pops to inform the user
            MessageBox.Show(Lexicon.GetString(393195749), LookupTables5.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)

            MessageLabel.Visible = False
            CalculateButton.Enabled = True 'enable total button
            DeleteButton.Enabled = True 'enable remove button
            ReloadButton.Enabled = True 'enable reload button
            OpenEditButton.Enabled = True 'enable data entry button
            Exit Sub 'set up an exit command to get out of that part of the module if data is empty 
        End If
        '------------------------------------------------------------------------------------------------------------

        '------------------------------------------------------------------------------------------------------------
        'clear values from earlier activities using process in progress bar
        ProgressIndicator.Maximum = recordCount 'how many data values got loaded in from the parent table
        ProgressIndicator.Value = 0 'set it to zero before starting posting from datagrid
        RecordsGrid.CurrentRowIndex = 0 'where the pointer is pointing in the current row
        RecordsGrid.Select(0) 'select current row
        '-------------------------------------------------------------------------------------------------------------

        Dim rowTotal As Integer = Me.BindingContext(RecordTable).Count

        totalRows = CInt(rowTotal.ToString)
        lastRow = totalRows
        For rowIndex = 1 To lastRow

            If DebtEntryForm.LookupKeyOne = LookupTables6.GetString(393197430) Then PostSelectedValues()
            If DebtEntryForm.LookupKeyTwo = LookupTables7.GetString(393197412) Then PostFirstTextValue()
            If DebtEntryForm.LookupKeyThree = LookupTables3.GetString(393197334) Then PostSecondTextValue()
            If DebtEntryForm.LookupKeyFour = LookupTables5.GetString(393197333) Then PostSharedTextI()
            If DebtEntryForm.LookupKeyFive = LookupTables2.GetString(393197337) Then PostFourthTextValue()
            If DebtEntryForm.LookupKeySix = LookupTables6.GetString(393197430) Then PostFifthTextValue()
            If DebtEntryForm.LookupKeySeven = LookupTables7.GetString(393197412) Then PostSharedTextO()
            If DebtEntryForm.LookupKeyEight = LookupTables3.GetString(393197334) Then PostSeventhTextValue()
            If DebtEntryForm.LookupKeyNine = LookupTables5.GetString(393197333) Then PostEighthTextValue()
            If DebtEntryForm.LookupKeyTen = LookupTables2.GetString(393197337) Then PostTextDetails()
            If DebtEntryForm.LookupKeyEleven = LookupTables6.GetString(393197430) Then PostSharedTextAA()
            If DebtEntryForm.LookupKeyTwelve = LookupTables7.GetString(393197412) Then PostFourteenthTextValue()
            If DebtEntryForm.LookupKeyThirteen = LookupTables3.GetString(393197334) Then RunSecondaryPosts()
            If DebtEntryForm.LookupKeyFourteen = LookupTables5.GetString(393197333) Then RunConditionalPosts()

            MoveNextRecord()

            'ADVANCE PROGRESS
            ProgressIndicator.Value = ProgressIndicator.Value + 1
            Application.DoEvents() 'let the window refresh
        Next

        'CLEAR PROGRESS STATISTICS AFTER COMPLETION
        ProgressIndicator.Value = 0
        RecordsGrid.CurrentRowIndex = 0
        RecordsGrid.Select(0)
        MessageLabel.Visible = False
        CalculateButton.Enabled = True
        DeleteButton.Enabled = True
        ReloadButton.Enabled = True
        OpenEditButton.Enabled = True
        ReloadButton.PerformClick()
        DebtEntryForm.LookupKeyOne = LookupTables5.GetString(393197341)
        DebtEntryForm.FirstSelectedValue = LookupTables5.GetString(393197341)
        DebtEntryForm.SecondSelectedValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyTwo = LookupTables5.GetString(393197341)
        DebtEntryForm.FirstTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyThree = LookupTables5.GetString(393197341)
        DebtEntryForm.SecondTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyFour = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextI = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyFive = LookupTables5.GetString(393197341)
        DebtEntryForm.FourthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeySix = LookupTables5.GetString(393197341)
        DebtEntryForm.FifthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeySeven = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextO = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyEight = LookupTables5.GetString(393197341)
        DebtEntryForm.SeventhTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyNine = LookupTables5.GetString(393197341)
        DebtEntryForm.EighthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyTen = LookupTables5.GetString(393197341)
        DebtEntryForm.NinthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextV = LookupTables5.GetString(393197341)
        DebtEntryForm.EleventhTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextX = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextY = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyEleven = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextAA = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyTwelve = LookupTables5.GetString(393197341)
        DebtEntryForm.FourteenthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.LookupKeyFourteen = LookupTables5.GetString(393197341)
        DebtEntryForm.FifteenthTextValue = LookupTables5.GetString(393197341)
        DebtEntryForm.SharedTextAG = LookupTables5.GetString(393197341)
        MessageBox.Show(LookupTables5.GetString(393195736), Lexicon.GetString(393195809), MessageBoxButtons.OK, MessageBoxIcon.Information)

    End Sub

    'PRIVATE MODULE USED TO MOVE TO THE NEXT RECORD
    Private Sub MoveNextRecord()
        Me.BindingContext(RecordTable).Position = Me.BindingContext(RecordTable).Position + 1
    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSelectedValuesByType()
        Dim conn As New MySqlConnection

        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)

        cmd.Connection = conn

        Dim SqlText As String = LookupTables7.GetString(393197511)
        Dim sqlQuery As String

        If DebtEntryForm.SharedTextAG = Lexicon.GetString(393195757) Then sqlQuery = LookupTables3.GetString(393195740) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText
        If DebtEntryForm.SharedTextAG = StringTable.GetString(393195670) Then sqlQuery = LookupTables6.GetString(393195774) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText

        Try
            conn.Open()

            cmd.CommandText = sqlQuery

            cmd.Parameters.Add(LookupTables2.GetString(393196966), IdBox.Text)
            cmd.Parameters.Add(LookupTables6.GetString(393196978), DebtEntryForm.FirstSelectedValue)
            cmd.Parameters.Add(LookupTables2.GetString(393196962), DebtEntryForm.SecondSelectedValue)

            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(StringTable.GetString(393197426) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostTextDetailsByType()
        Dim conn As New MySqlConnection

        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables2.GetString(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        cmd.Connection = conn

        Dim SqlText As String = Lexicon.GetString(393197510)
        Dim sqlQuery As String

        If DebtEntryForm.SharedTextAG = LookupTables6.GetString(393195771) Then sqlQuery = StringTables.GetString(1577519142) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText
        If DebtEntryForm.SharedTextAG = LookupTables5.GetString(393195744) Then sqlQuery = LookupTables.GetString(393195749) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText

        Try
            conn.Open()

            cmd.CommandText = sqlQuery

            cmd.Parameters.Add(StringTable.GetString(393197022), IdBox.Text)
            cmd.Parameters.Add(LookupTables.GetString(393196977), DebtEntryForm.NinthTextValue)
            cmd.Parameters.Add(StringTable.GetString(393197165), DebtEntryForm.SharedTextV)
            cmd.Parameters.Add(LookupTables4.GetString(393196946), DebtEntryForm.EleventhTextValue)
            cmd.Parameters.Add(StringTables.GetString(1577519532), DebtEntryForm.SharedTextX)
            cmd.Parameters.Add(Lexicon.GetString(393196203), DebtEntryForm.SharedTextY)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox(LookupTables6.GetString(393197393) & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then conn.Close()

        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostEighthTextValueByType()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        cmd.Connection = conn

        Dim SqlText As String = LookupTables6.GetString(393197362)
        Dim sqlQuery As String

        If DebtEntryForm.SharedTextAG = LookupTables.GetString(393195748) Then sqlQuery = LookupTables7.GetString(393195664) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText
        If DebtEntryForm.SharedTextAG = LookupTables4.GetString(393199389) Then sqlQuery = LookupTables2.GetString(393195731) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText

        Try

            conn.Open()
            cmd.CommandText = sqlQuery

            cmd.Parameters.Add(LookupTables5.GetString(393197085), IdBox.Text)
            cmd.Parameters.Add(LookupTables2.GetString(393196961), DebtEntryForm.EighthTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox(StringTable.GetString(393197426) & ex.Message)

        Finally

            If conn.State <> ConnectionState.Closed Then conn.Close()

        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSeventhTextValueByType()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        cmd.Connection = conn

        Dim SqlText As String = LookupTables.GetString(393197329)
        Dim sqlQuery As String

        If DebtEntryForm.SharedTextAG = LookupTables2.GetString(393195730) Then sqlQuery = Lexicon.GetString(393195748) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText
        If DebtEntryForm.SharedTextAG = LookupTables3.GetString(393195748) Then sqlQuery = StringTable.GetString(393195661) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText

        Try
            conn.Open()
            cmd.CommandText = sqlQuery
            cmd.Parameters.Add(LookupTables4.GetString(393196603), IdBox.Text)
            cmd.Parameters.Add(StringTable.GetString(393196978), DebtEntryForm.SeventhTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables5.GetString(393197373) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSecondTextValueByType()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)

        cmd.Connection = conn

        Dim SqlText As String = LookupTables2.GetString(393197436)
        Dim sqlQuery As String

        If DebtEntryForm.SharedTextAG = StringTable.GetString(393195660) Then sqlQuery = LookupTables6.GetString(393195773) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText
        If DebtEntryForm.SharedTextAG = StringTables.GetString(1577519143) Then sqlQuery = LookupTables5.GetString(393195743) : sqlQuery = sqlQuery + DebtEntryForm.FifteenthTextValue + SqlText

        Try
            conn.Open()
            cmd.CommandText = sqlQuery
            cmd.Parameters.Add(LookupTables3.GetString(393196861), IdBox.Text)
            cmd.Parameters.Add(LookupTables5.GetString(393197276), DebtEntryForm.SecondTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables4.GetString(393197312) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL THE POSTING UTILITIES SELECTED BY POST TYPE
    Private Sub RunConditionalPosts()

        If DebtEntryForm.LookupKeyThree = LookupTables2.GetString(393197337) Then PostSecondTextValueByType()
        If DebtEntryForm.LookupKeyEight = LookupTables6.GetString(393197430) Then PostSeventhTextValueByType()
        If DebtEntryForm.LookupKeyNine = LookupTables7.GetString(393197412) Then PostEighthTextValueByType()
        If DebtEntryForm.LookupKeyTen = LookupTables3.GetString(393197334) Then PostTextDetailsByType()
        If DebtEntryForm.LookupKeyOne = LookupTables5.GetString(393197333) Then PostSelectedValuesByType()

    End Sub

    'PRIVATE MODULE USED TO CALL THE SECONDARY POSTING UTILITIES
    Private Sub RunSecondaryPosts()

        If DebtEntryForm.LookupKeyThree = StringTable.GetString(393197437) Then PostSecondTextValueAlt()
        If DebtEntryForm.LookupKeyEight = LookupTables.GetString(393197322) Then PostSeventhTextValueAlt()
        If DebtEntryForm.LookupKeyNine = Lexicon.GetString(393197401) Then PostEighthTextValueAlt()
        If DebtEntryForm.LookupKeyTen = StringTables.GetString(1577521144) Then PostTextDetailsAlt()
        If DebtEntryForm.LookupKeyOne = LookupTables4.GetString(393197418) Then PostSelectedValuesAlt()

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSelectedValuesAlt()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text & StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)
        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables2.GetString(393195729)
            cmd.Parameters.Add(LookupTables7.GetString(393196819), IdBox.Text)
            cmd.Parameters.Add(LookupTables3.GetString(393196980), DebtEntryForm.FirstSelectedValue)
            cmd.Parameters.Add(LookupTables7.GetString(393196963), DebtEntryForm.SecondSelectedValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables7.GetString(393197175) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostTextDetailsAlt()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = Lexicon.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)
        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = StringTable.GetString(393195651)
            cmd.Parameters.Add(Lexicon.GetString(393197163), IdBox.Text)
            cmd.Parameters.Add(StringTables.GetString(1577519136), DebtEntryForm.NinthTextValue)
            cmd.Parameters.Add(Lexicon.GetString(393196975), DebtEntryForm.SharedTextV)
            cmd.Parameters.Add(LookupTables.GetString(393197167), DebtEntryForm.EleventhTextValue)
            cmd.Parameters.Add(StringTable.GetString(393196976), DebtEntryForm.SharedTextX)
            cmd.Parameters.Add(LookupTables4.GetString(393199379), DebtEntryForm.SharedTextY)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables4.GetString(393197312) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostEighthTextValueAlt()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables5.GetString(393195742)
            cmd.Parameters.Add(LookupTables6.GetString(393197020), IdBox.Text)
            cmd.Parameters.Add(LookupTables7.GetString(393196962), DebtEntryForm.EighthTextValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables7.GetString(393197175) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSeventhTextValueAlt()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)

        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables4.GetString(393199381)
            cmd.Parameters.Add(LookupTables.GetString(393197274), IdBox.Text)
            cmd.Parameters.Add(Lexicon.GetString(393195801), DebtEntryForm.SeventhTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(Lexicon.GetString(393197557) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSecondTextValueAlt()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables2.GetString(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables3.GetString(393195731)
            cmd.Parameters.Add(LookupTables2.GetString(393196966), IdBox.Text)
            cmd.Parameters.Add(LookupTables6.GetString(393196032), DebtEntryForm.SecondTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables6.GetString(393197393) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostFourteenthTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = StringTables.GetString(1577519137)
            cmd.Parameters.Add(StringTable.GetString(393197384), IdBox.Text)
            cmd.Parameters.Add(LookupTables.GetString(393195855), DebtEntryForm.FourteenthTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables.GetString(393197384) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSharedTextAA()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables7.GetString(393195671)
            cmd.Parameters.Add(LookupTables5.GetString(393197194), IdBox.Text)
            cmd.Parameters.Add(LookupTables2.GetString(393195831), DebtEntryForm.SharedTextAA)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables2.GetString(393197394) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostTextDetails()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = Lexicon.GetString(393195739)
            cmd.Parameters.Add(LookupTables4.GetString(393197354), IdBox.Text)
            cmd.Parameters.Add(StringTable.GetString(393196154), DebtEntryForm.NinthTextValue)
            cmd.Parameters.Add(LookupTables4.GetString(393199380), DebtEntryForm.SharedTextV)
            cmd.Parameters.Add(StringTables.GetString(1577520496), DebtEntryForm.EleventhTextValue)
            cmd.Parameters.Add(Lexicon.GetString(393197166), DebtEntryForm.SharedTextX)
            cmd.Parameters.Add(LookupTables.GetString(393196970), DebtEntryForm.SharedTextY)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables.GetString(393197384) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostEighthTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables3.GetString(393197404) & App.Controls.LoginForm._lastServerBox.Text & LookupTables.GetString(393197431) & App.Controls.LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables6.GetString(393195772)
            cmd.Parameters.Add(LookupTables3.GetString(393197322), IdBox.Text)
            cmd.Parameters.Add(LookupTables5.GetString(393196135), DebtEntryForm.EighthTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables5.GetString(393197373) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSeventhTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = StringTables.GetString(1577521052) & App.Controls.LoginForm._lastServerBox.Text & LookupTables2.GetString(393197433) & App.Controls.LoginForm._lastUserBox.Text & LookupTables2.GetString(393197432) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables2.GetString(393197439)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables.GetString(393195739)
            cmd.Parameters.Add(StringTables.GetString(1577520766), IdBox.Text)
            cmd.Parameters.Add(LookupTables4.GetString(393197176), DebtEntryForm.SeventhTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables4.GetString(393197312) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSharedTextO()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables7.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & StringTable.GetString(393197374) & App.Controls.LoginForm._lastUserBox.Text & StringTable.GetString(393197373) & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)
        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables2.GetString(393195728)
            cmd.Parameters.Add(LookupTables7.GetString(393197398), IdBox.Text)
            cmd.Parameters.Add(LookupTables3.GetString(393195730), DebtEntryForm.SharedTextO)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables3.GetString(393197368) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostFifthTextValue()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = Lexicon.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & App.Controls.LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)
        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = StringTable.GetString(393195650)
            cmd.Parameters.Add(Lexicon.GetString(393197464), IdBox.Text)
            cmd.Parameters.Add(StringTables.GetString(1577519692), DebtEntryForm.FifthTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(StringTables.GetString(1577521119) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try
    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostFourthTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables5.GetString(393195741)
            cmd.Parameters.Add(LookupTables6.GetString(393197372), IdBox.Text)
            cmd.Parameters.Add(LookupTables7.GetString(393195670), DebtEntryForm.FourthTextValue)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables7.GetString(393197175) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSharedTextI()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)

        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables4.GetString(393199371)
            cmd.Parameters.Add(LookupTables.GetString(393197438), IdBox.Text)
            cmd.Parameters.Add(Lexicon.GetString(393196205), DebtEntryForm.SharedTextI)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(Lexicon.GetString(393197557) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try
    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSecondTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables2.GetString(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        cmd.Connection = conn

        Try
            conn.Open()
            cmd.CommandText = LookupTables3.GetString(393195729)
            cmd.Parameters.Add(LookupTables2.GetString(393197393), IdBox.Text)
            cmd.Parameters.Add(LookupTables6.GetString(393196032), DebtEntryForm.SecondTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables6.GetString(393197393) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostFirstTextValue()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = StringTables.GetString(1577519138)
            cmd.Parameters.Add(StringTable.GetString(393197384), IdBox.Text)
            cmd.Parameters.Add(LookupTables.GetString(393195738), DebtEntryForm.FirstTextValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables.GetString(393197384) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO CALL RECEIPT POSTING UTILITY
    Private Sub PostSelectedValues()

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        conn.ConnectionString = LookupTables5.GetString(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)

        cmd.Connection = conn
        Try
            conn.Open()
            cmd.CommandText = LookupTables7.GetString(393195669)
            cmd.Parameters.Add(LookupTables5.GetString(393197194), IdBox.Text)
            cmd.Parameters.Add(LookupTables2.GetString(393195749), DebtEntryForm.FirstSelectedValue)
            cmd.Parameters.Add(LookupTables5.GetString(393195751), DebtEntryForm.SecondSelectedValue)
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            MsgBox(LookupTables5.GetString(393197373) & ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try

    End Sub

    'PRIVATE MODULE USED TO TOTAL THE BALANCES OF THE LOADED RECEIPTS
    Private Sub CalculateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalculateButton.Click

        Dim recordCount, totalRows, lastRow, rowIndex As Integer
        Dim runningTotal, rowBalance As Double
        Dim formattedTotal As String

        recordCount = Me.BindingContext(RecordTable).Count
        If recordCount = 0 Then
            MessageBox.Show(LookupTables4.GetString(393199370), LookupTables6.GetString(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
            MessageLabel.Visible = False
            Exit Sub
        End If

        'counter to loop process to satisfy progress bar
        ProgressIndicator.Maximum = recordCount
        ProgressIndicator.Value = 0
        RecordsGrid.CurrentRowIndex = 0
        RecordsGrid.Select(0)
        Dim rowTotal As Integer = Me.BindingContext(RecordTable).Count
        totalRows = CInt(rowTotal.ToString)
        lastRow = totalRows
        For rowIndex = 1 To lastRow
            rowBalance = CDbl(CurrentBalanceBox.Text)
            runningTotal += rowBalance
            MoveNextRecord()
            ProgressIndicator.Value = ProgressIndicator.Value + 1
        Next

        ProgressIndicator.Value = 0
        formattedTotal = Format(runningTotal, Lexicon.GetString(393197059))
        HintLabel.Text = StringTables.GetString(1577519139) & formattedTotal
        formattedTotal = LookupTables5.GetString(393197341)

    End Sub

End Class
End Namespace
