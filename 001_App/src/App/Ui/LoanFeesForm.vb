' Adds a fee entry for the case in ClaimStatusForm.ClaimId to two MySQL databases, using timers so
' the form can appear before any query runs. On load, a timer fires once and counts the case's
' LEDGER rows. With none, the form only shows a status and hides itself through CloseTimer;
' otherwise LoadDataTimer runs LoadLedgerData. That method fills a table with the case's LEDGER
' rows, binds the text boxes to its columns, then calls SaveLedgerTotals and SaveCashEntry in that
' order before hiding the form. Each connection string is rebuilt from the user, password and
' server boxes on App.Controls.LoginForm, and each method opens and closes its own connection.
Imports MySql.Data.MySqlClient

Namespace App.Ui
''' <summary>
''' Works as a progress window: StatusLabel tells the user which branch was taken, and the form is
''' hidden rather than closed when its work ends.
''' </summary>
Public NotInheritable Class LoanFeesForm

    Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' The database work is deferred to StartupTimer, whose Tick is raised on the UI thread no
    ''' earlier than the return from Load, so the form can be painted before the blocking query
    ''' starts.
    ''' </summary>
    Private Sub LoanFeesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        StartupTimer.Start()
    End Sub

    Private Sub StartupTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StartupTimer.Tick
        ' Stopping first makes this handler run once; a second tick would count again and start
        ' another timer.
        StartupTimer.Stop()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' Only the count decides the branch here; the rows themselves are read later by
        ' LoadLedgerData with the same WHERE clause.
        Dim selectText As String = "SELECT COUNT(*) "
        Dim queryText As String = "FROM LEDGER "
        queryText = selectText & queryText & "WHERE CASENO = @CASENO"

        ' Credentials come from the last values typed into the login form's boxes; the LEDGER
        ' table is read from the COLLECTIONS database.
        connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                  ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                  ";server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                 ";database=COLLECTIONS;"
        ' The outer Try catches a failed Open and the inner one a failed query; in either case no
        ' timer is started, so the form stays visible with its current status.
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = queryText
                ' The same case number parameter ties every statement in this form to one claim.
                command.Parameters.Add("@CASENO", ClaimStatusForm.ClaimId)
                adapter.SelectCommand = command
                ' COUNT(*) comes back boxed from ExecuteScalar; CInt converts it to Integer for
                ' the comparison below.
                Dim entryCount As Integer = CInt(command.ExecuteScalar)
                ' With no rows, the form only reports saving and hides through CloseTimer, and
                ' nothing is written on this path; with one or more rows, LoadDataTimer hands
                ' control to LoadLedgerData.
                If entryCount = 0 Then
                    Me.StatusLabel.Text = "SAVING LEDGER ENTRY TO DATABASE..."
                    CloseTimer.Start()
                Else
                    Me.StatusLabel.Text = "UPDATING LEDGER ENTRY..."
                    LoadDataTimer.Start()
                End If

            Catch objexception As MySql.Data.MySqlClient.MySqlException
                MsgBox("ATTORNEY FEES CASH BASE INFO QUERY ERROR : " & objexception.Message)
            End Try
        Catch MyexError As MySqlException
            MessageBox.Show("MYSQL QUERY ERROR : " & MyexError.Message)
        Finally
            ' Open may have failed, so Close is called only when the connection is not already
            ' closed.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

    End Sub
    ''' <summary>
    ''' Reads the case's LEDGER rows, binds them to the boxes, then runs both saves. Adding a second
    ''' Text binding to the same box raises ArgumentException, so this must run only once per form
    ''' instance.
    ''' </summary>
    Private Sub LoadLedgerData()

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' ledgerTable outlives the connection: Fill copies the rows into it, and the bindings
        ' below read from it after the connection has been closed.
        Dim ledgerTable As New DataTable
        Dim selectText As String = "SELECT * "
        Dim queryText As String = "FROM LEDGER "
        queryText = selectText & queryText & "WHERE CASENO = @CASENO"
        connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                  ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                  ";server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                 ";database=COLLECTIONS;"
        Try
            connection.Open()
            Try
                command.Connection = connection
                command.CommandText = queryText
                command.Parameters.Add("@CASENO", ClaimStatusForm.ClaimId)
                adapter.SelectCommand = command
                ' A query error is shown in a message box, and then nothing is bound or written.
                adapter.Fill(ledgerTable)
            Catch objexception As MySql.Data.MySqlClient.MySqlException
                MsgBox("BALANCE INFO QUERY ERROR : " & objexception.Message)
                ' Returning from inside the Catch still runs the outer Finally, so the connection
                ' is closed before the method exits.
                Return
            End Try
        Catch MyexError As MySqlException
            MessageBox.Show("MYSQL QUERY ERROR : " & MyexError.Message)
            Return
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Each box shows its column's value from the table's current row, the first row Fill
        ' returned. The five columns are assigned in a repeating cycle, so each column feeds
        ' several boxes. Binding has to finish before SaveLedgerTotals reads the boxes' Text.
        Me.AmountBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.AttorneyFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.CollectionFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))
        Me.CourtFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "PENALTYFEES"))
        Me.LateFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "MISCFEES"))
        Me.MiscFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.PenaltyFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.NsfFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))
        Me.JudgementFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "PENALTYFEES"))
        Me.AdvancedFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "MISCFEES"))
        Me.ReimbursedFeesValueBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.AppliedToInterestBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.AppliedToPrincipalBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))
        Me.DescriptionBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "PENALTYFEES"))
        Me.BalanceBeforeBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "MISCFEES"))
        Me.BalanceAfterBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.AttorneyFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.CollectionFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))
        Me.CourtFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "PENALTYFEES"))
        Me.LateFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "MISCFEES"))
        Me.MiscFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.PenaltyFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.NsfFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))
        Me.JudgementFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "PENALTYFEES"))
        Me.AdvancedFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "MISCFEES"))
        Me.ReimbursedFeesDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "AMOUNT"))
        Me.InterestDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "ATTORNEYFEES"))
        Me.PrincipalDbaseBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", ledgerTable, "NSFFEES"))

        ' The order matters: SaveLedgerTotals reads the freshly bound boxes, and SaveCashEntry
        ' reads DescriptionBox, AmountBox and BalanceAfterBox. The form is hidden only after both
        ' writes have been attempted.
        SaveLedgerTotals()
        SaveCashEntry()
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Sums each category's two boxes, the ValueBox or AppliedTo box plus the matching DbaseBox. It
    ''' inserts one new LEDGER row built from those sums, then copies the sums to fields on
    ''' Billing.MainForm.
    ''' </summary>
    Private Sub SaveLedgerTotals()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        Dim principalApplied, principalDbase As Decimal

        ' A blank or whitespace-only box counts as zero. Any other text goes through CType, which
        ' follows the current culture and throws InvalidCastException on non-numeric text, and
        ' nothing here catches it. The same rule repeats for every pair below.
        If AppliedToPrincipalBox.Text.Trim = "" Then
            principalApplied = 0
        Else
            principalApplied = CType(AppliedToPrincipalBox.Text, Decimal)
        End If
        If PrincipalDbaseBox.Text.Trim = "" Then
            principalDbase = 0
        Else
            principalDbase = CType(PrincipalDbaseBox.Text, Decimal)
        End If

        ' Example: PrincipalDbaseBox holding 150.00 and AppliedToPrincipalBox holding 25.50 give a
        ' principalTotal of 175.50.
        Dim principalTotal As Decimal = principalDbase + principalApplied

        Dim interestApplied, interestDbase As Decimal

        If AppliedToInterestBox.Text.Trim = "" Then
            interestApplied = 0
        Else
            interestApplied = CType(AppliedToInterestBox.Text, Decimal)
        End If
        If InterestDbaseBox.Text.Trim = "" Then
            interestDbase = 0
        Else
            interestDbase = CType(InterestDbaseBox.Text, Decimal)
        End If

        Dim interestTotal As Decimal = interestDbase + interestApplied

        Dim attorneyValue, attorneyDbase As Decimal

        If AttorneyFeesValueBox.Text.Trim = "" Then
            attorneyValue = 0
        Else
            attorneyValue = CType(AttorneyFeesValueBox.Text, Decimal)
        End If
        If AttorneyFeesDbaseBox.Text.Trim = "" Then
            attorneyDbase = 0
        Else
            attorneyDbase = CType(AttorneyFeesDbaseBox.Text, Decimal)
        End If

        Dim attorneyTotal As Decimal = attorneyDbase + attorneyValue

        Dim collectionValue, collectionDbase As Decimal

        If CollectionFeesValueBox.Text.Trim = "" Then
            collectionValue = 0
        Else
            collectionValue = CType(CollectionFeesValueBox.Text, Decimal)
        End If
        If CollectionFeesDbaseBox.Text.Trim = "" Then
            collectionDbase = 0
        Else
            collectionDbase = CType(CollectionFeesDbaseBox.Text, Decimal)
        End If

        Dim collectionTotal As Decimal = collectionDbase + collectionValue

        Dim courtValue, courtDbase As Decimal

        If CourtFeesValueBox.Text.Trim = "" Then
            courtValue = 0
        Else
            courtValue = CType(CourtFeesValueBox.Text, Decimal)
        End If
        If CourtFeesDbaseBox.Text.Trim = "" Then
            courtDbase = 0
        Else
            courtDbase = CType(CourtFeesDbaseBox.Text, Decimal)
        End If
        Dim courtTotal As Decimal = courtDbase + courtValue

        Dim lateValue, lateDbase As Decimal

        If LateFeesValueBox.Text.Trim = "" Then
            lateValue = 0
        Else
            lateValue = CType(LateFeesValueBox.Text, Decimal)
        End If
        If LateFeesDbaseBox.Text.Trim = "" Then
            lateDbase = 0
        Else
            lateDbase = CType(LateFeesDbaseBox.Text, Decimal)
        End If
        Dim lateTotal As Decimal = lateDbase + lateValue

        Dim miscValue, miscDbase As Decimal

        If MiscFeesValueBox.Text.Trim = "" Then
            miscValue = 0
        Else
            miscValue = CType(MiscFeesValueBox.Text, Decimal)
        End If
        If MiscFeesDbaseBox.Text.Trim = "" Then
            miscDbase = 0
        Else
            miscDbase = CType(MiscFeesDbaseBox.Text, Decimal)
        End If
        Dim miscTotal As Decimal = miscDbase + miscValue

        Dim penaltyValue, penaltyDbase As Decimal

        If PenaltyFeesValueBox.Text.Trim = "" Then
            penaltyValue = 0
        Else
            penaltyValue = CType(PenaltyFeesValueBox.Text, Decimal)
        End If
        If PenaltyFeesDbaseBox.Text.Trim = "" Then
            penaltyDbase = 0
        Else
            penaltyDbase = CType(PenaltyFeesDbaseBox.Text, Decimal)
        End If
        Dim penaltyTotal As Decimal = penaltyDbase + penaltyValue

        Dim nsfValue, nsfDbase As Decimal

        If NsfFeesValueBox.Text.Trim = "" Then
            nsfValue = 0
        Else
            nsfValue = CType(NsfFeesValueBox.Text, Decimal)
        End If
        If NsfFeesDbaseBox.Text.Trim = "" Then
            nsfDbase = 0
        Else
            nsfDbase = CType(NsfFeesDbaseBox.Text, Decimal)
        End If
        Dim nsfTotal As Decimal = nsfDbase + nsfValue

        Dim judgementValue, judgementDbase As Decimal

        If JudgementFeesValueBox.Text.Trim = "" Then
            judgementValue = 0
        Else
            judgementValue = CType(JudgementFeesValueBox.Text, Decimal)
        End If
        If JudgementFeesDbaseBox.Text.Trim = "" Then
            judgementDbase = 0
        Else
            judgementDbase = CType(JudgementFeesDbaseBox.Text, Decimal)
        End If
        Dim judgementTotal As Decimal = judgementDbase + judgementValue

        Dim advancedValue, advancedDbase As Decimal

        If AdvancedFeesValueBox.Text.Trim = "" Then
            advancedValue = 0
        Else
            advancedValue = CType(AdvancedFeesValueBox.Text, Decimal)
        End If
        If AdvancedFeesDbaseBox.Text.Trim = "" Then
            advancedDbase = 0
        Else
            advancedDbase = CType(AdvancedFeesDbaseBox.Text, Decimal)
        End If
        Dim advancedTotal As Decimal = advancedDbase + advancedValue

        Dim reimbursedValue, reimbursedDbase As Decimal

        If ReimbursedFeesValueBox.Text.Trim = "" Then
            reimbursedValue = 0
        Else
            reimbursedValue = CType(ReimbursedFeesValueBox.Text, Decimal)
        End If
        If ReimbursedFeesDbaseBox.Text.Trim = "" Then
            reimbursedDbase = 0
        Else
            reimbursedDbase = CType(ReimbursedFeesDbaseBox.Text, Decimal)
        End If
        ' Unlike the other categories, reimbursed fees take the stored value minus the new one:
        ' 40.00 stored and 10.00 entered give 30.00.
        Dim reimbursedTotal As Decimal = reimbursedDbase - reimbursedValue

        ' Here Open sits inside the Try, so a connection failure shows the same message box as an
        ' insert failure.
        connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                  ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                  ";server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                 ";database=COLLECTIONS;"

        command.Connection = connection

        ' Each column gets one computed value: AMOUNT and PRINCIPAL both get principalTotal, TOTAL
        ' gets lateTotal and BALANCE gets advancedTotal. APPLIEDTOPRINCIPAL and APPLIEDTOINTEREST
        ' keep only the newly applied amounts, not the sums.
        command.CommandText = "INSERT INTO LEDGER(CASENO, AMOUNT, ATTORNEYFEES, NSFFEES, PENALTYFEES, MISCFEES, TOTAL, " & _
        "APPLIEDTOPRINCIPAL, APPLIEDTOINTEREST, INTERESTFEES,PRINCIPAL, BALANCE) " & _
        "values (@CASENO, @AMOUNT, @ATTORNEYFEES, @NSFFEES, @PENALTYFEES, @MISCFEES, @TOTAL, " & _
        "@APPLIEDTOPRINCIPAL, @APPLIEDTOINTEREST, @INTERESTFEES, @PRINCIPAL, @BALANCE)"

        command.Parameters.Add("@CASENO", ClaimStatusForm.ClaimId)
        ' Values are sent as text from Decimal.ToString, which writes the current culture's
        ' decimal separator.
        command.Parameters.Add("@AMOUNT", principalTotal.ToString)
        command.Parameters.Add("@ATTORNEYFEES", attorneyTotal.ToString)
        command.Parameters.Add("@NSFFEES", nsfTotal.ToString)
        command.Parameters.Add("@PENALTYFEES", penaltyTotal.ToString)
        command.Parameters.Add("@MISCFEES", miscTotal.ToString)
        command.Parameters.Add("@TOTAL", lateTotal.ToString)
        command.Parameters.Add("@APPLIEDTOPRINCIPAL", principalApplied.ToString)
        command.Parameters.Add("@APPLIEDTOINTEREST", interestApplied.ToString)
        command.Parameters.Add("@INTERESTFEES", interestTotal.ToString)
        command.Parameters.Add("@PRINCIPAL", principalTotal.ToString)
        command.Parameters.Add("@BALANCE", advancedTotal.ToString)
        command.Parameters.Add("@REIMBURSEDFEES", reimbursedTotal.ToString)

        Try
            connection.Open()
            command.ExecuteNonQuery()

        Catch objexception As MySql.Data.MySqlClient.MySqlException
            MsgBox("ATTORNEY FEES col10 BASE INFO INSERT ERROR : " & objexception.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' These assignments run whether or not the insert succeeded, because the Catch above only
        ' shows a message. The collection, court, judgement and reimbursed totals reach only these
        ' fields, not the LEDGER row.
        Billing.MainForm.EntryTextBox71.Text = principalTotal.ToString
        Billing.MainForm.EntryTextBox32.Text = attorneyTotal.ToString
        Billing.MainForm.EntryTextBox33.Text = collectionTotal.ToString
        Billing.MainForm.EntryTextBox34.Text = courtTotal.ToString
        Billing.MainForm.EntryTextBox35.Text = lateTotal.ToString
        Billing.MainForm.CityBox2.Text = miscTotal.ToString
        Billing.MainForm.EntryTextBox37.Text = penaltyTotal.ToString
        Billing.MainForm.BatchBox.Text = nsfTotal.ToString
        Billing.MainForm.EmailBox2.Text = judgementTotal.ToString
        Billing.MainForm.EntryTextBox41.Text = advancedTotal.ToString
        Billing.MainForm.EntryTextBox42.Text = reimbursedTotal.ToString
        Billing.MainForm.CategoryBox2.Text = interestTotal.ToString

    End Sub
    ''' <summary>
    ''' Writes one cash row to a second database, named in the connection string, dated today, using
    ''' values taken from the bound boxes.
    ''' </summary>
    Private Sub SaveCashEntry()

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' Example: DescriptionBox holding 1042 gives the transaction number CC1042, and an empty
        ' box gives just CC.
        Dim transactionNumber As String = "CC" & DescriptionBox.Text
        Dim emptyValue As String = ""
        ' Same credentials as the LEDGER connections but a different database, so the two inserts
        ' are not in one transaction. A failure here leaves the LEDGER row from SaveLedgerTotals
        ' in place.
        connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                                  ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                  ";server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                 ";database=daltenix_userdata;"
        command.Connection = connection
        command.CommandText = "insert into col10base " & _
        "(CASENO, TRANSNO, TRANSDATE, AMOUNT, APPLIEDTOPRINCIPAL, BALANCE, " & _
        "SERVICEFEES, ASSFEES, CCMISCFEES, ADMINFEES, LATEFEES, COURTFEES," & _
        "TRAVELFEES, PROSERVFEES, PROCURINGFEES, PRINCIPAL) " &
        "values (@CASENO, @TRANSNO, @TRANSDATE, @AMOUNT, @APPLIEDTOPRINCIPAL, @BALANCE, " & _
        "@SERVICEFEES, @ASSFEES, @CCMISCFEES, @ADMINFEES, @LATEFEES, @COURTFEES, @TRAVELFEES, @PROSERVFEES, @PROCURINGFEES, @PRINCIPAL)"

        command.Parameters.Add("@CASENO", ClaimStatusForm.ClaimId)
        command.Parameters.Add("@TRANSNO", transactionNumber)
        ' The date is sent as text in the current culture's short date format, not as a DateTime
        ' value.
        command.Parameters.Add("@TRANSDATE", DateTime.Now.ToShortDateString)
        ' AmountBox text goes unchanged, with no numeric check, to both AMOUNT and CCMISCFEES;
        ' BalanceAfterBox supplies BALANCE.
        command.Parameters.Add("@AMOUNT", AmountBox.Text)
        ' Columns with no source on this form receive an empty string.
        command.Parameters.Add("@APPLIEDTOPRINCIPAL", emptyValue)
        command.Parameters.Add("@BALANCE", BalanceAfterBox.Text)
        command.Parameters.Add("@SERVICEFEES", emptyValue)
        command.Parameters.Add("@ASSFEES", emptyValue)
        command.Parameters.Add("@CCMISCFEES", AmountBox.Text)
        command.Parameters.Add("@ADMINFEES", emptyValue)
        command.Parameters.Add("@LATEFEES", emptyValue)
        command.Parameters.Add("@COURTFEES", emptyValue)
        command.Parameters.Add("@TRAVELFEES", emptyValue)
        command.Parameters.Add("@PROSERVFEES", emptyValue)
        command.Parameters.Add("@PROCURINGFEES", emptyValue)
        command.Parameters.Add("@PRINCIPAL", emptyValue)
        command.Parameters.Add("@FILINGFEES", emptyValue)
        command.Parameters.Add("@SHERIFFFEES", emptyValue)
        command.Parameters.Add("@POSTAGEFEES", emptyValue)
        command.Parameters.Add("@COPYFEES", emptyValue)
        command.Parameters.Add("@OTHERFEES", emptyValue)
        ' Open is inside the Try, so connection and insert failures show one message box, and
        ' Finally closes the connection in either case.
        Try
            connection.Open()
            command.ExecuteNonQuery()

        Catch objexception As MySql.Data.MySqlClient.MySqlException
            MsgBox("COL10 DBASE ENTRIES INSERT ERROR : " & objexception.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Ends the no-rows branch: it fires once, then hides the form after the saving status has been
    ''' visible for one timer interval.
    ''' </summary>
    Private Sub CloseTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseTimer.Tick
        CloseTimer.Stop()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Ends the rows-found branch. Stopping first keeps LoadLedgerData from running again, which
    ''' would add duplicate bindings and insert both rows a second time.
    ''' </summary>
    Private Sub LoadDataTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoadDataTimer.Tick
        LoadDataTimer.Stop()

        LoadLedgerData()


    End Sub


End Class
End Namespace
