' Loads the form's data from a MySQL database and wires it to the controls. On load it styles the
' grid, fills four tables through one shared command, adapter and connection, then binds combos,
' the grid and many text boxes. It also publishes two of the tables through shared members of the
' form. The remaining handlers react to radio buttons by switching the visible tab, format one
' amount field when it loses focus, and on Save run whichever save, amendment or delete routines
' the checked options select.
Imports MySql.Data.MySqlClient

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once, when the form loads. All four tables go through one command object, so each fill
    ''' must set CommandText and SelectCommand before calling Fill.
    ''' </summary>
    Private Sub LoadAllData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim docketData As New DataTable
        Dim debtData As New DataTable
        Dim clientData As New DataTable
        Dim loginData As New DataTable


        ' The style is added to the grid right after its first column, but later columns still
        ' reach it because GridColumnStyles is read from this same object. Every column is
        ' read-only and shows DBNull as blank, through the empty NullText.
        Dim tableStyle As New DataGridTableStyle
        tableStyle.AlternatingBackColor = Color.GhostWhite
        tableStyle.SelectionBackColor = Color.LightSteelBlue

        Dim docketColumn As New DataGridTextBoxColumn
        docketColumn.MappingName = "DocketId"
        docketColumn.HeaderText = "DocketId"
        ' Widths are in pixels.
        docketColumn.Width = 63
        docketColumn.NullText = ""
        docketColumn.Alignment = HorizontalAlignment.Left
        docketColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(docketColumn)
        ItemsGrid.TableStyles.Add(tableStyle)


        Dim nameColumn As New DataGridTextBoxColumn
        nameColumn.MappingName = "ClientName"
        nameColumn.HeaderText = "Name"
        nameColumn.Width = 115
        nameColumn.NullText = ""
        nameColumn.Alignment = HorizontalAlignment.Left
        nameColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(nameColumn)

        Dim creditorColumn As New DataGridTextBoxColumn
        creditorColumn.MappingName = "Creditor"
        creditorColumn.HeaderText = "Creditor"
        creditorColumn.Width = 115
        creditorColumn.NullText = ""
        creditorColumn.Alignment = HorizontalAlignment.Left
        creditorColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(creditorColumn)

        Dim startColumn As New DataGridTextBoxColumn
        startColumn.Alignment = HorizontalAlignment.Left
        startColumn.ReadOnly = True
        startColumn.MappingName = "StartDate"
        startColumn.HeaderText = "Start"
        startColumn.Width = 63
        startColumn.NullText = ""
        tableStyle.GridColumnStyles.Add(startColumn)

        Dim resaleColumn As New DataGridTextBoxColumn
        resaleColumn.MappingName = "UpForResale"
        resaleColumn.HeaderText = "Resale"
        resaleColumn.Width = 75
        resaleColumn.NullText = ""
        resaleColumn.Alignment = HorizontalAlignment.Left
        resaleColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(resaleColumn)

        Dim modifiedColumn As New DataGridTextBoxColumn
        modifiedColumn.MappingName = "DateModified"
        modifiedColumn.HeaderText = "Modified"
        modifiedColumn.Width = 100
        modifiedColumn.NullText = ""
        modifiedColumn.Alignment = HorizontalAlignment.Left
        modifiedColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(modifiedColumn)

        Dim logColumn As New DataGridTextBoxColumn
        logColumn.MappingName = "LogUpdate"
        logColumn.HeaderText = "LogUpdate"
        logColumn.Width = 130
        logColumn.NullText = ""
        logColumn.Alignment = HorizontalAlignment.Left
        logColumn.ReadOnly = True
        tableStyle.GridColumnStyles.Add(logColumn)

        ' Server, database, user id and password all come from text boxes on the login form, so
        ' that form's controls must still hold the values used at sign-in.
        connection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text

        ' Each query reads the @Creditor parameter from the command's Parameters collection. That
        ' value is added once, below.
        Dim docketQuery As String = "Select * From tblDocket  " &
                            "  WHERE tblDocket.Creditor=@Creditor"

        Dim debtQuery As String = "Select * From tblDocket  " &
                            "  WHERE tblDocket.Creditor=@Creditor"
        ' The value is the creditor text typed on the billing customer search form at the time
        ' this form loads. The parameter stays on the shared command for every later fill,
        ' including the client and login queries.
        command.Parameters.AddWithValue("@Creditor", Billing.CustomerSearchForm._currentInput.Text)

        Dim clientQuery As String = "Select * From tblClient"

        Dim loginQuery As String = "Select * From tblLoginIds"
        connection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Database=" & App.Controls.LoginForm._lastUserBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text

        ' The outer Try catches a failed Open. The inner Try catches failures while querying, so
        ' the two cases show different messages. Finally closes the connection in both cases.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = docketQuery
                adapter.SelectCommand = command
                ' The connection is already open, so Fill uses it and leaves it open for the next
                ' query.
                adapter.Fill(docketData)

                command.Connection = connection
                command.CommandText = debtQuery
                adapter.SelectCommand = command
                adapter.Fill(debtData)

                command.Connection = connection
                command.CommandText = clientQuery
                adapter.SelectCommand = command
                adapter.Fill(clientData)

                command.Connection = connection
                command.CommandText = loginQuery
                adapter.SelectCommand = command
                adapter.Fill(loginData)

                ' The combo shows each client's name and yields its ClientID as SelectedValue.
                UnitCombo.DataSource = clientData
                UnitCombo.DisplayMember = "ClientName"
                UnitCombo.ValueMember = "ClientID"


                ' Rows from the login table fill the category combo. Name is shown and LogInID is
                ' the value.
                CategoryCombo.DataSource = loginData
                CategoryCombo.DisplayMember = "Name"
                CategoryCombo.ValueMember = "LogInID"

            Catch exp As MySqlException
                ' On a query error the remaining fills are skipped, so later tables stay empty and
                ' neither combo gets a data source.
                MsgBox("Error: " & exp.Message)
            End Try
        Catch exp As MySqlException
            MessageBox.Show("Connection Failure" & exp.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try

        ' The grid and the shared tables are set even when loading failed, so the tables may be
        ' empty or have no columns.
        ItemsGrid.DataSource = docketData
        ' The shared members receive the same DataTable objects the controls are bound to, so
        ' edits made through the controls show up there too.
        DataEntryForm.ClientTable = docketData
        DataEntryForm.DebtTable = debtData
        ' A failed open or fill leaves debtData without the columns the bindings below name.
        If debtData.Columns.Count = 0 Then Return

        ' All these controls bind to the same debtData object, so they share one position and move
        ' together. The grid and TextBox17 use docketData, so selecting a grid row does not
        ' move these fields.
        TextBox3.DataBindings.Add(New Binding("Text", debtData, "DocketId"))
        ' Each field is bound three times, to three sets of controls, so all three sets always
        ' show the same row.
        SearchTextBox.DataBindings.Add(New Binding("Text", debtData, "ClientName"))
        FilterTextBox.DataBindings.Add(New Binding("Text", debtData, "CreditorFileNumber"))

        TextBox18.DataBindings.Add(New Binding("Text", debtData, "Creditor"))
        TextBox19.DataBindings.Add(New Binding("Text", debtData, "StartDate"))
        TextBox20.DataBindings.Add(New Binding("Text", debtData, "DateModified"))
        TextBox21.DataBindings.Add(New Binding("Text", debtData, "UpForResale"))
        TotalLabel.DataBindings.Add(New Binding("Text", debtData, "Description"))
        QueryTextBox.DataBindings.Add(New Binding("Text", debtData, "InterestRate"))
        TextBox4.DataBindings.Add(New Binding("Text", debtData, "StartBalance"))
        TextBox5.DataBindings.Add(New Binding("Text", debtData, "CollectionBalance"))
        TextBox6.DataBindings.Add(New Binding("Text", debtData, "Contingency"))
        TextBox9.DataBindings.Add(New Binding("Text", debtData, "Client"))

        TextBox12.DataBindings.Add(New Binding("Text", debtData, "DocketId"))
        TextBox13.DataBindings.Add(New Binding("Text", debtData, "ClientName"))
        TextBox14.DataBindings.Add(New Binding("Text", debtData, "CreditorFileNumber"))

        TextBox15.DataBindings.Add(New Binding("Text", debtData, "Creditor"))
        TextBox22.DataBindings.Add(New Binding("Text", debtData, "StartDate"))
        TextBox26.DataBindings.Add(New Binding("Text", debtData, "DateModified"))
        TextBox27.DataBindings.Add(New Binding("Text", debtData, "UpForResale"))
        TextBox28.DataBindings.Add(New Binding("Text", debtData, "Description"))
        TextBox29.DataBindings.Add(New Binding("Text", debtData, "InterestRate"))
        TextBox30.DataBindings.Add(New Binding("Text", debtData, "StartBalance"))
        MobileTextBox.DataBindings.Add(New Binding("Text", debtData, "CollectionBalance"))
        FaxTextBox.DataBindings.Add(New Binding("Text", debtData, "Contingency"))
        NotesTextBox.DataBindings.Add(New Binding("Text", debtData, "Client"))

        CompanyTextBox.DataBindings.Add(New Binding("Text", debtData, "DocketId"))
        StateTextBox.DataBindings.Add(New Binding("Text", debtData, "ClientName"))
        PhoneTextBox.DataBindings.Add(New Binding("Text", debtData, "CreditorFileNumber"))

        CountryTextBox.DataBindings.Add(New Binding("Text", debtData, "Creditor"))
        ZipTextBox.DataBindings.Add(New Binding("Text", debtData, "StartDate"))
        CityTextBox.DataBindings.Add(New Binding("Text", debtData, "DateModified"))
        AddressTextBox2.DataBindings.Add(New Binding("Text", debtData, "UpForResale"))
        EmailTextBox2.DataBindings.Add(New Binding("Text", debtData, "Description"))
        NameTextBox.DataBindings.Add(New Binding("Text", debtData, "InterestRate"))
        WebsiteTextBox.DataBindings.Add(New Binding("Text", debtData, "StartBalance"))
        CurrentBalanceBox.DataBindings.Add(New Binding("Text", debtData, "CollectionBalance"))

        ' Only this box follows the grid's current row, because it shares docketData with
        ' ItemsGrid.
        TextBox17.DataBindings.Add(New Binding("Text", docketData, "DocketId"))
        ' This is a single copy made at load, since the label is not bound. It keeps the first
        ' row's name and file number even after the position moves.
        ErrorLabel.Text = SearchTextBox.Text & FilterTextBox.Text

        ' Code elsewhere reads this shared status value. The text is set here as it stands.
        DataEntryForm.StatusMessage = "H0         "
    End Sub

    ''' <summary>
    ''' Blank, whitespace-only or non-numeric input clears the label. Any other text goes through
    ''' CDbl.
    ''' </summary>
    Private Sub NormalizeAmount(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QueryTextBox.Leave
        ' Trimming is applied only for the empty test. IsNumeric and CDbl read the untrimmed text.
        Select Case QueryTextBox.Text.Trim()
            Case ""
                AmountLabel.Text = ""

            Case Else
                If Not IsNumeric(QueryTextBox.Text) Then
                    AmountLabel.Text = ""
                    Exit Sub
                End If
                Dim amount As Double = CDbl(QueryTextBox.Text)
                ' The pattern groups thousands and always keeps two decimals. For example 1234.5
                ' becomes 1,234.50 and 7 becomes 7.00, using the current culture's separators.
                AmountLabel.Text = Format(amount, "##,##0.00")

        End Select
    End Sub

    ''' <summary>
    ''' CheckedChanged fires on both check and uncheck. The loop body runs at most once, only while
    ''' the radio is checked, because Exit Do leaves right after the tab is selected.
    ''' </summary>
    Private Sub ActivateSelectedTab(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthRadio.CheckedChanged
        Do While SixthRadio.Checked = True
            MainTabs.SelectedTab = FirstTab
            Exit Do
        Loop
    End Sub

    ''' <summary>
    ''' Acts only when the radio becomes checked. Unchecking leaves the current tab alone.
    ''' </summary>
    Private Sub SelectSecondTabOnFifthRadio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthRadio.CheckedChanged
        Select Case FifthRadio.Checked
            Case True
                MainTabs.SelectedTab = SecondTab
        End Select
    End Sub

    ''' <summary>
    ''' The fourth, third, second and first radios all lead to the same third tab.
    ''' </summary>
    Private Sub SelectThirdTabOnFourthRadio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthRadio.CheckedChanged
        Select Case FourthRadio.Checked
            Case True
                MainTabs.SelectedTab = ThirdTab
        End Select
    End Sub

    Private Sub SelectThirdTabOnThirdRadio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdRadio.CheckedChanged
        Select Case ThirdRadio.Checked
            Case True
                MainTabs.SelectedTab = ThirdTab
        End Select
    End Sub

    Private Sub SelectThirdTabOnSecondRadio(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondRadio.CheckedChanged
        If SecondRadio.Checked = True Then
            MainTabs.SelectedTab = ThirdTab
        End If
    End Sub

    ''' <summary>
    ''' This is the only radio handler that also acts on uncheck. InputBox is usable only while
    ''' FirstRadio is checked.
    ''' </summary>
    Private Sub ToggleEnabledOnCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstRadio.CheckedChanged
        Select Case FirstRadio.Checked
            Case True
                MainTabs.SelectedTab = ThirdTab
                InputBox.Enabled = True
            Case False
                InputBox.Enabled = False
        End Select
    End Sub

    ''' <summary>
    ''' Each test is independent, so if options in separate groups are checked, several routines run
    ''' in this fixed order. DeleteRecord and then LoadRecords always come last.
    ''' </summary>
    Private Sub UpdateTabSelection(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        If SixthRadio.Checked = True Then
            SaveRecord3()
        End If

        If FifthRadio.Checked = True Then
            SaveRecord2()
        End If

        ' Or evaluates all four radios, and SaveAmendment runs once if any of them is checked.
        If FourthRadio.Checked Or ThirdRadio.Checked Or SecondRadio.Checked Or FirstRadio.Checked Then
            SaveAmendment()
        End If

        If RadioButton22.Checked = True Then
            SaveRecord()
        End If

        If EnableCheck.Checked = True Then
            DeleteRecord()
            ' The reload runs only after a delete, so the shown records refresh only when
            ' EnableCheck is ticked.
            LoadRecords()
        End If
    End Sub

End Class
End Namespace
