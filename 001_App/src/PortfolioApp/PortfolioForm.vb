Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace PortfolioApp
''' <summary>
''' Controls and the accounts table are exposed through Shared fields so code outside this instance
''' can reach them without a reference to the form.
''' </summary>
Public NotInheritable Class PortfolioForm
    ''' <summary>
    ''' Accounts table shared by ReportGrid and the Account* text boxes. Searches clear and refill
    ''' this same object instead of assigning a new table, so the grid, the bindings and
    ''' BindingContext(PortfolioTable) stay attached to it.
    ''' </summary>
    Public Shared PortfolioTable As DataTable
    Public Shared FireField As TextBox
    Public Shared CollectorOption As RadioButton
    Public Shared AllOption As RadioButton


    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

#Region "get portfolio"

    Private Sub PortfolioForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim conforportfolio As New MySqlConnection
        Dim comforPortfolio As New MySqlCommand
        Dim sdaforPortfolio As New MySqlDataAdapter
        Dim dtCollections As New DataTable
        Dim dtPortfolios As New DataTable
        Dim dtAccounts As New DataTable

        'the collections table style
        Dim tsforPortfolios As New DataGridTableStyle
        tsforPortfolios.AlternatingBackColor = Color.GhostWhite
        tsforPortfolios.SelectionBackColor = Color.LightSteelBlue
        Dim comFormat As New DataGridTextBoxColumn
        comFormat.MappingName = ("CollectionName")
        comFormat.HeaderText = ("COLLECTION NAME")
        comFormat.Width = 100
        comFormat.NullText = ("no name")
        comFormat.Alignment = HorizontalAlignment.Left
        comFormat.ReadOnly = False
        tsforPortfolios.GridColumnStyles.Add(comFormat)
        Dim comFormat3 As New DataGridTextBoxColumn
        comFormat3.MappingName = ("assignedto")
        comFormat3.HeaderText = ("ASSIGNED TO")
        comFormat3.Width = 130
        comFormat3.NullText = ("no name")
        comFormat3.Alignment = HorizontalAlignment.Left
        comFormat3.ReadOnly = False
        tsforPortfolios.GridColumnStyles.Add(comFormat3)
        Dim comFormat4 As New DataGridTextBoxColumn
        comFormat4.MappingName = ("manager")
        comFormat4.HeaderText = ("MANAGER")
        comFormat4.Width = 90
        comFormat4.NullText = ("no name")
        comFormat4.Alignment = HorizontalAlignment.Left
        comFormat4.ReadOnly = False
        tsforPortfolios.GridColumnStyles.Add(comFormat4)

        MainGrid.TableStyles.Add(tsforPortfolios)

        'the portfolios table style
        Dim tsforportfolio As New DataGridTableStyle
        tsforportfolio.AlternatingBackColor = Color.GhostWhite
        tsforportfolio.SelectionBackColor = Color.LightSteelBlue
        Dim labFormat As New DataGridTextBoxColumn
        labFormat.MappingName = ("PortfolioID")
        labFormat.HeaderText = ("ID")
        labFormat.Width = 110
        labFormat.NullText = ("no id")
        labFormat.Alignment = HorizontalAlignment.Left
        labFormat.ReadOnly = True
        tsforportfolio.GridColumnStyles.Add(labFormat)
        Dim labFormat2 As New DataGridTextBoxColumn
        labFormat2.MappingName = ("PortfolioName")
        labFormat2.HeaderText = ("NAME")
        labFormat2.Width = 120
        labFormat2.NullText = ("no name")
        labFormat2.Alignment = HorizontalAlignment.Left
        labFormat2.ReadOnly = True
        tsforportfolio.GridColumnStyles.Add(labFormat2)
        Dim labFormat3 As New DataGridTextBoxColumn
        labFormat3.MappingName = ("CollectionName")
        labFormat3.HeaderText = ("COLLECTION")
        labFormat3.Width = 90
        labFormat3.NullText = ("no collection")
        labFormat3.Alignment = HorizontalAlignment.Left
        labFormat3.ReadOnly = True
        tsforportfolio.GridColumnStyles.Add(labFormat3)

        DetailGrid.TableStyles.Add(tsforportfolio)

        'the accounts table style
        Dim tsforaccount As New DataGridTableStyle
        tsforaccount.AlternatingBackColor = Color.GhostWhite
        tsforaccount.SelectionBackColor = Color.LightSteelBlue
        ' Sorting is off so the grid keeps the ORDER BY of the query, since the batch loops walk
        ' the rows by position.
        tsforaccount.AllowSorting = False
        Dim laFormat As New DataGridTextBoxColumn
        laFormat.MappingName = ("AccountNumber")
        laFormat.HeaderText = ("NUMBER")
        laFormat.Width = 100
        laFormat.NullText = ("0")
        laFormat.Alignment = HorizontalAlignment.Left
        laFormat.ReadOnly = True
        tsforaccount.GridColumnStyles.Add(laFormat)
        Dim laFormat3 As New DataGridTextBoxColumn
        laFormat3.MappingName = ("PhoneNumber")
        laFormat3.HeaderText = ("TELEPHONE")
        laFormat3.Width = 95
        laFormat3.NullText = ("no name")
        ' Format applies only when PhoneNumber arrives as a numeric type, so 5551234567 shows as
        ' (555) 123-4567. A text column is shown as stored.
        laFormat3.Format = ("(000) 000-0000")
        laFormat3.Alignment = HorizontalAlignment.Left
        laFormat3.ReadOnly = True
        tsforaccount.GridColumnStyles.Add(laFormat3)
        Dim laFormat4 As New DataGridTextBoxColumn
        laFormat4.MappingName = ("orgname")
        laFormat4.HeaderText = ("CLIENT")
        laFormat4.Width = 120
        laFormat4.NullText = ("no name")
        laFormat4.Alignment = HorizontalAlignment.Left
        laFormat4.ReadOnly = True
        tsforaccount.GridColumnStyles.Add(laFormat4)
        Dim laFormat5 As New DataGridTextBoxColumn
        laFormat5.MappingName = ("itemtoid")
        laFormat5.HeaderText = ("ID")
        laFormat5.Width = 140
        laFormat5.NullText = ("no id")
        laFormat5.Alignment = HorizontalAlignment.Left
        laFormat5.ReadOnly = False
        tsforaccount.GridColumnStyles.Add(laFormat5)
        Dim laFormat6 As New DataGridTextBoxColumn
        laFormat6.MappingName = ("defaultname")
        laFormat6.HeaderText = ("NAME")
        laFormat6.Width = 120
        laFormat6.NullText = ("no name")
        laFormat6.Alignment = HorizontalAlignment.Left
        laFormat6.ReadOnly = True
        tsforaccount.GridColumnStyles.Add(laFormat6)

        ReportGrid.TableStyles.Add(tsforaccount)

        Dim strSql6, strSql1, strSql2 As String
        strSql6 = "SELECT * from portfolio"
        strSql1 = "SELECT * FROM collection "
        strSql2 = "SELECT * from portfolioaccount"

        ' The connection string is rebuilt from LoginForm's fields in every method, and the
        ' database name is fixed to collections.
        conforportfolio.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        ' The outer Catch handles a failed Open and the inner one a failed Fill. In both cases the
        ' code goes on to bind whatever the tables hold, and Finally closes the connection.
        Try
            conforportfolio.Open()
            Try
                comforPortfolio.Connection = conforportfolio
                comforPortfolio.CommandText = strSql1
                sdaforPortfolio.SelectCommand = comforPortfolio
                sdaforPortfolio.Fill(dtCollections)

                comforPortfolio.Connection = conforportfolio
                comforPortfolio.CommandText = strSql6
                sdaforPortfolio.SelectCommand = comforPortfolio
                sdaforPortfolio.Fill(dtPortfolios)

                comforPortfolio.Connection = conforportfolio
                comforPortfolio.CommandText = strSql2
                sdaforPortfolio.SelectCommand = comforPortfolio
                sdaforPortfolio.Fill(dtAccounts)

            Catch portexception As MySqlException
                MsgBox("Error filling data into data table." & portexception.Message)
            End Try

        Catch hell As MySqlException

            MessageBox.Show("Error getting connected to the server " & hell.Message)

        Finally

            If conforportfolio.State <> ConnectionState.Closed Then conforportfolio.Close()

        End Try

        MainGrid.DataSource = dtCollections
        DetailGrid.DataSource = dtPortfolios
        ReportGrid.DataSource = dtAccounts

        ' From here on every search refills this instance. Replacing it would leave ReportGrid and
        ' the account bindings on the old table.
        PortfolioTable = dtAccounts

        'and now bind the datasources to the textboxes
        AssignedBox.DataBindings.Add(New Binding("Text", dtCollections, "assignedto"))
        CollectorNameBox.DataBindings.Add(New Binding("text", dtCollections, "CollectionName"))
        ManagerNameBox.DataBindings.Add(New Binding("Text", dtCollections, "manager"))
        PortfolioBox.DataBindings.Add(New Binding("text", dtPortfolios, "CollectionName"))
        ClientBox.DataBindings.Add(New Binding("Text", dtPortfolios, "orgname"))
        AccountIdBox.DataBindings.Add(New Binding("text", dtAccounts, "accountid"))
        AccountCollectorBox.DataBindings.Add(New Binding("text", dtAccounts, "AccountCollector"))
        AccountAssignedBox.DataBindings.Add(New Binding("text", dtAccounts, "assignedTo"))
        AccountManagerBox.DataBindings.Add(New Binding("Text", dtAccounts, "AccountManager"))

        ' Setting FireField.Text to "REFRESH" makes FireBox_TextChanged refresh the record count.
        FireField = FireBox

        ' With ActiveCheck on, index 0 runs LogAssignment and index 1 runs MarkLastWorked after
        ' each save. Setting it here keeps SelectedIndex from being -1, which would match neither.
        StatusCombo.SelectedIndex = 0

    End Sub

#End Region

#Region "get the accounts assigned in the collection"

    ''' <summary>
    ''' COLLECTIONS button: loads the accounts whose assignedto equals the assignee of the
    ''' collection selected in MainGrid. The radios only choose the sort order. They are mutually
    ''' exclusive and AssignedRadio starts checked, so exactly one branch appends the value, closing
    ''' quote and ORDER BY.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DeleteButton.Click

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        'Clear Datasource
        PortfolioTable.Clear()

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        Dim strSql6, strSql5, strSql7, strSql4, strSql8 As String
        strSql6 = "'"
        strSql5 = "SELECT * FROM portfolioaccount WHERE assignedto = '"
        strSql7 = " ORDER BY AccountNumber ASC"
        strSql4 = " ORDER BY portfolioid ASC"
        strSql8 = " ORDER BY defaultname ASC"

        If AssignedRadio.Checked Then
            ' EscapeString escapes quotes in the value, which sits between the opening quote in
            ' strSql5 and the closing quote in strSql6.
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql7
        End If

        If CollectorRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql4
        End If

        If AllRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql8
        End If

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        Try
            ' open the connection
            con.Open()

            Try
                com.Connection = con
                com.CommandText = strSql5
                sda.SelectCommand = com
                sda.Fill(PortfolioTable)

            Catch account As MySqlException

                MsgBox("Error filling data into data table." & account.Message)

            End Try

        Catch sorry As MySqlException

            MessageBox.Show("Error getting connected to the server " & sorry.Message)

        Finally

            ' close the connection
            If con.State <> ConnectionState.Closed Then con.Close()

        End Try

        'now the count update
        RefreshRecordCount()

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        If RecordCount = 0 Then

            MessageBox.Show("Sorry no records have been found for this search.", _
                            "Search Results", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

        End If

    End Sub

#End Region

#Region "our count procedure"

    ''' <summary>
    ''' The count comes from the currency manager of PortfolioTable, that is, the rows now in the
    ''' list.
    ''' </summary>
    Public Sub RefreshRecordCount()
        'update the count
        StatusLabel.Text = Me.BindingContext(PortfolioTable).Count.ToString + " RECORDS MATCHING YOUR CRITERIA"
    End Sub

#End Region

#Region "get the accounts for the client and portfolio"

    ''' <summary>
    ''' PORTFOLIOS button: accounts matching the client (orgname) and collection name of the
    ''' portfolio row selected in DetailGrid.
    ''' </summary>
    Private Sub ViewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ViewButton.Click

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        'Clear Datasource
        PortfolioTable.Clear()

        Dim strSql6, strSql5, strSql7, strSql8, strSql9, strSql10 As String
        strSql6 = "'"
        strSql5 = "SELECT * FROM portfolioaccount WHERE orgname = '"
        strSql7 = " AND collectionname = '"
        strSql8 = " ORDER BY AccountNumber ASC"
        strSql9 = " ORDER BY portfolioid ASC"
        strSql10 = " ORDER BY defaultname ASC"

        If AssignedRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql8
        End If

        If CollectorRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql9
        End If

        If AllRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql10
        End If

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        Try
            ' open the connection
            con.Open()

            Try
                com.Connection = con
                com.CommandText = strSql5
                sda.SelectCommand = com
                sda.Fill(PortfolioTable)

            Catch account As MySqlException

                MsgBox("Error filling data into data table." & account.Message)

            End Try

        Catch sorry As MySqlException

            MessageBox.Show("Error getting connected to the server " & sorry.Message)

        Finally

            ' close the connection
            If con.State <> ConnectionState.Closed Then con.Close()

        End Try

        'now the count update
        RefreshRecordCount()

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        If RecordCount = 0 Then

            MessageBox.Show("Sorry no records have been found for this search.", _
                            "Search Results", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

        End If

    End Sub

#End Region

#Region "get the accounts for the collector, portfolio and client"

    ''' <summary>
    ''' ACCOUNTS button: combines both filters, the collection's assignee plus the selected
    ''' portfolio's collection name and client.
    ''' </summary>
    Private Sub AddButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles AddButton.Click

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        'Clear Datasource
        PortfolioTable.Clear()

        Dim strSql6, strSql5, strSql7, strSql8, strSql9, strSql10, strSql11 As String
        strSql6 = "'"
        strSql5 = "SELECT * FROM portfolioaccount WHERE assignedto = '"
        strSql7 = " AND collectionname = '"
        strSql8 = " AND orgname = '"
        strSql9 = " ORDER BY AccountNumber ASC"
        strSql10 = " ORDER BY portfolioid ASC"
        strSql11 = " ORDER BY defaultname ASC"

        If AssignedRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql8 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql9
        End If

        If CollectorRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql8 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql10
        End If

        If AllRadio.Checked Then
            strSql5 = strSql5 + MySqlHelper.EscapeString(AssignedBox.Text) + strSql6 + strSql7 + MySqlHelper.EscapeString(PortfolioBox.Text) + strSql6 + strSql8 + MySqlHelper.EscapeString(ClientBox.Text) + strSql6 + strSql11
        End If

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        Try
            ' open the connection
            con.Open()

            Try
                com.Connection = con
                com.CommandText = strSql5
                sda.SelectCommand = com
                sda.Fill(PortfolioTable)

            Catch account As MySqlException

                MsgBox("Error filling data into data table." & account.Message)

            End Try

        Catch sorry As MySqlException

            MessageBox.Show("Error getting connected to the server " & sorry.Message)

        Finally

            ' close the connection
            If con.State <> ConnectionState.Closed Then con.Close()

        End Try

        'now the count update
        RefreshRecordCount()

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        If RecordCount = 0 Then

            MessageBox.Show("Sorry no records have been found for this search.", _
                            "Search Results", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

        End If

    End Sub

#End Region

    ''' <summary>
    ''' The radios are published before the modal dialog opens, and ShowDialog blocks until it
    ''' closes.
    ''' </summary>
    Private Sub ExportButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExportButton.Click

        CollectorOption = CollectorRadio
        AllOption = AllRadio

        Dim obj As New DataEntryApp.SettingsForm2

        obj.ShowInTaskbar = False

        obj.ShowDialog()
    End Sub

    Private Sub FireBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FireBox.TextChanged

        ' Clearing the text raises TextChanged again, but the test fails on "", so it does not
        ' loop.
        If FireBox.Text = "REFRESH" Then
            RefreshRecordCount()
            FireBox.Text = ""
        End If

    End Sub

    ''' <summary>
    ''' Saves the current account with the selected collection's values, runs the optional extra
    ''' step, then re-selects the collection row in MainGrid.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click

        Dim cell As DataGridCell
        Dim row As Integer

        ' SaveRecord keys the update on AccountIdBox, so an empty value stops here.
        If AccountIdBox.Text = "" Then
            MessageBox.Show("Please select an account first.", "No Account Selected", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If

        SaveRecord()

        If ActiveCheck.Checked And StatusCombo.SelectedIndex = 0 Then
            LogAssignment()
        End If

        If ActiveCheck.Checked And StatusCombo.SelectedIndex = 1 Then
            MarkLastWorked()
        End If

        cell = MainGrid.CurrentCell
        row = cell.RowNumber
        MainGrid.CurrentRowIndex = row
        MovetoNextRecord()
        MainGrid.Select(row)
        Me.BindingContext(PortfolioTable).Position -= 1

    End Sub

    ''' <summary>
    ''' Writes the assignee, collector and manager of the collection row selected in MainGrid onto
    ''' the account shown in AccountIdBox. The parameters are named, so the order they are added in
    ''' need not match the SQL.
    ''' </summary>
    Sub SaveRecord()
        'Create our objects
        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        com.Connection = con
        com.CommandText = "update portfolioaccount set assignedto = @assignedto, AccountCollector = @AccountCollector, AccountManager = @AccountManager WHERE accountid = @accountid"
        com.Parameters.Add("@accountid", AccountIdBox.Text)

        com.Parameters.Add("@assignedto", AssignedBox.Text)

        com.Parameters.Add("@AccountCollector", CollectorNameBox.Text)

        com.Parameters.Add("@AccountManager", ManagerNameBox.Text)

        Try

            'Open the connection
            con.Open()

            'Execute the command
            com.ExecuteNonQuery()

        Catch ex As MySqlException
            'Display the exception
            MsgBox("Error while trying to add record." & ex.Message)

        Finally

            If con.State <> ConnectionState.Closed Then con.Close()

        End Try

        'then set the account fields again
        AccountAssignedBox.Text = AssignedBox.Text

        AccountCollectorBox.Text = CollectorNameBox.Text

        AccountManagerBox.Text = ManagerNameBox.Text

    End Sub

    ''' <summary>
    ''' The currency manager clamps Position to Count - 1, so at the last row this call leaves the
    ''' position unchanged. In a loop that runs past the end, the last row is saved again on each
    ''' extra pass.
    ''' </summary>
    Private Sub MovetoNextRecord()
        Me.BindingContext(PortfolioTable).Position += 1
    End Sub

    ''' <summary>
    ''' The batch runs from RefreshTimer_Tick two seconds later. Returning from the click first lets
    ''' the LOADING RECORDS panel be drawn before the loop blocks the form.
    ''' </summary>
    Private Sub RemoveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemoveButton.Click

        If AccountIdBox.Text = "" Then
            MessageBox.Show("Please select an account first.", "No Account Selected", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If

        If MessageBox.Show("Update all the records in the list with these assignments?", "Update All Records", _
                           MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ResultPanel.Visible = True
            RefreshTimer.Start()
        End If

    End Sub

    ''' <summary>
    ''' Walks every row of PortfolioTable from the first. ReportGrid shares the form's currency
    ''' manager for this table, so setting CurrentRowIndex to 0 moves the account boxes to row 0.
    ''' With an empty list the loop runs zero times. Example: with 5 rows it saves rows 0 to 4, and
    ''' the last move stays on row 4.
    ''' </summary>
    Private Sub UpdateAllRecords()

        ReportGrid.CurrentRowIndex = 0
        ReportGrid.Select(0)

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        For counter As Integer = 1 To RecordCount

            SaveRecord()

            If ActiveCheck.Checked And StatusCombo.SelectedIndex = 0 Then
                LogAssignment()
            End If

            If ActiveCheck.Checked And StatusCombo.SelectedIndex = 1 Then
                MarkLastWorked()
            End If

            MovetoNextRecord()
            ' Lets the panel and grid repaint between rows. It also processes clicks, so the other
            ' buttons can run in the middle of the loop.
            System.Windows.Forms.Application.DoEvents()

        Next

        ResultPanel.Visible = False

    End Sub

    Private Sub SaveButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        If MultipleBox.Text = "" OrElse Not IsNumeric(MultipleBox.Text) Then
            MessageBox.Show("Please enter the number of records to update.", "Records", MessageBoxButtons.OK)
            MultipleBox.Focus()
            Return
        End If

        If AccountIdBox.Text = "" Then
            MessageBox.Show("Please select an account first.", "No Account Selected", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Return
        End If

        ' Same pattern as the AUDIT button: the work runs in SearchTimer_Tick after 2000 ms, once
        ' the panel is showing.
        SearchTimer.Start()
        ResultPanel.Visible = True

    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form and its shared table remain.
    ''' </summary>
    Private Sub ExitButton_Click() Handles ExitButton.Click
        Me.Hide()
    End Sub

    Private Sub ClientButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClientButton.Click
        DataEntryApp.DataCache.SelectedClientBox = ClientBox
        Dim dialog As New ClientManagement.ClientEntryForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub DebtButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DebtButton.Click
        DataEntryApp.DataCache.PortfolioInput = PortfolioBox
        Dim dialog As New ClientManagement.DebtEntryForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    ''' <summary>
    ''' FIND button: matches the term anywhere in any of 33 account columns. EscapeString handles
    ''' quotes, but % and _ in the term still act as LIKE wildcards.
    ''' </summary>
    Private Sub NewButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NewButton.Click

        If TitleBox.Text.Trim() = "" Then
            MessageBox.Show("Please enter something to search for.")
            TitleBox.Focus()
            Return
        End If

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        'Clear Datasource
        PortfolioTable.Clear()

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        Dim strField1 As String = " OR PhoneNumber LIKE '%"
        Dim strField2 As String = " OR orgname LIKE '%"
        Dim strField3 As String = " OR itemtoid LIKE '%"
        Dim strField4 As String = " OR defaultname LIKE '%"
        Dim strField5 As String = " OR contactfirstname LIKE '%"
        Dim strField6 As String = " OR contactlastname LIKE '%"
        Dim strField7 As String = " OR accountid LIKE '%"
        Dim strField8 As String = " OR portfolioid LIKE '%"
        Dim strField9 As String = " OR assignedto LIKE '%"
        Dim strField10 As String = " OR AccountCollector LIKE '%"
        Dim strField11 As String = " OR AccountManager LIKE '%"
        Dim strField12 As String = " OR collectionname LIKE '%"
        Dim strField13 As String = " OR address1 LIKE '%"
        Dim strField14 As String = " OR address2 LIKE '%"
        Dim strField15 As String = " OR city LIKE '%"
        Dim strField16 As String = " OR state LIKE '%"
        Dim strField17 As String = " OR zipcode LIKE '%"
        Dim strField18 As String = " OR email LIKE '%"
        Dim strField19 As String = " OR workphone LIKE '%"
        Dim strField20 As String = " OR cellphone LIKE '%"
        Dim strField21 As String = " OR faxnumber LIKE '%"
        Dim strField22 As String = " OR employer LIKE '%"
        Dim strField23 As String = " OR employerphone LIKE '%"
        Dim strField24 As String = " OR referencename LIKE '%"
        Dim strField25 As String = " OR referencephone LIKE '%"
        Dim strField26 As String = " OR originalcreditor LIKE '%"
        Dim strField27 As String = " OR clientreference LIKE '%"
        Dim strField28 As String = " OR status LIKE '%"
        Dim strField29 As String = " OR balance LIKE '%"
        Dim strField30 As String = " OR lastworked LIKE '%"
        Dim strField31 As String = " OR notes LIKE '%"
        Dim strField32 As String = " OR comments LIKE '%"
        Dim strEnd As String = "%'"
        ' Escaped once and reused in every clause. Example: "smith" gives AccountNumber LIKE
        ' '%smith%' OR PhoneNumber LIKE '%smith%' and so on through comments.
        Dim strSearch As String = MySqlHelper.EscapeString(TitleBox.Text)
        Dim strStart As String = "SELECT * FROM portfolioaccount WHERE AccountNumber LIKE '%"

        Dim strSql As String = strStart & strSearch & strEnd & _
            strField1 & strSearch & strEnd & strField2 & strSearch & strEnd & _
            strField3 & strSearch & strEnd & strField4 & strSearch & strEnd & _
            strField5 & strSearch & strEnd & strField6 & strSearch & strEnd & _
            strField7 & strSearch & strEnd & strField8 & strSearch & strEnd & _
            strField9 & strSearch & strEnd & strField10 & strSearch & strEnd & _
            strField11 & strSearch & strEnd & strField12 & strSearch & strEnd & _
            strField13 & strSearch & strEnd & strField14 & strSearch & strEnd & _
            strField15 & strSearch & strEnd & strField16 & strSearch & strEnd & _
            strField17 & strSearch & strEnd & strField18 & strSearch & strEnd & _
            strField19 & strSearch & strEnd & strField20 & strSearch & strEnd & _
            strField21 & strSearch & strEnd & strField22 & strSearch & strEnd & _
            strField23 & strSearch & strEnd & strField24 & strSearch & strEnd & _
            strField25 & strSearch & strEnd & strField26 & strSearch & strEnd & _
            strField27 & strSearch & strEnd & strField28 & strSearch & strEnd & _
            strField29 & strSearch & strEnd & strField30 & strSearch & strEnd & _
            strField31 & strSearch & strEnd & strField32 & strSearch & strEnd

        Try
            ' open the connection
            con.Open()

            Try
                com.Connection = con
                com.CommandText = strSql
                sda.SelectCommand = com
                sda.Fill(PortfolioTable)

            Catch account As MySqlException

                MsgBox("Error filling data into data table." & account.Message)

            End Try

        Catch sorry As MySqlException

            MessageBox.Show("Error getting connected to the server " & sorry.Message)

        Finally

            ' close the connection
            If con.State <> ConnectionState.Closed Then con.Close()

        End Try

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        If RecordCount = 0 Then

            MessageBox.Show("Sorry no records have been found for this search.", _
                            "Search Results", _
                            MessageBoxButtons.OK, _
                            MessageBoxIcon.Information)

        End If

    End Sub

    ''' <summary>
    ''' Reads the same bound boxes as SaveRecord, so it has to run before MovetoNextRecord changes
    ''' the current account. The date comes from the server's NOW(), not the local clock.
    ''' </summary>
    Private Sub LogAssignment()

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        com.Connection = con
        com.CommandText = "INSERT INTO assignmenthistory (accountid, assignedto, assigneddate) VALUES (@accountid, @assignedto, NOW())"
        com.Parameters.Add("@accountid", AccountIdBox.Text)
        com.Parameters.Add("@assignedto", AssignedBox.Text)

        Try
            con.Open()
            com.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error while trying to update record." & ex.Message)
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Only touches the account when its assignedto already equals AssignedBox. The loops call this
    ''' after SaveRecord has set that value, so the match holds. Called before SaveRecord, it would
    ''' skip accounts assigned to someone else.
    ''' </summary>
    Private Sub MarkLastWorked()

        Dim con As New MySqlConnection
        Dim com As New MySqlCommand
        Dim sda As New MySqlDataAdapter

        con.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=collections"

        com.Connection = con
        com.CommandText = "UPDATE portfolioaccount SET lastworked = NOW() WHERE accountid = @accountid AND assignedto = @assignedto"
        com.Parameters.Add("@accountid", AccountIdBox.Text)
        com.Parameters.Add("@assignedto", AssignedBox.Text)

        Try
            con.Open()
            com.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error while trying to update record." & ex.Message)
        Finally
            If con.State <> ConnectionState.Closed Then con.Close()
        End Try

    End Sub

    Private Sub ActiveCheck_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActiveCheck.CheckedChanged

        If ActiveCheck.Checked Then

            StatusCombo.Enabled = True
        Else

            StatusCombo.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Stopped first so the timer cannot tick again while the loop runs; DoEvents inside the loop
    ''' would otherwise let a second tick start it again. Updates the number of rows given in
    ''' MultipleBox, starting at the current account rather than the first. Example: on row 3 of 10
    ''' with 4 entered, rows 3 to 6 are updated.
    ''' </summary>
    Private Sub SearchTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchTimer.Tick

        'turn off the timer
        SearchTimer.Stop()

        Dim RecordCount As Integer = Me.BindingContext(PortfolioTable).Count

        'number of records to update
        Dim iAssign As Integer = CInt(MultipleBox.Text)

        For counter As Integer = 1 To iAssign

            SaveRecord()

            If ActiveCheck.Checked And StatusCombo.SelectedIndex = 0 Then
                LogAssignment()
            End If

            If ActiveCheck.Checked And StatusCombo.SelectedIndex = 1 Then
                MarkLastWorked()
            End If

            'then move down
            MovetoNextRecord()
            System.Windows.Forms.Application.DoEvents()

        Next

        ResultPanel.Visible = False

    End Sub

    ''' <summary>
    ''' Stopped first for the same reason as SearchTimer_Tick: a repeat tick during DoEvents would
    ''' start a second pass.
    ''' </summary>
    Private Sub RefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick

        RefreshTimer.Stop()

        UpdateAllRecords()

    End Sub

End Class
End Namespace
