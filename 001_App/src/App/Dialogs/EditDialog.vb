Imports MySql.Data.MySqlClient
Imports App.Controls
Namespace App.Dialogs
''' <summary>
''' Sort settings dialog for the list named by MainForm2.LookupResult. On load it shows the list
''' name and the current sort field, and presets the radio buttons from a stored value. The save
''' button writes the field and order to the table that belongs to that list. Every step keys off
''' the same LookupResult string. A new list kind therefore needs a branch in the caption block, the
''' binding block, the save block and UNLIMITED.
''' </summary>
Public NotInheritable Class EditDialog

    ''' <summary>
    ''' The designer leaves Creditor and ASCENDING checked and TextBox1 set to "Unlimited". These
    ''' defaults stand when LookupResult matches no branch on load, or when the bound value matches
    ''' none of the presets in TYPEBOX_TextChanged.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Closes the dialog without writing anything, so PrimaryTextBox on MainForm2 keeps its value.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Hide takes the dialog off screen, and Dispose then releases it and its controls. A
        ' disposed form cannot be shown again, so each later use needs a new EditDialog.
        Me.Hide()
        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Works in three steps: set the caption and copy the main form's field, read CLIENT into dt1,
    ''' then bind TYPEBOX to one column of dt1. The order matters, because the binding needs the
    ''' filled table and its TextChanged needs the radio buttons to exist.
    ''' </summary>
    Private Sub sortby4_load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every branch copies PrimaryTextBox into TextBox1; only the Label2 caption differs
        ' between lists. When no branch matches, TextBox1 keeps "Unlimited" and Label2 stays
        ' blank.
        If MainForm2.LookupResult = "CREDITORS" Then
            ' The caption set here is display only. The binding block and the save block test
            ' LookupResult again rather than reading Label2, so a caption can change without
            ' affecting what is read or written.
            Me.Label2.Text = "CREDITORS"
            ' TextBox1 now holds the main form's current sort field. The save compares this text
            ' with Unlimited and otherwise writes it as TYPERFIELD, so the dialog edits the main
            ' form's value, not a value read from the database.
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The key is the singular DEBTOR while the caption is plural. The binding reads column
        ' DEBTOR, and the save writes to table DEBTOR.
        If MainForm2.LookupResult = "DEBTOR" Then
            Me.Label2.Text = "DEBTORS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' COMPANY is one of several keys whose save lands in table COMPANY. caselist and the three
        ' ADDRESS keys write there too, so their stored settings overwrite each other.
        If MainForm2.LookupResult = "COMPANY" Then
            Me.Label2.Text = "COMPANIES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' "caselist" shares the CASES caption, but on save it writes to COMPANY, the same table as
        ' the COMPANY list.
        If MainForm2.LookupResult = "caselist" Then
            Me.Label2.Text = "CASES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' creditlist shows the same caption as the CREDITORS key. The save for both goes to table
        ' CREDITORS, as it does for the three CREDITADDRESS keys.
        If MainForm2.LookupResult = "creditlist" Then
            Me.Label2.Text = "CREDITORS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' "debtlist" saves to CLIENT, the same table the load reads its presets from.
        If MainForm2.LookupResult = "debtlist" Then
            Me.Label2.Text = "DEBTORS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' "CasePayments" and "CASEPAYMENTS" each have a branch of their own; the second is further
        ' down. Both save to the CASEPAYMENTS table.
        If MainForm2.LookupResult = "CasePayments" Then
            Me.Label2.Text = "PAYMENTS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' PAYHISTORY is matched a second time further down. The later assignment wins, so Label2
        ' ends as "CreditorPaymentHistory", not "CreditPayments".
        If MainForm2.LookupResult = "PAYHISTORY" Then
            Me.Label2.Text = "CreditPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' Matched again further down, so Label2 ends as "DebtorPaymentHistory".
        If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
            Me.Label2.Text = "ClientPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' Matched again further down, so Label2 ends as "CompanyPaymentHistory".
        If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
            Me.Label2.Text = "NClientPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' CUSTOMFIELD and CUSTOMFIELD1 to CUSTOMFIELD9 follow one pattern: the caption, the bound
        ' column and the saved table all carry the key's own name.
        If MainForm2.LookupResult = "CUSTOMFIELD" Then
            Me.Label2.Text = "CUSTOMFIELD"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD1" Then
            Me.Label2.Text = "CUSTOMFIELD1"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD2" Then
            Me.Label2.Text = "CUSTOMFIELD2"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD3" Then
            Me.Label2.Text = "CUSTOMFIELD3"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD4" Then
            Me.Label2.Text = "CUSTOMFIELD4"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD5" Then
            Me.Label2.Text = "CUSTOMFIELD5"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD6" Then
            Me.Label2.Text = "CUSTOMFIELD6"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD7" Then
            Me.Label2.Text = "CUSTOMFIELD7"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CUSTOMFIELD8" Then
            Me.Label2.Text = "CUSTOMFIELD8"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' CUSTOMFIELD9 is the last numbered key. Another number would need its own branch here, in
        ' the binding block, in the save block and in UNLIMITED.
        If MainForm2.LookupResult = "CUSTOMFIELD9" Then
            Me.Label2.Text = "CUSTOMFIELD9"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' CONSULTATIONS, ALLEVENTS and CONTACTS use the key as the caption, the bound column and
        ' the saved table name alike.
        If MainForm2.LookupResult = "CONSULTATIONS" Then
            Me.Label2.Text = "CONSULTATIONS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "ALLEVENTS" Then
            Me.Label2.Text = "ALLEVENTS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The caption adds an S, while the key, the bound column and the saved table are FILLING
        ' without it.
        If MainForm2.LookupResult = "FILLING" Then
            Me.Label2.Text = "FILLINGS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CONTACTS" Then
            Me.Label2.Text = "CONTACTS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        'All Check Lists
        If MainForm2.LookupResult = "SERVICES" Then
            ' SERVICES and SERVICESLIST both save to the SERVICES table, and EXPENSES and
            ' EXPENSESLIST both save to EXPENSES. Each pair therefore shares one stored setting.
            Me.Label2.Text = "SERVICES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "EXPENSES" Then
            Me.Label2.Text = "EXPENSES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "SERVICESLIST" Then
            Me.Label2.Text = "SERVICESLIST"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "EXPENSESLIST" Then
            Me.Label2.Text = "EXPENSESLIST"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' CASEPAYMENTS is the upper-case twin of CasePayments. This branch gives the caption
        ' CASEPAYMENTS, where the other one gives PAYMENTS.
        If MainForm2.LookupResult = "CASEPAYMENTS" Then
            Me.Label2.Text = "CASEPAYMENTS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' CLIENTFILLINGS has its own caption and bound column, but its save shares table FILLING
        ' with the FILLING key.
        If MainForm2.LookupResult = "CLIENTFILLINGS" Then
            Me.Label2.Text = "CLIENTFILLINGS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        'History
        If MainForm2.LookupResult = "CASEHISTORY" Then
            ' The three plain history keys use the key as their caption. Among them, only
            ' CASEHISTORY's save names CASENUMBER in its WHERE clause; the other two name
            ' CLIENTCODES.
            Me.Label2.Text = "CASEHISTORY"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CLIENTSHISTORY" Then
            Me.Label2.Text = "CLIENTSHISTORY"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CORPHISTORY" Then
            Me.Label2.Text = "CORPHISTORY"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' The caption here is mixed case, while the key, the bound column and the target table
        ' stay upper case.
        If MainForm2.LookupResult = "COMMUNICATIONSHISTORY" Then
            Me.Label2.Text = "CommunicationsHistory"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' The C suffix appears in the key, the caption and the bound column, but the save writes
        ' to COMMUNICATIONSHISTORY without it.
        If MainForm2.LookupResult = "COMMUNICATIONSHISTORYC" Then
            Me.Label2.Text = "CommunicationsHistoryC"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' This replaces the caption set for the same key higher up in this handler.
        If MainForm2.LookupResult = "PAYHISTORY" Then
            Me.Label2.Text = "CreditorPaymentHistory"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
            ' TextBox1 gets the same PrimaryTextBox text a second time, so the repeated match
            ' leaves its value as the first match set it.
            Me.Label2.Text = "DebtorPaymentHistory"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
            Me.Label2.Text = "CompanyPaymentHistory"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The three ADDRESS keys all save to COMPANY, and the three CREDITADDRESS keys all save to
        ' CREDITORS.
        If MainForm2.LookupResult = "ADDRESS1" Then
            Me.Label2.Text = "ADDRESS1"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "ADDRESS2" Then
            Me.Label2.Text = "ADDRESS2"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "ADDRESS3" Then
            Me.Label2.Text = "ADDRESS3"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CREDITADDRESS1" Then
            Me.Label2.Text = "CREDITADDRESS1"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CREDITADDRESS2" Then
            Me.Label2.Text = "CREDITADDRESS2"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CREDITADDRESS3" Then
            Me.Label2.Text = "CREDITADDRESS3"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The CONTACTQUERTY keys bind to columns QUERTY1 to QUERTY4 on load, but save to tables
        ' CONTACTQUERTY1 to CONTACTQUERTY4.
        If MainForm2.LookupResult = "CONTACTQUERTY1" Then
            Me.Label2.Text = "CONTACTQUERTY1"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY2" Then
            Me.Label2.Text = "CONTACTQUERTY2"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY3" Then
            Me.Label2.Text = "CONTACTQUERTY3"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY4" Then
            Me.Label2.Text = "CONTACTQUERTY4"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        'Credits
        If MainForm2.LookupResult = "CREDITS" Then
            ' CREDITS and TRUSTCREDITS have separate captions and bound columns, yet both save to
            ' table CREDITS.
            Me.Label2.Text = "CREDITS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "TRUSTCREDITS" Then
            Me.Label2.Text = "TRUSTCREDITS"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The key CreditPayments matches, letter for letter, the first caption set for PAYHISTORY,
        ' but it is a key of its own: it binds column CreditPayments and saves to table
        ' CreditPayments.
        If MainForm2.LookupResult = "CreditPayments" Then
            Me.Label2.Text = "CreditPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' The caption reads DebtorPayments, although the key, the bound column and the table are
        ' all CLIENTSPAYMENTS. NCLIENTSPAYMENTS is likewise captioned CompanyPayments below.
        If MainForm2.LookupResult = "CLIENTSPAYMENTS" Then
            Me.Label2.Text = "DebtorPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "NCLIENTSPAYMENTS" Then
            Me.Label2.Text = "CompanyPayments"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' From here to the end of the caption block, each key serves as its own caption, bound
        ' column and saved table.
        If MainForm2.LookupResult = "ACCOUNTNUMBER" Then
            Me.Label2.Text = "ACCOUNTNUMBER"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "NAMEE" Then
            Me.Label2.Text = "NAMEE"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "FIRSTNAMEE" Then
            Me.Label2.Text = "FIRSTNAMEE"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "FRTNAME" Then
            Me.Label2.Text = "FRTNAME"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        If MainForm2.LookupResult = "CREDITORNOTES" Then
            Me.Label2.Text = "CREDITORNOTES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        If MainForm2.LookupResult = "CLIENTNOTES" Then
            Me.Label2.Text = "CLIENTNOTES"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If
        ' TRUSTNAME is the last key this block knows. Any unlisted key leaves Label2 blank and
        ' TextBox1 at Unlimited, and the binding block adds no binding for it.
        If MainForm2.LookupResult = "TRUSTNAME" Then
            Me.Label2.Text = "TRUSTNAME"
            Me.TextBox1.Text = MainForm2.PrimaryTextBox.Text
        End If

        ' The connection is built from the last server, user and password entered on LoginForm, so
        ' those boxes must still hold their values when this dialog opens. Allow Zero Datetime
        ' lets rows with zero dates load instead of failing the fill. TreatTinyAsBoolean=false
        ' keeps TINYINT(1) columns numeric rather than Boolean.
        Dim ep1 As MySqlConnection = New MySqlConnection()
        ' The command is created without a connection. It is attached to ep1 only after Open
        ' succeeds inside the Try.
        Dim ecom1 As MySqlCommand = New MySqlCommand()
        ' The adapter gets ecom1 as its SelectCommand inside the inner Try, so Fill runs whatever
        ' CommandText ecom1 holds at that point.
        Dim eadapter1 As New MySqlDataAdapter()
        ' dt1 is local, but each Binding added later keeps a reference to it, so the table lives
        ' as long as TYPEBOX's bindings do. If the fill never runs, dt1 has no columns.
        Dim dt1 As New DataTable
        ' Server, user and password come from LoginForm's boxes, and the Database part reuses the
        ' text of the user box.
        ep1.ConnectionString = _
               "Data Source=" & LoginForm._lastServerBox.Text & _
               ";User Id=" & LoginForm._lastUserBox.Text & _
               ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=" & LoginForm._lastUserBox.Text & ";Allow Zero Datetime=true;TreatTinyAsBoolean=false"

        Dim stt1 As String
        Dim stt2 As String

        stt1 = "SELECT * FROM CREDITORS"

        ' SELECT * returns every column, so one fill serves every key. The binding block then
        ' picks a single column by name.
        stt2 = "SELECT * FROM CLIENT"
        stt2 = stt2

        ep1.ConnectionString = _
              "Data Source=" & LoginForm._lastServerBox.Text & _
              ";User Id=" & LoginForm._lastUserBox.Text & _
              ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=" & LoginForm._lastUserBox.Text & ";Allow Zero Datetime=true;TreatTinyAsBoolean=false"
        ' Open failures and query failures are caught separately, so the message names the step
        ' that failed. A failed query ends the handler after its message; a failed open leaves dt1
        ' empty and the handler goes on to the binding step. Only MySqlException is caught; any
        ' other exception leaves the handler.
        Try

            ' Open sits in the outer Try. When it throws, the inner Try never starts, the outer
            ' Catch reports the error, and the fill is skipped.
            ep1.Open()
            Try

                ' The command is attached here, after Open, so it runs on the connection that has
                ' just opened.
                ecom1.Connection = ep1
                ' stt2 reads CLIENT. Whatever list is active, the stored preset shown in TYPEBOX
                ' comes from a column of this one table. The save path writes to a separate table
                ' per list.
                ecom1.CommandText = stt2
                ' Fill uses this SelectCommand. The adapter has no other command set.
                eadapter1.SelectCommand = ecom1
                ' ep1 is already open here, and Fill leaves an already open connection open. The
                ' Finally below closes it.
                eadapter1.Fill(dt1)
            Catch myerror As MySqlException
                ' The message carries the provider's text for the failed query.
                MsgBox("Error queing to data.  Error Returned is.  " & myerror.Message)
                ' Exit Sub inside the inner Try still runs the outer Finally, so ep1 is closed
                ' before the handler returns. The binding block is skipped, which leaves TYPEBOX
                ' at its designer text and the radio buttons at their defaults.
                Exit Sub
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error Opening connection to Debt Manager Database.  Notify system administrator, error Number is:" & myerror.Message)
        Finally

            ' If Open failed, the connection is still Closed; this check limits Close to the case
            ' where Open succeeded.
            If ep1.State <> ConnectionState.Closed Then
                ' After this Close, dt1 holds the only copy of the data. The bindings read dt1 and
                ' never touch the database.
                ep1.Close()

            End If


        End Try

        ' Each binding takes Text from the named column of dt1 at the current position, which is
        ' the first row. Adding the binding writes that value into TYPEBOX.Text, which raises
        ' TYPEBOX_TextChanged and presets the radio buttons. That is why the bindings come after
        ' the fill. The column has to exist in CLIENT, and dt1 has no columns at all if the fill
        ' failed.
        If MainForm2.LookupResult = "CREDITORS" Then
            ' TYPEBOX.Text is linked to column CREDITORS of dt1. If CLIENT has no such column, Add
            ' throws ArgumentException, and this handler does not catch it. Edits typed into
            ' TYPEBOX flow back only into dt1, which is never saved.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITORS"))
        End If
        If MainForm2.LookupResult = "DEBTOR" Then
            ' Example: if the first CLIENT row holds ADDRESS2: in column DEBTOR, TYPEBOX shows
            ' that text, and TYPEBOX_TextChanged checks Date and Two Types.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "DEBTOR"))
        End If
        If MainForm2.LookupResult = "COMPANY" Then
            ' Example: a stored value of COUNTRY: in column COMPANY checks Creditor and
            ' DESCENDING, so saving without changes writes DESC as ORDERRTYPE.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "COMPANY"))
        End If
        If MainForm2.LookupResult = "caselist" Then
            ' Example: a stored value of Unlimited followed by spaces still matches after Trim,
            ' and it checks Creditor and ASCENDING.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "caselist"))
        End If
        If MainForm2.LookupResult = "creditlist" Then
            ' At most one Text binding may be added per load; a second Add for the same property
            ' throws ArgumentException. The PAYHISTORY family further down checks for this before
            ' adding.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "creditlist"))
        End If
        If MainForm2.LookupResult = "debtlist" Then
            ' debtlist binds column debtlist, read from CLIENT. Its save also targets CLIENT, so
            ' for this key the load and the save touch the same table.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "debtlist"))
        End If
        If MainForm2.LookupResult = "CasePayments" Then
            ' CasePayments binds its own column, separate from the one bound for the upper-case
            ' CASEPAYMENTS key, even though both keys save to the same table.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CasePayments"))
        End If
        If MainForm2.LookupResult = "PAYHISTORY" Then
            ' This is the first Text binding for PAYHISTORY. The repeated test further down finds
            ' it and adds nothing more.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "PAYHISTORY"))
        End If
        If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTSPAYHISTORY"))
        End If
        If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "NCLIENTSPAYHISTORY"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD" Then
            ' Each CUSTOMFIELD key binds the column of the same name. Example: Amount stored there
            ' checks Amount and DESCENDING.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD1" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD1"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD2" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD2"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD3" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD3"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD4" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD4"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD5" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD5"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD6" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD6"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD7" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD7"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD8" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD8"))
        End If
        If MainForm2.LookupResult = "CUSTOMFIELD9" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CUSTOMFIELD9"))
        End If
        ' Example: ADDRESS3: in column CONSULTATIONS checks Date and DESCENDING.
        If MainForm2.LookupResult = "CONSULTATIONS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CONSULTATIONS"))
        End If
        If MainForm2.LookupResult = "ALLEVENTS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "ALLEVENTS"))
        End If
        ' FILLING and CLIENTFILLINGS bind different columns, so their presets can differ even
        ' though their saves share table FILLING.
        If MainForm2.LookupResult = "FILLING" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "FILLING"))
        End If
        If MainForm2.LookupResult = "CONTACTS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CONTACTS"))
        End If
        ' SERVICES and SERVICESLIST bind separate columns of CLIENT, even though both keys save to
        ' table SERVICES.
        If MainForm2.LookupResult = "SERVICES" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "SERVICES"))
        End If
        If MainForm2.LookupResult = "EXPENSES" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "EXPENSES"))
        End If
        If MainForm2.LookupResult = "SERVICESLIST" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "SERVICESLIST"))
        End If
        If MainForm2.LookupResult = "EXPENSESLIST" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "EXPENSESLIST"))
        End If
        If MainForm2.LookupResult = "CASEPAYMENTS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CASEPAYMENTS"))
        End If
        If MainForm2.LookupResult = "CLIENTFILLINGS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTFILLINGS"))
        End If
        ' Example: ASC in column CASEHISTORY checks Amount and ASCENDING. The field button follows
        ' the stored text, not the key.
        If MainForm2.LookupResult = "CASEHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CASEHISTORY"))
        End If
        If MainForm2.LookupResult = "CLIENTSHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTSHISTORY"))
        End If
        If MainForm2.LookupResult = "CORPHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CORPHISTORY"))
        End If
        ' COMMUNICATIONSHISTORY and its C variant bind separate columns but save to the same
        ' table.
        If MainForm2.LookupResult = "COMMUNICATIONSHISTORY" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "COMMUNICATIONSHISTORY"))
        End If
        If MainForm2.LookupResult = "COMMUNICATIONSHISTORYC" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "COMMUNICATIONSHISTORYC"))
        End If
        ' The AndAlso test finds the Text binding added by the earlier PAYHISTORY branch and skips
        ' this Add; a second binding for Text would make Add throw ArgumentException.
        ' DataBindings("Text") returns Nothing only when no Text binding exists.
        If MainForm2.LookupResult = "PAYHISTORY" AndAlso Me.TYPEBOX.DataBindings("Text") Is Nothing Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "PAYHISTORY"))
        End If
        ' This is the same guard as for PAYHISTORY. The earlier CLIENTSPAYHISTORY branch has
        ' already bound Text, so this Add is skipped.
        If MainForm2.LookupResult = "CLIENTSPAYHISTORY" AndAlso Me.TYPEBOX.DataBindings("Text") Is Nothing Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTSPAYHISTORY"))
        End If
        ' The guard skips this Add for the same reason, so the binding made by the first
        ' NCLIENTSPAYHISTORY branch stays.
        If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" AndAlso Me.TYPEBOX.DataBindings("Text") Is Nothing Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "NCLIENTSPAYHISTORY"))
        End If
        '================================= Customer Address's  =================================
        If MainForm2.LookupResult = "ADDRESS1" Then
            ' Example: ADDRESS1: in column ADDRESS1 checks Date and ASCENDING, because the colon
            ' form is one of the nine presets.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "ADDRESS1"))
        End If
        If MainForm2.LookupResult = "ADDRESS2" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "ADDRESS2"))
        End If
        If MainForm2.LookupResult = "ADDRESS3" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "ADDRESS3"))
        End If
        '================================= Creditor Address's  =================================
        If MainForm2.LookupResult = "CREDITADDRESS1" Then
            ' The CREDITADDRESS columns are read from CLIENT like every other key's column; only
            ' the save goes to CREDITORS.
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITADDRESS1"))
        End If
        If MainForm2.LookupResult = "CREDITADDRESS2" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITADDRESS2"))
        End If
        If MainForm2.LookupResult = "CREDITADDRESS3" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITADDRESS3"))
        End If
        ' The column names here drop the CONTACT prefix: CONTACTQUERTY1 reads column QUERTY1 of
        ' CLIENT. On save, however, the branch writes to a table named CONTACTQUERTY1.
        If MainForm2.LookupResult = "CONTACTQUERTY1" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "QUERTY1"))
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY2" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "QUERTY2"))
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY3" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "QUERTY3"))
        End If
        If MainForm2.LookupResult = "CONTACTQUERTY4" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "QUERTY4"))
        End If
        ' Example: Date in column CREDITS checks Amount and Two Types. The word Date selects the
        ' Amount button, not the Date button.
        If MainForm2.LookupResult = "CREDITS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITS"))
        End If
        If MainForm2.LookupResult = "TRUSTCREDITS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "TRUSTCREDITS"))
        End If
        ' Column CreditPayments is a different column from PAYHISTORY, although PAYHISTORY's first
        ' caption in the caption block uses the same word.
        If MainForm2.LookupResult = "CreditPayments" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CreditPayments"))
        End If
        If MainForm2.LookupResult = "CLIENTSPAYMENTS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTSPAYMENTS"))
        End If
        If MainForm2.LookupResult = "NCLIENTSPAYMENTS" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "NCLIENTSPAYMENTS"))
        End If
        If MainForm2.LookupResult = "ACCOUNTNUMBER" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "ACCOUNTNUMBER"))
        End If
        If MainForm2.LookupResult = "NAMEE" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "NAMEE"))
        End If
        If MainForm2.LookupResult = "FIRSTNAMEE" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "FIRSTNAMEE"))
        End If
        If MainForm2.LookupResult = "FRTNAME" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "FRTNAME"))
        End If
        If MainForm2.LookupResult = "CREDITORNOTES" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CREDITORNOTES"))
        End If
        If MainForm2.LookupResult = "CLIENTNOTES" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "CLIENTNOTES"))
        End If
        ' TRUSTNAME is the last binding. A key not listed adds no binding, so TYPEBOX keeps its
        ' designer text and the radio buttons stay as designed.
        If MainForm2.LookupResult = "TRUSTNAME" Then
            Me.TYPEBOX.DataBindings.Add(New Binding("Text", dt1, "TRUSTNAME"))
        End If
    End Sub

    ''' <summary>
    ''' Save button. If TextBox1 reads "Unlimited" after Trim, the UNLIMITED path runs. Any other
    ''' text is stored as the sort field together with the chosen order type.
    ''' </summary>
    Private Sub ImageButton2_Click_1() Handles ImageButton2.Click
        ' ORDERSS is set only on the Else path. It becomes the value of @ORDERRTYPE in whichever
        ' UPDATE the key selects.
        Dim ORDERSS As String

        ' TextBox1 is compared after Trim, so " Unlimited " also takes this path. Any other
        ' spelling is treated as a field name.
        If Me.TextBox1.Text.Trim = "Unlimited" Then

            ' UNLIMITED opens its own connection, writes, sets PrimaryTextBox and disposes the
            ' dialog on success. The rest of this handler sits in the Else, so nothing more runs
            ' after UNLIMITED returns.
            UNLIMITED()

        Else
            ' A new connection and command on each click means Parameters starts empty, so a
            ' failed earlier save leaves no parameters behind for the next try.
            Dim ep As MySqlConnection = New MySqlConnection()
            Dim ecom As MySqlCommand = New MySqlCommand()
            Dim eadapter As New MySqlDataAdapter()

            ' Only the Order Type group decides ORDERSS. The field buttons (RadioButton1 to
            ' RadioButton3) yield the same three values. For example, Date with Two Types gives
            ' "ASC,CLIENTCODES DESC", exactly as Creditor with Two Types does. Each group always
            ' has one button checked, so one of the nine pairs always assigns ORDERSS.
            If Me.RadioButton1.Checked = True And Me.RadioButton4.Checked = True Then
                ' Example: Creditor with ASCENDING stores ASC.
                ORDERSS = "ASC"

            End If

            ' Placed after a column name in an ORDER BY, this reads as "NAME ASC,CLIENTCODES
            ' DESC". That sorts the column ascending, then CLIENTCODES descending as the second
            ' key.
            If Me.RadioButton1.Checked = True And Me.RadioButton5.Checked = True Then
                ORDERSS = "ASC,CLIENTCODES DESC"

            End If

            If Me.RadioButton1.Checked = True And Me.RadioButton6.Checked = True Then
                ' Example: Creditor with DESCENDING stores DESC.
                ORDERSS = "DESC"

            End If

            If Me.RadioButton2.Checked = True And Me.RadioButton4.Checked = True Then
                ORDERSS = "ASC"

            End If

            If Me.RadioButton2.Checked = True And Me.RadioButton5.Checked = True Then
                ORDERSS = "ASC,CLIENTCODES DESC"

            End If

            If Me.RadioButton2.Checked = True And Me.RadioButton6.Checked = True Then
                ORDERSS = "DESC"

            End If

            If Me.RadioButton3.Checked = True And Me.RadioButton4.Checked = True Then
                ORDERSS = "ASC"

            End If

            If Me.RadioButton3.Checked = True And Me.RadioButton5.Checked = True Then
                ORDERSS = "ASC,CLIENTCODES DESC"

            End If

            If Me.RadioButton3.Checked = True And Me.RadioButton6.Checked = True Then
                ' Amount with DESCENDING gives DESC, the last of the nine pairs. The checked field
                ' button itself is never written anywhere.
                ORDERSS = "DESC"

            End If


            ' Same connection settings as the load. Each save opens its own connection and closes
            ' it in the Finally below.
            ep.ConnectionString = _
           "Data Source=" & LoginForm._lastServerBox.Text & _
           ";User Id=" & LoginForm._lastUserBox.Text & _
           ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=" & LoginForm._lastUserBox.Text & ";Allow Zero Datetime=true;TreatTinyAsBoolean=false"

            ' The command is bound to a connection that is still closed. Open comes inside the
            ' Try, so a failure to open reaches the Catch.
            ecom.Connection = ep


            Try

                ' A failed Open jumps to the Catch, which shows the message and returns, leaving
                ' the dialog open and PrimaryTextBox unchanged.
                ep.Open()

                If MainForm2.LookupResult = "CREDITORS" Then
                    ' There is no WHERE clause, so every row of CREDITORS gets the same ORDERR,
                    ' TYPERFIELD and ORDERRTYPE. ORDERR comes from MainForm2.SecondaryTextBox,
                    ' TYPERFIELD from TextBox1 as shown (not trimmed), and ORDERRTYPE from the
                    ' order buttons. The values are passed as parameters, so text in TextBox1 is
                    ' sent as a value rather than as part of the statement.
                    ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ' Add with a name and a value lets the provider infer the parameter type from
                    ' the value, a String here.
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ' ORDERSS is sent as one string, so a value such as ASC,CLIENTCODES DESC is
                    ' stored whole in ORDERRTYPE.
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "DEBTOR" Then
                    ' Like the CREDITORS statement, this one has no WHERE clause, so every row of
                    ' DEBTOR gets the values.
                    ecom.CommandText = "UPDATE DEBTOR SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "COMPANY" Then
                    ' This COMPANY statement has no WHERE clause and updates every row. caselist
                    ' and the ADDRESS keys below also target COMPANY, but their statements carry a
                    ' WHERE clause.
                    ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' "caselist" writes to COMPANY, the same table the COMPANY list writes to.
                If MainForm2.LookupResult = "caselist" Then
                    ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "creditlist" Then
                    ' creditlist writes to CREDITORS, the table also written by the CREDITORS key
                    ' and the three CREDITADDRESS keys.
                    ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "debtlist" Then
                    ' "debtlist" writes to CLIENT, the table the load reads TYPEBOX's value from.
                    ecom.CommandText = "UPDATE CLIENT SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CasePayments" Then
                    ' CasePayments writes to CASEPAYMENTS, the same statement the upper-case
                    ' CASEPAYMENTS key sends further down.
                    ecom.CommandText = "UPDATE CASEPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "PAYHISTORY" Then
                    ' This is the first PAYHISTORY branch. The second one further down sets the
                    ' same CommandText and calls Parameters.Clear before adding the three
                    ' parameters again, so each name appears once when the statement runs.
                    ecom.CommandText = "UPDATE CREDITORPAYMENTHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
                    ' CLIENTSPAYHISTORY also has a second branch further down, which clears these
                    ' parameters and adds them again.
                    ecom.CommandText = "UPDATE CLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
                    ' The same pairing with a later clearing branch applies to NCLIENTSPAYHISTORY.
                    ecom.CommandText = "UPDATE NCLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' The CUSTOMFIELD branches have no WHERE clause, so they set the whole table.
                If MainForm2.LookupResult = "CUSTOMFIELD" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD1" Then
                    ' Each numbered CUSTOMFIELD key writes to the table of the same name and, like
                    ' CUSTOMFIELD, updates every row.
                    ecom.CommandText = "UPDATE CUSTOMFIELD1 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD2" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD2 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD3" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD3 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD4" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD4 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD5" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD5 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD6" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD6 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD7" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD7 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD8" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD8 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CUSTOMFIELD9" Then
                    ecom.CommandText = "UPDATE CUSTOMFIELD9 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONSULTATIONS" Then
                    ' CONSULTATIONS, ALLEVENTS and FILLING carry a WHERE clause on CLIENTCODES,
                    ' unlike the CUSTOMFIELD statements above.
                    ecom.CommandText = "UPDATE CONSULTATIONS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "ALLEVENTS" Then
                    ecom.CommandText = "UPDATE ALLEVENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "FILLING" Then
                    ' FILLING shares this table with CLIENTFILLINGS, so whichever key saves last
                    ' sets the row values that both keys see.
                    ecom.CommandText = "UPDATE FILLING SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONTACTS" Then
                    ' The table name is written in lower case here. On servers where MySQL table
                    ' names are case-sensitive, it has to match the stored name exactly.
                    ecom.CommandText = "UPDATE contacts SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "SERVICES" Then
                    ' SERVICES and EXPENSES name CASENUMBER in their WHERE clause, where most
                    ' other branches name CLIENTCODES.
                    ecom.CommandText = "UPDATE SERVICES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "EXPENSES" Then
                    ecom.CommandText = "UPDATE EXPENSES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' SERVICESLIST sends the same statement to SERVICES as the SERVICES branch, so the
                ' two lists overwrite each other's setting.
                If MainForm2.LookupResult = "SERVICESLIST" Then
                    ecom.CommandText = "UPDATE SERVICES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' EXPENSESLIST sends the same statement to EXPENSES as the EXPENSES branch.
                If MainForm2.LookupResult = "EXPENSESLIST" Then
                    ecom.CommandText = "UPDATE EXPENSES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CASEPAYMENTS" Then
                    ' This sends the same statement as the CasePayments branch; the two keys
                    ' differ only in letter case.
                    ecom.CommandText = "UPDATE CASEPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' CLIENTFILLINGS writes to FILLING, the table the FILLING list also writes to.
                If MainForm2.LookupResult = "CLIENTFILLINGS" Then
                    ecom.CommandText = "UPDATE FILLING SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CASEHISTORY" Then
                    ' CASEHISTORY names CASENUMBER in its WHERE clause, as COMMUNICATIONSHISTORY
                    ' does; the other history tables name CLIENTCODES.
                    ecom.CommandText = "UPDATE CASEHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CLIENTSHISTORY" Then
                    ecom.CommandText = "UPDATE CLIENTSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CORPHISTORY" Then
                    ecom.CommandText = "UPDATE CORPHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "COMMUNICATIONSHISTORY" Then
                    ' COMMUNICATIONSHISTORY uses CASENUMBER here, while the C variant below
                    ' updates the same table using CLIENTCODES.
                    ecom.CommandText = "UPDATE COMMUNICATIONSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CASENUMBER =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' COMMUNICATIONSHISTORYC writes to COMMUNICATIONSHISTORY, the same table as the
                ' COMMUNICATIONSHISTORY list.
                If MainForm2.LookupResult = "COMMUNICATIONSHISTORYC" Then
                    ecom.CommandText = "UPDATE COMMUNICATIONSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "PAYHISTORY" Then
                    ecom.CommandText = "UPDATE CREDITORPAYMENTHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ' Clear removes the three parameters the earlier PAYHISTORY branch added, so
                    ' each name is present only once when ExecuteNonQuery runs.
                    ecom.Parameters.Clear()
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
                    ecom.CommandText = "UPDATE CLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ' Clear here does the same for the parameters added by the earlier
                    ' CLIENTSPAYHISTORY branch.
                    ecom.Parameters.Clear()
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
                    ecom.CommandText = "UPDATE NCLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Clear()
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                '================== Adresses ================================================

                If MainForm2.LookupResult = "ADDRESS1" Then
                    ' All three ADDRESS keys send their setting to COMPANY.
                    ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "ADDRESS2" Then
                    ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "ADDRESS3" Then
                    ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' All three CREDITADDRESS keys send their setting to CREDITORS.
                If MainForm2.LookupResult = "CREDITADDRESS1" Then
                    ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CREDITADDRESS2" Then
                    ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CREDITADDRESS3" Then
                    ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONTACTQUERTY1" Then
                    ' The CONTACTQUERTY tables are updated without a WHERE clause, so each save
                    ' sets every row of the chosen table.
                    ecom.CommandText = "UPDATE CONTACTQUERTY1 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONTACTQUERTY2" Then
                    ecom.CommandText = "UPDATE CONTACTQUERTY2 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONTACTQUERTY3" Then
                    ecom.CommandText = "UPDATE CONTACTQUERTY3 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CONTACTQUERTY4" Then
                    ecom.CommandText = "UPDATE CONTACTQUERTY4 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CREDITS" Then
                    ' CREDITS has a WHERE clause on CLIENTCODES and TRUSTCREDITS below has one on
                    ' TRUSTACCOUNT, though both update table CREDITS.
                    ecom.CommandText = "UPDATE CREDITS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE CLIENTCODES =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' TRUSTCREDITS writes to CREDITS, the table the CREDITS list also uses.
                If MainForm2.LookupResult = "TRUSTCREDITS" Then
                    ecom.CommandText = "UPDATE CREDITS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE WHERE TRUSTACCOUNT =@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CreditPayments" Then
                    ' From CreditPayments to TRUSTNAME, each statement has no WHERE clause and
                    ' writes to a table named exactly after the key.
                    ecom.CommandText = "UPDATE CreditPayments SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CLIENTSPAYMENTS" Then
                    ecom.CommandText = "UPDATE CLIENTSPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "NCLIENTSPAYMENTS" Then
                    ecom.CommandText = "UPDATE NCLIENTSPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "ACCOUNTNUMBER" Then
                    ecom.CommandText = "UPDATE ACCOUNTNUMBER SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "NAMEE" Then
                    ecom.CommandText = "UPDATE NAMEE SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "FIRSTNAMEE" Then
                    ecom.CommandText = "UPDATE FIRSTNAMEE SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "FRTNAME" Then
                    ecom.CommandText = "UPDATE FRTNAME SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CREDITORNOTES" Then
                    ecom.CommandText = "UPDATE CREDITORNOTES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "CLIENTNOTES" Then
                    ecom.CommandText = "UPDATE CLIENTNOTES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                If MainForm2.LookupResult = "TRUSTNAME" Then
                    ecom.CommandText = "UPDATE TRUSTNAME SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD,ORDERRTYPE=@ORDERRTYPE"
                    ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                    ecom.Parameters.Add("@TYPERFIELD", Me.TextBox1.Text)
                    ecom.Parameters.Add("@ORDERRTYPE", ORDERSS)
                End If

                ' This runs whatever statement the matching branch put in CommandText. If
                ' LookupResult matched none of the branches above, CommandText is still empty when
                ' this line runs.
                ecom.ExecuteNonQuery()

            Catch myerror As MySqlException
                ' Only MySqlException is shown here. The method then returns, so the dialog
                ' stays open.
                MsgBox("These is an errorr: " & myerror.Message)
                ' Exit Sub still runs the Finally first, so the connection is closed before the
                ' handler returns.
                Exit Sub
            Finally

                ' If Open failed, the connection is still Closed, and Close is skipped.
                If ep.State <> ConnectionState.Closed Then
                    ' Close runs on success and on a caught error alike.
                    ep.Close()
                End If


            End Try

            ' This runs only when the update succeeded, because the catch above leaves the
            ' method. The main form then shows the text from TextBox1.
            MainForm2.PrimaryTextBox.Text = Me.TextBox1.Text
            ' Only a successful update reaches this point. The same Hide and Dispose pair as on
            ' the close button follows.
            Me.Hide()
            Me.Dispose()

        End If

    End Sub
    ''' <summary>
    ''' Stores the unlimited state. TYPERFIELD gets the literal "SELECT" instead of a field name,
    ''' and ORDERR is still copied from SecondaryTextBox. ORDERRTYPE appears in none of these
    ''' statements, so the stored order type keeps whatever value it had before.
    ''' </summary>
    Private Sub UNLIMITED()

        ' Each call builds its own connection and command, so the parameters added below start
        ' from an empty collection.
        Dim ep As MySqlConnection = New MySqlConnection()
        Dim ecom As MySqlCommand = New MySqlCommand()
        Dim eadapter As New MySqlDataAdapter()

        ep.ConnectionString = _
        "Data Source=" & LoginForm._lastServerBox.Text & _
        ";User Id=" & LoginForm._lastUserBox.Text & _
        ";Password=" & LoginForm._lastPasswordBox.Text & ";Database=" & LoginForm._lastUserBox.Text & ";Allow Zero Datetime=true;TreatTinyAsBoolean=false"

        ' The command is bound before Open, and both steps happen before any branch sets
        ' CommandText.
        ecom.Connection = ep
        ' The same literal goes to TYPERFIELD in the database and to PrimaryTextBox at the end.
        Dim UnLimitR As String = "SELECT"


        Try
            ' A failed Open goes to the Catch, which shows the message and returns without
            ' touching PrimaryTextBox.
            ep.Open()

            If MainForm2.LookupResult = "CREDITORS" Then
                ' No branch in this method has a WHERE clause, so every row of the target table
                ' gets the new ORDERR and TYPERFIELD.
                ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ' ORDERR is taken from SecondaryTextBox exactly as on the field path, so both
                ' paths store the same ORDERR.
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ' Example: for CREDITORS, every row ends with TYPERFIELD set to SELECT, and
                ' ORDERRTYPE keeps whatever order type was saved last.
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "DEBTOR" Then
                ecom.CommandText = "UPDATE DEBTOR SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "COMPANY" Then
                ' This resets COMPANY for the COMPANY key. caselist and the three ADDRESS keys
                ' below send the same statement.
                ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "caselist" Then
                ' "caselist" resets COMPANY here as well, the same table as the COMPANY list.
                ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "creditlist" Then
                ' creditlist resets CREDITORS, as do the CREDITORS key and the CREDITADDRESS keys.
                ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "debtlist" Then
                ' debtlist resets every row of CLIENT, the table whose columns supply the presets
                ' on load. The reset touches only ORDERR and TYPERFIELD.
                ecom.CommandText = "UPDATE CLIENT SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CasePayments" Then
                ' CasePayments and CASEPAYMENTS send the same reset to CASEPAYMENTS.
                ecom.CommandText = "UPDATE CASEPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "PAYHISTORY" Then
                ' As on the field path, PAYHISTORY has a second branch below that clears these
                ' parameters and adds them again.
                ecom.CommandText = "UPDATE CREDITORPAYMENTHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
                ecom.CommandText = "UPDATE CLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
                ecom.CommandText = "UPDATE NCLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD" Then
                ' The ten CUSTOMFIELD keys each reset the table of their own name.
                ecom.CommandText = "UPDATE CUSTOMFIELD SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD1" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD1 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD2" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD2 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD3" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD3 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD4" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD4 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD5" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD5 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD6" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD6 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD7" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD7 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD8" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD8 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CUSTOMFIELD9" Then
                ecom.CommandText = "UPDATE CUSTOMFIELD9 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONSULTATIONS" Then
                ' On the field path the statement for this key carries a WHERE clause. This reset
                ' has none and updates every row of CONSULTATIONS.
                ecom.CommandText = "UPDATE CONSULTATIONS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "ALLEVENTS" Then
                ecom.CommandText = "UPDATE ALLEVENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "FILLING" Then
                ' FILLING is reset here and again by the CLIENTFILLINGS key, so either key clears
                ' the setting both share.
                ecom.CommandText = "UPDATE FILLING SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONTACTS" Then
                ' The lower-case table name matches the one the field path uses for CONTACTS.
                ecom.CommandText = "UPDATE contacts SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "SERVICES" Then
                ' SERVICES and SERVICESLIST send the same reset, as do EXPENSES and EXPENSESLIST.
                ecom.CommandText = "UPDATE SERVICES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "EXPENSES" Then
                ecom.CommandText = "UPDATE EXPENSES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "SERVICESLIST" Then
                ecom.CommandText = "UPDATE SERVICES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "EXPENSESLIST" Then
                ecom.CommandText = "UPDATE EXPENSES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CASEPAYMENTS" Then
                ecom.CommandText = "UPDATE CASEPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTFILLINGS" Then
                ecom.CommandText = "UPDATE FILLING SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            '============================================================================================= Hisoryies 
            If MainForm2.LookupResult = "CASEHISTORY" Then
                ' The history resets follow the same pattern with no WHERE clause;
                ' COMMUNICATIONSHISTORYC resets COMMUNICATIONSHISTORY.
                ecom.CommandText = "UPDATE CASEHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTSHISTORY" Then
                ecom.CommandText = "UPDATE CLIENTSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CORPHISTORY" Then
                ecom.CommandText = "UPDATE CORPHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "COMMUNICATIONSHISTORY" Then
                ecom.CommandText = "UPDATE COMMUNICATIONSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "COMMUNICATIONSHISTORYC" Then
                ecom.CommandText = "UPDATE COMMUNICATIONSHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "PAYHISTORY" Then
                ecom.CommandText = "UPDATE CREDITORPAYMENTHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ' Clear removes the parameters the first PAYHISTORY branch added, so each name is
                ' present once when the statement runs.
                ecom.Parameters.Clear()
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTSPAYHISTORY" Then
                ecom.CommandText = "UPDATE CLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Clear()
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "NCLIENTSPAYHISTORY" Then
                ecom.CommandText = "UPDATE NCLIENTSPAYHISTORY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Clear()
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "ADDRESS1" Then
                ' All three ADDRESS keys reset COMPANY, the same table the COMPANY and caselist
                ' keys reset.
                ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "ADDRESS2" Then
                ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "ADDRESS3" Then
                ecom.CommandText = "UPDATE COMPANY SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CREDITADDRESS1" Then
                ' The three CREDITADDRESS keys reset CREDITORS.
                ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CREDITADDRESS2" Then
                ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CREDITADDRESS3" Then
                ecom.CommandText = "UPDATE CREDITORS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONTACTQUERTY1" Then
                ' CONTACTQUERTY1 to CONTACTQUERTY4 reset the tables of the same name, not the
                ' QUERTY columns bound on load.
                ecom.CommandText = "UPDATE CONTACTQUERTY1 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONTACTQUERTY2" Then
                ecom.CommandText = "UPDATE CONTACTQUERTY2 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONTACTQUERTY3" Then
                ecom.CommandText = "UPDATE CONTACTQUERTY3 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CONTACTQUERTY4" Then
                ecom.CommandText = "UPDATE CONTACTQUERTY4 SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CREDITS" Then
                ecom.CommandText = "UPDATE CREDITS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "TRUSTCREDITS" Then
                ' TRUSTCREDITS resets all of CREDITS, including the setting the CREDITS list
                ' reads.
                ecom.CommandText = "UPDATE CREDITS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CreditPayments" Then
                ' The remaining resets each target the table named by their key.
                ecom.CommandText = "UPDATE CreditPayments SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTSPAYMENTS" Then
                ecom.CommandText = "UPDATE CLIENTSPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "NCLIENTSPAYMENTS" Then
                ecom.CommandText = "UPDATE NCLIENTSPAYMENTS SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "ACCOUNTNUMBER" Then
                ecom.CommandText = "UPDATE ACCOUNTNUMBER SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "NAMEE" Then
                ecom.CommandText = "UPDATE NAMEE SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "FIRSTNAMEE" Then
                ecom.CommandText = "UPDATE FIRSTNAMEE SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "FRTNAME" Then
                ecom.CommandText = "UPDATE FRTNAME SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CREDITORNOTES" Then
                ecom.CommandText = "UPDATE CREDITORNOTES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "CLIENTNOTES" Then
                ecom.CommandText = "UPDATE CLIENTNOTES SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If
            If MainForm2.LookupResult = "TRUSTNAME" Then
                ecom.CommandText = "UPDATE TRUSTNAME SET ORDERR =@ORDERR,TYPERFIELD=@TYPERFIELD"
                ecom.Parameters.Add("@ORDERR", MainForm2.SecondaryTextBox.Text)
                ecom.Parameters.Add("@TYPERFIELD", UnLimitR)
                ecom.Parameters.Add("@ORDERRTYPE", UnLimitR)
            End If

            ' If LookupResult matched none of the branches above, CommandText is still empty when
            ' this line runs.
            ecom.ExecuteNonQuery()


        Catch myerror As MySqlException
            ' Only MySqlException is caught. The method then returns, so PrimaryTextBox keeps its
            ' value and the dialog stays open.
            MsgBox("These is an errorr: " & myerror.Message)
            ' Exit Sub runs the Finally first, so ep is closed before the method returns.
            Exit Sub
        Finally

            If ep.State <> ConnectionState.Closed Then
                ep.Close()
            End If


        End Try

        ' The main form now shows "SELECT". When the dialog next opens, TextBox1 is copied from
        ' PrimaryTextBox and reads "SELECT", not "Unlimited". Saving from there takes the field
        ' path and stores "SELECT" as TYPERFIELD together with an order type.
        MainForm2.PrimaryTextBox.Text = UnLimitR
        ' Hide and Dispose end the dialog as on the field path. Only a successful reset reaches
        ' them.
        Me.Hide()
        Me.Dispose()
    End Sub


    ''' <summary>
    ''' Presets the radio buttons from the value bound into TYPEBOX on load. The nine recognised
    ''' values form a 3 by 3 grid. Unlimited, CITY: and COUNTRY: select Creditor. ADDRESS1:,
    ''' ADDRESS2: and ADDRESS3: select Date. ASC, Date and Amount select Amount. Within each row the
    ''' first value gives ASCENDING, the second Two Types and the third DESCENDING. Any other text
    ''' leaves the checked buttons as they are; that includes the designer's "Set" and an empty
    ''' value.
    ''' </summary>
    Private Sub TYPEBOX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TYPEBOX.TextChanged
        ' The comparison is made after Trim, so trailing spaces in the stored value still match.
        ' The colons in the address and city values are part of the match.
        If Me.TYPEBOX.Text.Trim = "Unlimited" Then
            ' Checking a button inside a GroupBox unchecks its siblings in that box. So each pair
            ' of assignments leaves exactly one button checked per group.
            Me.RadioButton1.Checked = True
            ' RadioButton4 is ASCENDING. Together with RadioButton1 this is the Creditor and
            ' ASCENDING preset, which equals the designer default. The handler runs on every
            ' change of TYPEBOX.Text, typing included, so an edit that forms one of the nine
            ' values re-checks the buttons at once.
            Me.RadioButton4.Checked = True
        End If

        ' Example: CITY: checks Creditor and Two Types, so saving without changes stores
        ' ASC,CLIENTCODES DESC.
        If Me.TYPEBOX.Text.Trim = "CITY:" Then
            Me.RadioButton1.Checked = True
            Me.RadioButton5.Checked = True
        End If

        ' COUNTRY: gives Creditor and DESCENDING, which saves as DESC.
        If Me.TYPEBOX.Text.Trim = "COUNTRY:" Then
            Me.RadioButton1.Checked = True
            Me.RadioButton6.Checked = True
        End If

        ' The ADDRESS values select the Date button. ADDRESS1: adds ASCENDING, so saving without
        ' changes stores ASC.
        If Me.TYPEBOX.Text.Trim = "ADDRESS1:" Then
            Me.RadioButton2.Checked = True
            Me.RadioButton4.Checked = True
        End If

        If Me.TYPEBOX.Text.Trim = "ADDRESS2:" Then
            Me.RadioButton2.Checked = True
            Me.RadioButton5.Checked = True
        End If

        ' ADDRESS3: ends the Date row with DESCENDING.
        If Me.TYPEBOX.Text.Trim = "ADDRESS3:" Then
            Me.RadioButton2.Checked = True
            Me.RadioButton6.Checked = True
        End If

        ' ASC selects Amount here. It is the same text the save writes as ORDERRTYPE for
        ' ASCENDING, but this handler treats it as a preset value.
        If Me.TYPEBOX.Text.Trim = "ASC" Then
            Me.RadioButton3.Checked = True
            Me.RadioButton4.Checked = True
        End If

        ' The text Date checks the Amount button with Two Types, not the Date button.
        If Me.TYPEBOX.Text.Trim = "Date" Then
            Me.RadioButton3.Checked = True
            Me.RadioButton5.Checked = True
        End If

        ' Amount completes the Amount row with DESCENDING.
        If Me.TYPEBOX.Text.Trim = "Amount" Then
            Me.RadioButton3.Checked = True
            Me.RadioButton6.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Warns once the text passes 15 characters. MaxLength is 17, so a 16th and a 17th character
    ''' can still be typed, and each of those changes shows the warning again; nothing is cut off.
    ''' MaxLength limits only typing. Text copied in from PrimaryTextBox on load can be longer, and
    ''' then this warning appears while the dialog loads.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Example: a 15-character field name passes silently. Typing a 16th character shows the
        ' box, and the 17th shows it again before MaxLength stops further typing.
        If Me.TextBox1.TextLength > 15 Then
            ' MessageBox.Show is modal, so the typed character stays in TextBox1 and input resumes
            ' only after OK is pressed.
            MessageBox.Show("You are allowed to enter a maximum of 15 characters", "Data Manager", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

End Class
End Namespace
