' Loads customer, case and activity data from a MySQL database when the billing form opens, and
' shows it in two grids and many bound text boxes and labels. The method first builds a column
' layout for each grid. It then opens one connection using the login form's server and
' credentials, and fills four DataTables through a single reused command and adapter. Two of the
' queries are filtered by the text in NameTextBox at load time. The filled tables are assigned to
' the grids, kept in form fields and bound column by column to controls, and the refresh timer is
' started last.
Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event, before the form is first shown, so the grids and boxes are
    ''' populated by the time the user sees them. The catch blocks below only report errors and then
    ''' fall through, so the code after them runs whether or not the queries succeeded.
    ''' </summary>
    Private Sub LoadGrids(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connect As New MySqlConnection
        Dim command As New MySqlCommand
        Dim clients As New MySqlDataAdapter
        Dim dt_customerdetails As New DataTable
        Dim dt_TempCustinfo As New DataTable
        Dim dt_casesActivity As New DataTable
        Dim dt_TempCaseActivities As New DataTable
        ' This style is for ResultsGrid; the second style further down is for HistoryGrid. Both
        ' turn sorting off and use the same alternating and selection colours, so the two grids
        ' look alike.
        Dim myGridtable1 As New DataGridTableStyle


        ' With sorting off, clicking a header does not reorder rows, and the grid keeps the order
        ' in which the rows were filled.
        myGridtable1.AllowSorting = False
        myGridtable1.AlternatingBackColor = Color.GhostWhite
        myGridtable1.SelectionBackColor = Color.LightSteelBlue

        Dim casetext As New DataGridTextBoxColumn
        With casetext
            ' A column style's MappingName must match a column name in the bound table for the
            ' column to show data. Once this style applies, only columns that have a style here
            ' are displayed, so the remaining customerdetails columns appear only in the bound
            ' boxes further down.
            .MappingName = "caseNumber"
            .HeaderText = "Case#"
            .Width = 63
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            ' ReadOnly is set on every grid column, so grid cells cannot be edited. The bound text
            ' boxes further down are not made read-only in this method, so edits made in them
            ' change the in-memory row.
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(casetext)
        ' The style is attached to the grid after its first column. The grid holds this same style
        ' object, so the columns added to its GridColumnStyles afterwards, down to
        ' CreditCardNumber, become part of the style the grid uses.
        Me.ResultsGrid.TableStyles.Add(myGridtable1)
        'setting datagrid table columns
        '===========================================================
        Dim name As New DataGridTextBoxColumn
        With name
            .MappingName = "Customer"
            .HeaderText = "Customer"
            ' The seven ResultsGrid column widths add up to 63 + 115 + 115 + 63 + 75 + 100 + 130 =
            ' 661 pixels.
            .Width = 115
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(name)

        Dim FirstName As New DataGridTextBoxColumn
        With FirstName
            .MappingName = "FirstName"
            .HeaderText = "First Name"
            .Width = 115
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(FirstName)

        Dim status As New DataGridTextBoxColumn
        With status
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
            .MappingName = "status"
            .HeaderText = "Status"
            .Width = 63
            .NullText = ""
        End With
        myGridtable1.GridColumnStyles.Add(status)

        Dim id As New DataGridTextBoxColumn
        With id
            .MappingName = "Prompt"
            .HeaderText = "Prompt"
            .Width = 75
            ' NullText is what a cell shows when its value is DBNull, so a row with no prompt
            ' value reads "Inbound" instead of blank. The other columns in this style use an empty
            ' string and show nothing.
            .NullText = "Inbound"
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(id)

        Dim amt As New DataGridTextBoxColumn
        With amt
            .MappingName = "amt"
            .HeaderText = "Amount"
            .Width = 100
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(amt)

        Dim CreditCardNumber As New DataGridTextBoxColumn
        With CreditCardNumber
            .MappingName = "CreditCardNumber"
            .HeaderText = "Credit Card Number"
            .Width = 130
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridtable1.GridColumnStyles.Add(CreditCardNumber)

        '=====================================================================================
        Dim myGridTable As New DataGridTableStyle
        ' HistoryGrid's style repeats the same settings. Its five column widths add up to 110 +
        ' 100 + 85 + 240 + 125 = 660 pixels.
        myGridTable.AllowSorting = False
        myGridTable.AlternatingBackColor = Color.GhostWhite
        myGridTable.SelectionBackColor = Color.LightSteelBlue

        Dim CustomerID As New DataGridTextBoxColumn
        With CustomerID
            .MappingName = "CustomerID"
            .HeaderText = "CustomerID"
            .Width = 110
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridTable.GridColumnStyles.Add(CustomerID)
        ' Same pattern as ResultsGrid: the style is attached after its first column, and the later
        ' column styles are added to the same object.
        HistoryGrid.TableStyles.Add(myGridTable)

        Dim caseid As New DataGridTextBoxColumn
        With caseid
            .MappingName = "CaseID"
            .HeaderText = "CaseID"
            .Width = 100
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridTable.GridColumnStyles.Add(caseid)

        Dim packettype As New DataGridTextBoxColumn
        With packettype
            .MappingName = "PacketType"
            .HeaderText = "PType"
            .Width = 85
            ' A DBNull packet type is displayed as "Invoice" in HistoryGrid.
            .NullText = "Invoice"
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridTable.GridColumnStyles.Add(packettype)

        Dim Caselink As New DataGridTextBoxColumn
        With Caselink
            .MappingName = "Caselink"
            .HeaderText = "Option"
            .Width = 240
            .NullText = ""
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
        End With
        myGridTable.GridColumnStyles.Add(Caselink)

        Dim Time As New DataGridTextBoxColumn
        With Time
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
            .MappingName = "Time"
            .HeaderText = "Time"
            .Width = 125
            .NullText = ""
        End With
        myGridTable.GridColumnStyles.Add(Time)

        ' Builds the connection string from the text currently in the login form's server, user
        ' and password boxes, pointing at the customers database. The setting allow user
        ' variables=true lets SQL text contain @name session variables without the connector
        ' treating them as missing parameters.
        connect.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";userid=" & LoginForm._lastUserBox.Text & "; password=" & LoginForm._lastPasswordBox.Text & "; database=customers ;allow user variables=true"
        Dim sqlEnd As String = "'"
        Dim sql1 As String = "SELECT * FROM customerdetails"
        Dim sql2 As String = "SELECT * FROM tempcustinfo WHERE case_id = '"
        ' NameTextBox is read here, before it is bound to case_id further down, so the filter uses
        ' whatever text the box holds when the form loads. EscapeString backslash-escapes quotes
        ' and backslashes. For example, a box holding 12'A produces WHERE case_id = '12\'A', which
        ' stays inside the single quotes added by sqlEnd.
        sql2 = sql2 & MySqlHelper.EscapeString(NameTextBox.Text) & sqlEnd
        Dim sql3 As String = "SELECT * FROM casesactivity WHERE case_id = '"
        sql3 = sql3 & MySqlHelper.EscapeString(NameTextBox.Text) & sqlEnd
        ' sql1 and sql4 have no WHERE clause, so every row of customerdetails and
        ' tempcaseactivities is loaded.
        Dim sql4 As String = "SELECT * FROM tempcaseactivities"
        connect.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";userid=" & LoginForm._lastUserBox.Text & "; password=" & LoginForm._lastPasswordBox.Text & "; database=customers ;allow user variables=true"
        Try
            ' Opening the connection explicitly keeps it open across all four Fill calls. The
            ' adapter leaves a connection it did not open in the state it found it, so each Fill
            ' reuses this connection instead of reconnecting.
            connect.Open()
            Try
                ' One command and one adapter are reused: each block swaps in new SQL and
                ' reassigns SelectCommand before filling the next table. The order matters only on
                ' failure, because the first query that throws skips every Fill after it.
                command.Connection = connect
                command.CommandText = sql1
                clients.SelectCommand = command
                clients.Fill(dt_customerdetails)

                command.Connection = connect
                command.CommandText = sql2
                clients.SelectCommand = command
                clients.Fill(dt_TempCustinfo)


                command.Connection = connect
                command.CommandText = sql3
                clients.SelectCommand = command
                clients.Fill(dt_casesActivity)

                command.Connection = connect
                command.CommandText = sql4
                clients.SelectCommand = command
                clients.Fill(dt_TempCaseActivities)

            Catch ex As MySqlException
                ' Reached when the connection opened but a query failed. Tables filled before the
                ' failure keep their rows, and the rest stay empty with no columns.
                MsgBox("can not open on secondry connection =" & ex.Message)
            End Try
        Catch ex As MySqlException
            ' Reached when Open itself fails, so all four tables stay empty.
            MessageBox.Show("error connecting to the database = " & ex.Message)
        Finally
            ' Closes the connection whether the queries succeeded, failed or never ran. The filled
            ' DataTables are disconnected, so they stay usable after the connection closes.
            If connect.State <> ConnectionState.Closed Then
                connect.Close()
            End If
        End Try

        ' ResultsGrid and the boxes bound to dt_customerdetails below use the same table and the
        ' form's BindingContext, so they share one CurrencyManager. Selecting a row in the grid
        ' moves every box bound to that table to the same row. HistoryGrid and SubjectTextBox are
        ' linked the same way through dt_casesActivity.
        ResultsGrid.DataSource = dt_customerdetails
        HistoryGrid.DataSource = dt_casesActivity
        ' These fields refer to the same DataTable objects as the grids and bindings, not copies,
        ' so a change made through any of them is seen through the others. dt_TempCaseActivities
        ' gets no field and is reachable only through its bindings.
        MainTable = dt_customerdetails
        DetailTable = dt_TempCustinfo
        DetailTable2 = dt_casesActivity


        ' Each binding needs its column to exist in the table. DataTable column lookup ignores
        ' case when only one column matches, so names such as "firstname" and "OPtion" resolve
        ' regardless of their exact case in the table. Text bindings write edits back to the bound
        ' row in memory only; nothing in this method saves to the database.
        NotesTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "CustomerID"))
        ' After this binding, the box shows the current row's case_id. The filtered queries above
        ' already ran with the earlier text and are not rerun here when the row changes.
        NameTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "case_id"))
        TitleLabel.DataBindings.Add(New Binding("Text", dt_customerdetails, "DceID"))
        HeaderLabel.DataBindings.Add(New Binding("Text", dt_customerdetails, "RepName"))
        ' StatusBox further down is bound to the same status column, so it and this label show the
        ' same value for the current row.
        CountLabel.DataBindings.Add(New Binding("Text", dt_customerdetails, "status"))
        CodeTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "DateModified"))
        PaymentAmountPositiveBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "CreditCardNumber"))
        EmailTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "DateCreated"))
        AmtBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "amt"))
        QuantityTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "caseNumber"))
        PhoneTextBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "Customer"))
        PacketTypeBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "PacketType"))
        FirstNameBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "firstname"))
        TypeIdBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "type_id"))
        StatusBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "status"))
        PromptBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "prompt"))
        OptionBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "OPtion"))
        ModifiedByBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "modified_by"))
        CreatedByBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "Created_by"))
        CustomerIdBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "customer_id"))
        InqStatusBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "InqStatus"))
        CaseFromBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "CaseFrom"))
        PhclidBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "PHCLID"))
        FirstComFromBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "FirstComFrom"))
        LeadRepBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "LEADREP"))
        CaseCreatedByBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "case_created_by"))
        LastNameBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "lastname"))
        DeceasedIdBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "deceasedid"))
        ClosedBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "Closed"))
        PublicCaseBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "Public_case"))
        SystemIdBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "System_id"))
        MiddleInitialBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "MI"))
        CustomerFirstNameBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "first_name"))
        CustomerLastNameBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "last_name"))
        CaseLinkBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "Caselink"))
        EmployeeIdBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "employee_id"))
        DateClosedBox.DataBindings.Add(New Binding("Text", dt_customerdetails, "DateClosed"))
        ' From here the boxes follow dt_TempCustinfo, which holds only the rows whose case_id
        ' matched the load-time filter. With no match, the table has columns but no rows, and
        ' these boxes stay blank. This table's position is separate from ResultsGrid's, so
        ' selecting a customer there does not move these boxes.
        SearchTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "Customer"))
        AmountTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "firstname"))
        CommentTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "lastname"))
        NotesTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "sex"))
        TotalLabel2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "date_of_birth"))
        SearchBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "line2"))
        TitleBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "reference"))
        SearchTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "city"))
        StateBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "state"))
        NoteBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "ZipCode"))
        CustomerEmailBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "email"))
        PathBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "home_phone"))
        CellPhoneBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "cell"))
        UserBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "maiden_name"))
        Me.EmailBox3.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "comments"))
        Me.PasswordBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "DceID"))
        NameTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "DateCreated"))
        EmailTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "DateModified"))
        PhoneTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "first_name"))
        AddressTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "last_name"))
        CityTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "MI"))
        ZipTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "customer_id"))
        AttorneyLettersBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "attorney_letters"))
        Me.PhoneBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "work_phone"))
        Me.CityBox3.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "line1"))
        Me.CountryBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "country"))
        Me.ZipBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "postal_code"))
        Me.StreetBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "street"))
        Me.RegionBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "region"))
        Me.CompanyBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "company"))
        Me.WebsiteBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "website"))
        FaxBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "fax"))
        AmountBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "balance"))
        QuantityBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "payments"))
        DiscountBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "discount"))
        TotalBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "total_due"))
        TaxBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "interest"))
        ShippingBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "fees"))
        CommentBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "notes"))
        TitleTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "title"))
        SubjectTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "middle_name"))
        PriceTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "amount_owed"))
        ReferenceBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "account_number"))
        EmployerBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "employer"))
        SpouseBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "spouse"))
        CodeTextBox2.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "client_code"))
        UnitTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "unit"))
        FilterTextBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "status_code"))
        PrimaryPhoneBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "primary_phone"))
        BirthDateBox.DataBindings.Add(New Binding("Text", dt_TempCustinfo, "birth_date"))
        ' These five boxes follow dt_TempCaseActivities, which no grid displays. Nothing in this
        ' method changes that table's position, so they show its first row.
        PostPaymentLetterBox.DataBindings.Add(New Binding("Text", dt_TempCaseActivities, "post_payment_letter"))
        ReversePaymentLetterBox.DataBindings.Add(New Binding("Text", dt_TempCaseActivities, "reverse_payment_letter"))
        PostPaymentLetterNameBox.DataBindings.Add(New Binding("Text", dt_TempCaseActivities, "post_payment_letter_name"))
        ReversePaymentLetterNameBox.DataBindings.Add(New Binding("Text", dt_TempCaseActivities, "reverse_payment_letter_name"))
        CreditCardEnabledBox.DataBindings.Add(New Binding("Text", dt_TempCaseActivities, "credit_card_enabled"))
        ' SubjectTextBox shares dt_casesActivity with HistoryGrid, so it shows the CustomerID of
        ' whichever history row is selected.
        SubjectTextBox.DataBindings.Add(New Binding("Text", dt_casesActivity, "CustomerID"))

        ' Started only after the tables are filled and all bindings are in place.
        RefreshTimer.Start()
    End Sub

End Class
End Namespace
