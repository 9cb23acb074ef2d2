Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Ui
Imports Billing
Imports MessageStrings
Imports ResourceStrings

Namespace Activation
''' <summary>
''' Payment entry screen. Each database method opens and closes its own connection built from the
''' login form fields.
''' </summary>
Public NotInheritable Class PaymentEntryForm

    ''' <summary>
    ''' Shared across instances: PaymentTable is the grid's table and StatusMessage is set after a
    ''' confirmed submit.
    ''' </summary>
    Public Shared PaymentTable As DataTable
    Public Shared StatusMessage As String

    Private Sub button3_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SubmitButton.Click

        ' Stops before any database call, so neither the check nor the update runs.
        If IdBox.Text.Trim = LookupTables3.GetString(393197369) Then
            MessageBox.Show(StringTable.GetString(393197155), LookupTables7.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If

        ' Checked only after the id guard passes, and before the confirmation prompt.
        If PaymentStatusBox.Text.Trim = Lexicon.GetString(393197165) Then
            MessageBox.Show(LookupTables3.GetString(393197168), LookupTables.GetString(393197373), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If

        ' Order matters: CheckPaymentRecord may delete the row for IdBox.Text before
        ' UpdatePaymentRecord runs with the same id. Database errors are only shown in message
        ' boxes, so StatusMessage is set even when a step failed.
        If MessageBox.Show(LookupTables3.GetString(393197175), LookupTables.GetString(393197398), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            CheckPaymentRecord()
            UpdatePaymentRecord()
            StatusMessage = LookupTables2.GetString(393197337)
        End If

    End Sub


    ''' <summary>
    ''' Setting trans to "Admin" makes later loads and inserts read from EditForm. Hide keeps this
    ''' instance alive instead of disposing it.
    ''' </summary>
    Private Sub BuyAccountButton_click() Handles PrintButton.Click
        EditForm.trans = "Admin"
        Me.Hide()

    End Sub



    Private Sub clients_form_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter
        Dim datatabledata As DataTable = New DataTable
        Dim datatabledata2 As DataTable = New DataTable
        Dim mydatagridstyle As DataGridTableStyle = New DataGridTableStyle
        mydatagridstyle.AlternatingBackColor = Color.GhostWhite
        mydatagridstyle.SelectionBackColor = Color.LightSteelBlue

        Dim columndata1 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata1.MappingName = "payment_id"
        columndata1.HeaderText = "Account #"
        columndata1.Width = 80
        columndata1.NullText = ""
        columndata1.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata1.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata1)
        ' The style is attached before its remaining columns are added. The later Add calls still
        ' reach the grid because it holds this same style object.
        PaymentGrid.TableStyles.Add(mydatagridstyle)

        Dim columndata2 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata2.MappingName = "Original_Creditor"
        columndata2.HeaderText = "Original Creditor"
        columndata2.Width = 115
        columndata2.NullText = "Finding Data"
        columndata2.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata2.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata2)

        Dim columndata3 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata3.MappingName = "Make_Payable_To"
        columndata3.HeaderText = "Make Payable To"
        columndata3.Width = 115
        columndata3.NullText = "Finding Data"
        columndata3.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata3.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata3)

        Dim columndata4 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata4.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata4.ReadOnly = True
        columndata4.MappingName = "balance"
        columndata4.HeaderText = "Current Balance"
        columndata4.Width = 63
        columndata4.NullText = "Finding Data"
        mydatagridstyle.GridColumnStyles.Add(columndata4)

        Dim columndata5 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata5.MappingName = "status"
        columndata5.HeaderText = "Status"
        columndata5.Width = 75
        columndata5.NullText = "Finding Data"
        columndata5.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata5.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata5)

        Dim columndata6 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata6.MappingName = "date_received"
        columndata6.HeaderText = "Date Received"
        columndata6.Width = 100
        columndata6.NullText = "Finding Data"
        columndata6.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata6.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata6)

        Dim columndata7 As DataGridTextBoxColumn = New DataGridTextBoxColumn
        columndata7.MappingName = "type_of_debt"
        columndata7.HeaderText = "Type of Debt"
        columndata7.Width = 130
        columndata7.NullText = "Finding Data"
        columndata7.Alignment = System.Windows.Forms.HorizontalAlignment.Left
        columndata7.ReadOnly = True
        mydatagridstyle.GridColumnStyles.Add(columndata7)

        Dim quote As String = "'"
        Dim sqlcommand As String = "Select * FROM payment_information WHERE payment_id ='"
        Dim activefilter As String = " and active_status = 'Active'"
        ' EscapeString escapes quotes in the code text so it stays inside the quoted literal. Only
        ' rows with active_status 'Active' are loaded.
        sqlcommand = sqlcommand & MySqlHelper.EscapeString(Billing.MainForm.CodeBox.Text) & quote & activefilter

        ' Implicit join on Client_ID. Every payment row of the client whose Key_Field matches
        ' yields one row; the bound boxes show the current row.
        Dim sqlcommand2 As String = "SELECT m.*, pi.File_Number FROM main_client_info m, payment_information pi where m.Client_ID = pi.Client_ID and m.Key_Field ='"
        sqlcommand2 = sqlcommand2 & MySqlHelper.EscapeString(Billing.MainForm.CodeBox.Text) & quote

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)

        Try
            conndata.Open()

            Try
                commanddata.Connection = conndata
                commanddata.CommandText = sqlcommand
                dataadapterdata.SelectCommand = commanddata
                ' Fill leaves an already open connection open, so the second Fill reuses it.
                dataadapterdata.Fill(datatabledata)

                commanddata.Connection = conndata
                commanddata.CommandText = sqlcommand2
                dataadapterdata.SelectCommand = commanddata
                dataadapterdata.Fill(datatabledata2)


            Catch myerror As MySqlException
                ' On a query error the tables stay empty or partly filled, and the bindings below
                ' are still added.
                MsgBox("Error satement - " & myerror.Message)


            End Try
        Catch myerror2 As MySqlException
            MessageBox.Show("Error connection - " & myerror2.Message)
            'Finally, lets make sure we close the data connection
        Finally
            ' Runs after a failed Open too, closing only when the state is not Closed.
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()

            End If
        End Try

        Me.FirstNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, StringTable.GetString(393197168)))
        Me.LastNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables3.GetString(393197182)))
        Me.AddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, Lexicon.GetString(393197173)))
        Me.CityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables2.GetString(393197057)))
        Me.StateBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables4.GetString(393197060)))
        Me.ZipBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables7.GetString(393197154)))
        Me.CurrentBalanceBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables.GetString(393197168)))
        Me.FileNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables5.GetString(393197056)))
        Me.SocialSecurityNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, StringTables.GetString(1577520878)))
        Me.PortfolioBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables6.GetString(393197560)))
        Me.ClientNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, StringTable.GetString(393197549)))
        Me.ContingencyAmountBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables3.GetString(393197181)))
        Me.AssignedToBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, Lexicon.GetString(393197172)))
        Me.OriginalCreditorBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables2.GetString(393197056)))
        Me.TypeOfDebtBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables4.GetString(393197179)))
        Me.AccountNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables7.GetString(393197153)))
        Me.MakePayableToNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables.GetString(393197175)))
        Me.MakePayableToAddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables5.GetString(393197063)))
        Me.MakePayableToCityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, StringTables.GetString(1577520879)))
        Me.MakePayableToStateBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, LookupTables6.GetString(393197069)))
        Me.MakePayableToZipBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata2, StringTable.GetString(393197175)))
        ' These three boxes are bound to the payment table; the submit guards read IdBox and
        ' PaymentStatusBox.
        Me.IdBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata, LookupTables4.GetString(393197364)))
        Me.PaymentIdBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata, StringTables.GetString(1577520872)))
        Me.PaymentStatusBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", datatabledata, "status"))
        Me.PaymentGrid.DataSource = datatabledata

        ' Shared, so it holds the table of the most recently loaded form. LoadNewData calls Clear
        ' on it, which would fail if Load had not run yet.
        PaymentTable = datatabledata
        RecipientLabel.Text = Billing.MainForm.EntryTextBox07.Text

        ' trans "Admin" selects the EditForm values. Any other value falls back to Defaults. The
        ' same test is repeated in InsertDataToTable.
        If EditForm.trans = "Admin" Then
            Me.AmountBox.Text = EditForm.TempCommand
        Else
            Me.AmountBox.Text = Defaults.TempCommand
        End If

    End Sub

    ''' <summary>
    ''' This button runs the insert and then reloads PaymentTable.
    ''' </summary>
    Private Sub button1_click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click

        InsertDataToTable()

    End Sub
    Private Sub InsertDataToTable()

        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter
        Dim datatabledata As DataTable = New DataTable
        Dim currenttime As String = DateTime.Now.ToShortTimeString
        Dim currentdate As String = DateTime.Now.ToShortDateString
        Dim mysql_date As String = "07/07/07"
        ' DBNull.Value.ToString returns an empty string, so every parameter given nonReady sends
        ' empty text, not SQL NULL.
        Dim nonReady As String = DBNull.Value.ToString
        Dim myyear As String = CStr(DueDatePicker.Value.Year)
        Dim mymonth As String = CStr(DueDatePicker.Value.Month)
        Dim myday As String = CStr(DueDatePicker.Value.Day)
        Dim dash As String = "-"
        ' Month and day are not zero-padded, so month 3 and day 5 give "<year>-3-5", not
        ' "<year>-03-05".
        Dim newdate As String = myyear & dash & mymonth & dash & myday
        Dim enteredby As String = "Data Entry"
        Dim status As String = "Assigned"
        Dim paymentcode As String = LookupTables2.GetString(393197063)
        ' CDbl throws InvalidCastException on non-numeric amount text; this runs before the Try,
        ' which only catches MySqlException, so nothing is inserted and the exception leaves the
        ' click handler.
        Dim mybalance As Double = CDbl(AmountBox.Text)
        ' Format with "######.00" always shows two decimals but no leading zero: 1234.5 gives
        ' "1234.50", 0.5 gives ".50", and 1234567.891 gives "1234567.89" because extra digits are
        ' never cut.
        Dim formatBalance As String = Format(mybalance, "######.00")
        Dim myfilenumber As String


        If EditForm.trans = "Admin" Then
            myfilenumber = EditForm.FirstName & StringTable.GetString(393197174) & EditForm.LastName
        Else
            myfilenumber = Defaults.FirstName & LookupTables6.GetString(393197068) & Defaults.LastName
        End If


        Dim mystringsearch As String = FirstNameBox.Text & " " & LastNameBox.Text

        ' The radios share one group box, so at most one branch assigns. CashTypeRadio starts
        ' checked. With the custom type, the typed ReferenceBox text is used as is.
        Dim myallignment As String

        If CashTypeRadio.Checked Then
            myallignment = StringTables.GetString(1577520873)
        End If

        If CardTypeRadio.Checked Then
            myallignment = LookupTables6.GetString(393197059)
        End If

        If CheckTypeRadio.Checked Then
            myallignment = StringTable.GetString(393197173)
        End If

        If DebitRadio.Checked Then
            myallignment = LookupTables3.GetString(393197180)
        End If

        If CustomTypeRadio.Checked Then

            myallignment = ReferenceBox.Text

        End If

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        commanddata.Connection = conndata

        Try


            conndata.Open()

            commanddata.CommandText = StringTables.GetString(1577520874)
            commanddata.Prepare()
            ' Each parameter name must match a placeholder in the command text; the values come
            ' from the bound hidden boxes.
            commanddata.Parameters.Add(Lexicon.GetString(393197163), Billing.MainForm.CodeBox.Text)
            commanddata.Parameters.Add(LookupTables3.GetString(393197171), FileNumberBox.Text)
            commanddata.Parameters.Add(LookupTables5.GetString(393197060), newdate)
            commanddata.Parameters.Add(StringTable.GetString(393197172), DueDatePicker.Text)
            commanddata.Parameters.Add(LookupTables.GetString(393197174), mymonth)
            commanddata.Parameters.Add(LookupTables6.GetString(393197058), myyear)
            ' Either branch adds exactly one user id parameter.
            If EditForm.trans = "Admin" Then
                commanddata.Parameters.Add(LookupTables.GetString(393197173), EditForm.UserId)
            Else
                commanddata.Parameters.Add(LookupTables7.GetString(393197158), Defaults.UserId)
            End If
            commanddata.Parameters.Add(LookupTables6.GetString(393197057), mystringsearch)
            commanddata.Parameters.Add(Lexicon.GetString(393197162), SocialSecurityNumberBox.Text)
            commanddata.Parameters.Add(StringTables.GetString(1577520875), PortfolioBox.Text)
            commanddata.Parameters.Add(LookupTables4.GetString(393197177), ClientNameBox.Text)
            commanddata.Parameters.Add(StringTable.GetString(393197163), ContingencyAmountBox.Text)
            commanddata.Parameters.Add(LookupTables.GetString(393197172), status)
            commanddata.Parameters.Add(LookupTables6.GetString(393197056), paymentcode)
            commanddata.Parameters.Add(Lexicon.GetString(393197161), AssignedToBox.Text)
            commanddata.Parameters.Add(StringTables.GetString(1577520788), OriginalCreditorBox.Text)
            commanddata.Parameters.Add(LookupTables4.GetString(393197176), TypeOfDebtBox.Text)
            commanddata.Parameters.Add(StringTable.GetString(393197162), enteredby)
            commanddata.Parameters.Add(LookupTables2.GetString(393197062), nonReady)
            commanddata.Parameters.Add(LookupTables.GetString(393197163), nonReady)
            commanddata.Parameters.Add(LookupTables6.GetString(393197063), nonReady)
            commanddata.Parameters.Add(Lexicon.GetString(393197160), nonReady)
            commanddata.Parameters.Add(LookupTables7.GetString(393197157), nonReady)
            commanddata.Parameters.Add(StringTables.GetString(1577520789), nonReady)
            commanddata.Parameters.Add(LookupTables3.GetString(393197170), nonReady)
            commanddata.Parameters.Add(LookupTables4.GetString(393197183), nonReady)
            commanddata.Parameters.Add(LookupTables5.GetString(393197179), nonReady)
            commanddata.Parameters.Add(StringTable.GetString(393197161), nonReady)
            commanddata.Parameters.Add(LookupTables2.GetString(393197061), nonReady)
            commanddata.Parameters.Add(LookupTables.GetString(393197162), nonReady)
            commanddata.Parameters.Add(LookupTables6.GetString(393197062), nonReady)
            ' Either branch adds the same seven company, address and name parameters.
            If EditForm.trans = "Admin" Then
                commanddata.Parameters.Add(LookupTables.GetString(393197161), EditForm.Company)
                commanddata.Parameters.Add(StringTable.GetString(393197160), EditForm.Address)
                commanddata.Parameters.Add(LookupTables4.GetString(393197086), EditForm.City)
                commanddata.Parameters.Add(StringTables.GetString(1577520790), EditForm.State)
                commanddata.Parameters.Add(Lexicon.GetString(393197167), EditForm.Zip)
                commanddata.Parameters.Add(LookupTables.GetString(393197160), EditForm.FirstName)
                commanddata.Parameters.Add(StringTable.GetString(393197167), EditForm.LastName)
            Else
                commanddata.Parameters.Add(LookupTables6.GetString(393197061), Defaults.Company)
                commanddata.Parameters.Add(LookupTables2.GetString(393197060), Defaults.Address)
                commanddata.Parameters.Add(LookupTables5.GetString(393197178), Defaults.City)
                commanddata.Parameters.Add(LookupTables3.GetString(393197169), Defaults.State)
                commanddata.Parameters.Add(LookupTables7.GetString(393197156), Defaults.Zip)
                commanddata.Parameters.Add(LookupTables6.GetString(393197060), Defaults.FirstName)
                commanddata.Parameters.Add(LookupTables2.GetString(393197179), Defaults.LastName)
            End If
            commanddata.Parameters.Add(LookupTables5.GetString(393197177), myfilenumber)
            commanddata.Parameters.Add(StringTable.GetString(393197166), formatBalance)
            ' These two get the raw amount text, while the parameter above gets the formatted
            ' value.
            commanddata.Parameters.Add(LookupTables2.GetString(393197178), AmountBox.Text)
            commanddata.Parameters.Add(LookupTables6.GetString(393197179), AmountBox.Text)
            commanddata.Parameters.Add(LookupTables7.GetString(393197147), myallignment)
            commanddata.Parameters.Add(StringTables.GetString(1577520791), AccountNumberBox.Text)
            commanddata.Parameters.Add(LookupTables4.GetString(393197182), MakePayableToNameBox.Text)
            commanddata.Parameters.Add(StringTable.GetString(393197165), MakePayableToAddressBox.Text)
            commanddata.Parameters.Add(LookupTables.GetString(393197167), MakePayableToCityBox.Text)
            commanddata.Parameters.Add(Lexicon.GetString(393197166), MakePayableToStateBox.Text)
            commanddata.Parameters.Add(StringTables.GetString(1577520784), MakePayableToZipBox.Text)
            commanddata.Parameters.Add(LookupTables4.GetString(393197181), nonReady)
            commanddata.Parameters.Add(LookupTables5.GetString(393197176), nonReady)
            commanddata.Parameters.Add(StringTable.GetString(393197164), nonReady)
            commanddata.Parameters.Add(LookupTables2.GetString(393197177), nonReady)
            ' A failed insert is only shown; LoadNewData still runs afterwards.
            commanddata.ExecuteNonQuery()


        Catch sql_error As MySqlException
            MsgBox("Error statement - " & sql_error.Message)

        Finally
            'Finally, lets make sure we close the data connection
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()

            End If

        End Try

        LoadNewData()
    End Sub


    Private Sub LoadNewData()


        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter
        ' The table is cleared before connecting, so a failed reload leaves it empty rather than
        ' stale.
        PaymentTable.Clear()

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & StringTable.GetString(393197372)

        Dim quote As String = "'"
        Dim commandsuffix As String = LookupTables5.GetString(393197183)
        Dim commandstring As String = "SELECT * FROM main_client_info WHERE File_number = '"

        commandstring = commandstring & MySqlHelper.EscapeString(Billing.MainForm.CodeBox.Text) & quote & commandsuffix

        ' This second assignment replaces the one above, so only this connection string is in
        ' effect when Open runs.
        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)

        Try
            'Here we attempt to open to SQL database
            conndata.Open()

            Try

                commanddata.Connection = conndata
                commanddata.CommandText = commandstring
                dataadapterdata.SelectCommand = commanddata
                ' Fills the same shared table object instead of replacing it, so the grid and the
                ' boxes bound to it stay attached.
                dataadapterdata.Fill(PaymentTable)

            Catch sql_error As MySqlException
                'Try to catch the sql error if any
                MsgBox("Error statement" & sql_error.Message)
            End Try
        Catch sql_error2 As MySqlException
            'Catch connection error if any
            System.Windows.Forms.MessageBox.Show("Error connection " & sql_error2.Message)

            'Finally, lets make sure we close the data connection
        Finally
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()
            End If
        End Try

    End Sub


    Private Sub CheckPaymentRecord()

        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter
        ' Stays 0 if the open or the query fails, so RemovePaymentRecord is skipped on error.
        Dim recordcount As Integer

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        Dim sqlsuffix As String = LookupTables6.GetString(393197362)
        Dim sqlcommand As String = LookupTables3.GetString(393197174)
        ' The id text is escaped and placed between the lookup prefix and suffix.
        sqlcommand = sqlcommand & MySqlHelper.EscapeString(IdBox.Text) & sqlsuffix

        Try
            conndata.Open()

            Try

                commanddata.Connection = conndata
                commanddata.CommandText = sqlcommand
                dataadapterdata.SelectCommand = commanddata
                ' If the query returns no row, ExecuteScalar gives Nothing and CInt turns it into
                ' 0.
                recordcount = CInt(commanddata.ExecuteScalar())

            Catch myerror As MySqlException
                MsgBox(StringTable.GetString(393197361) & myerror.Message)


            End Try
        Catch myerror2 As MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & myerror2.Message)
            'Finally, lets make sure we close the data connection
        Finally
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()

            End If
        End Try

        ' Removal runs only for a positive count. The caller runs the update either way.
        If recordcount > 0 Then
            RemovePaymentRecord()
        End If

    End Sub

    Private Sub RemovePaymentRecord()

        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        commanddata.Connection = conndata
        commanddata.CommandText = Lexicon.GetString(393197164)
        ' IdBox.Text is passed as a parameter, not concatenated into the command.
        commanddata.Parameters.Add(LookupTables4.GetString(393197180), IdBox.Text)

        Try
            conndata.Open()
            commanddata.ExecuteNonQuery()

        Catch sql_error As MySqlException
            MsgBox(StringTables.GetString(1577521119) & sql_error.Message)

        Finally
            'Finally, lets make sure we close the data connection
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()

            End If

        End Try

    End Sub

    Private Sub UpdatePaymentRecord()

        Dim conndata As MySqlConnection = New MySqlConnection
        Dim commanddata As MySqlCommand = New MySqlCommand
        Dim dataadapterdata As MySqlDataAdapter = New MySqlDataAdapter

        conndata.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";userid=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        commanddata.Connection = conndata
        commanddata.CommandText = LookupTables6.GetString(393197080)
        commanddata.Parameters.Add(LookupTables3.GetString(393197322), IdBox.Text)

        Try
            conndata.Open()
            commanddata.ExecuteNonQuery()

        Catch sql_error As MySqlException
            MsgBox(LookupTables7.GetString(393197175) & sql_error.Message)

        Finally
            'Finally, lets make sure we close the data connection
            If conndata.State <> ConnectionState.Closed Then
                conndata.Close()

            End If

        End Try

        ' Reload happens here only, so a removal in CheckPaymentRecord shows in the grid after
        ' this update.
        LoadNewData()
    End Sub

    ''' <summary>
    ''' ReferenceBox is editable only while the custom type is selected. The designer starts it
    ''' disabled with CashTypeRadio checked.
    ''' </summary>
    Private Sub CustomTypeRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CustomTypeRadio.CheckedChanged
        If CustomTypeRadio.Checked Then
            ReferenceBox.Enabled = True
        Else
            ReferenceBox.Enabled = False
        End If
    End Sub

End Class
End Namespace
