' Jobs of the App folders of program 002, run from the main window or the supervisor gate.

<Collection("ui")>
Public Class AppFolderTests

    <Fact>
    Public Sub CashReceiptWritesTheTwoRowsAndTheDocNumber()
        Login()
        Dim id As String = "T" & Now.Ticks.ToString()
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Dim seen = Drive(Sub() Ui.Invoke(main, "OpenSectionOrBookingForm", Nothing, EventArgs.Empty),
                         Steps("App.Login.BookingForm", Sub(f)
                                                           Dim b = CType(f, App.Login.BookingForm)
                                                           b.PrefixBox.Text = "12" : b.CheckDigitsBox.Text = "345" : b.YearBox.Text = "2011"
                                                           b.SaveButton.PerformClick()
                                                       End Sub))
        Assert.True(Ui.Opened(seen, "App.Login.BookingForm"))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM TR_CashMoneyList WHERE Ttid = '" & id & "'"))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM allbalances WHERE PID = '" & id & "'"))
        Assert.Equal("12/345/2011", Dialer.MainForm.EmailBox2.Text)
    End Sub

    <Fact>
    Public Sub RoutingCheckDigitUsesWeights371()
        Dim form As New App.Forms.MainForm
        Assert.True(form.ValidateCheckDigit("011000015"))
        Assert.False(form.ValidateCheckDigit("011000016"))
    End Sub

    <Fact>
    Public Sub AmountInWordsTakesAPlainAmount()
        Dim form As New App.Forms.MainForm
        Assert.StartsWith("FIVE", form.AmountToWords("5"))
        Assert.StartsWith("FORTY FIVE", form.AmountToWords("45"))
    End Sub

    <Fact>
    Public Sub AmountInWordsTakesDollarsAndCents()
        Dim form As New App.Forms.MainForm
        Assert.StartsWith("FORTY FIVE", form.AmountToWords("45.50"))
    End Sub
    <Fact>
    Public Sub ReassignWritesTheAssigneeAndTheMailNote()
        Login()
        Dim id As String = "R" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO accts_assignedto (account_no, assigned_to_txt) VALUES ('" & id & "', 'Ann')")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        main.PhoneTextBox.Text = "42"
        Dim seen = Drive(Sub() Ui.Invoke(main, "OpenSectionOrPasswordForm", Nothing, EventArgs.Empty),
                         Steps("App.Login.PasswordChangeForm", Sub(f)
                                                                   Dim p = CType(f, App.Login.PasswordChangeForm)
                                                                   p.InputTextBox.Text = "Bob"
                                                                   p.CancelButton.PerformClick()
                                                               End Sub))
        Assert.Equal("Bob", CStr(Ui.Sql("SELECT assigned_to_txt FROM accts_assignedto WHERE account_no = '" & id & "'")))
        Assert.Equal("To: 42 - Bob", CStr(Ui.Sql("SELECT note_mall_subject FROM notes_mail_message WHERE account_no = '" & id & "'")))
        Assert.Equal("Bob", Dialer.MainForm.PhoneBox.Text)
    End Sub

    <Fact>
    Public Sub ClaimsListsAnUnpaidClaimAndSavesStatusAndNote()
        Login()
        Dim id As String = "C" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO ALL_MY_PATIENTS (ID, PATIENT_NAME, CLAIM_STATUS, CHARGE, AMOUNT_PAID) VALUES ('" & id & "', 'Pat " & id & "', '1', 10, 0)", "claims_max")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        main.ErrorInput.Text = ""
        Dim rows As Integer
        Dim seen = Drive(Sub() Ui.Invoke(main, "OpenEditorForSelection", Nothing, EventArgs.Empty),
                         Steps("App.Records.ClaimStatusForm", Sub(f)
                                                                  Dim c = CType(f, App.Records.ClaimStatusForm)
                                                                  rows = CType(c.ClaimsGrid.DataSource, DataTable).Rows.Count
                                                                  c.ClaimStatusBox.Text = "4"
                                                                  c.SaveButton.PerformClick()
                                                              End Sub))
        Assert.True(rows >= 1)
        Assert.Equal("4", CStr(Ui.Sql("SELECT CLAIM_STATUS FROM ALL_MY_PATIENTS WHERE ID = '" & id & "'", "claims_max")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM NOTES_DETAIL WHERE CLAIM_ID = '" & id & "'", "masterdata"))
        Assert.False(seen.Any(Function(o) o.Message IsNot Nothing))
    End Sub

    <Fact>
    Public Sub ResumedBillingIsLoggedWithItsDescriptionNameAndMethod()
        Login()
        Dim id As String = "L" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO customer_account (first_name) VALUES ('" & id & "')")
        Ui.Sql("INSERT INTO payment_method (Method, first_name) VALUES ('Visa', '" & id & "')")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Drive(Sub() Ui.Invoke(main, "OpenReportDialog", Nothing, EventArgs.Empty), New Dictionary(Of String, Action(Of Form)) From {
            {"App.Forms.LoginForm", Sub(gate) Call New App.Login.RecordEntryForm().ShowDialog()},
            {"App.Login.RecordEntryForm", Sub(f)
                                              Dim r = CType(f, App.Login.RecordEntryForm)
                                              r.CategoryCombo.SelectedValue = id
                                              Ui.Invoke(r, "Select_method")
                                              r.SaveButton.PerformClick()
                                          End Sub}})
        Dim row = CType(Ui.Sql("SELECT CONCAT(first_name, '|', account_number, '|', transaction_description) FROM transaction WHERE customer_id = '" & id & "'"), String)
        Assert.StartsWith(id & "|Visa|Resume automatic recurring billing ", row)
    End Sub

    <Fact>
    Public Sub CountdownCountsDownFromSixty()
        Dim form As New App.Records.CountdownForm
        App.Records.CountdownForm.CountdownSeconds = 60
        Ui.Invoke(form, "CountdownTimer_Tick", Nothing, EventArgs.Empty)
        Ui.Invoke(form, "CountdownTimer_Tick", Nothing, EventArgs.Empty)
        Assert.Equal("58", form.CountdownLabel.Text)
        Assert.Equal(58, App.Records.CountdownForm.CountdownSeconds)
    End Sub

    <Fact>
    Public Sub PopupShowsTheMainWindowBoxes()
        Dim main As New Dialer.MainForm
        main.CountryTextBox.Text = "555"
        main.NotesTextBox.Text = "1234"
        Dim seen = Drive(Sub() Ui.Invoke(main, "OnOpenDetailClick", Nothing, EventArgs.Empty),
                         Steps("App.Accounts.PopupForm", Sub(f)
                                                             Dim p = CType(f, App.Accounts.PopupForm)
                                                             Assert.Equal("555" & "41961783" & "1234", p.Value1.Text)
                                                             p.OkButton.PerformClick()
                                                         End Sub))
        Assert.True(Ui.Opened(seen, "App.Accounts.PopupForm"))
    End Sub

    <Fact>
    Public Sub TodaysVerificationsListTheLoginUsersRowAndLoadIt()
        Login()
        Dim id As String = "V" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO dbverimergercopy (VERIFICATIONSTRING, CUSTOMERNAME, MAINDATABASEID, DESCRIPTION, ZAP_CCDATE, USERNAME) VALUES ('v', 'Cust', '" & id & "', 'd', '" & Date.Now.ToShortDateString() & "', '" & Ui.User & "')")
        Dim form As New App.Placeholder.ResultsForm
        Drive(Sub() form.Show(), Nothing)
        Dim table = CType(form.DataGrid1.DataSource, DataTable)
        Assert.Contains(table.Rows.Cast(Of DataRow)(), Function(r) CStr(r("MAINDATABASEID")) = id)
        form.Close()
    End Sub

    <Fact>
    Public Sub FollowUpNoteIsWritten()
        Login()
        Dim id As String = "F" & Now.Ticks.ToString()
        Dim main As New Dialer.MainForm
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.SharedTextBox19 = New TextBox With {.Text = "Collection Completed"}
        Dim form As New App.Login.RecordEntryForm2
        Drive(Sub() Ui.Invoke(form, "SaveFollowUpNote"), Nothing)
        Assert.StartsWith("Collection Completed; ", CStr(Ui.Sql("SELECT note FROM notes WHERE case_id = '" & id & "'", "collections")))
    End Sub

    <Fact>
    Public Sub PrepaymentsQueryIsQuotedForMariaDB()
        Login()
        Ui.Sql("INSERT INTO mod_pos_debitos (id_orden, Prepayments) VALUES ('P1', '7')")
        Dialer.MainForm.StatusText = "Prepayments"
        Dim form As New App.Dialogs.EntryForm2
        Dim seen = Drive(Sub() Ui.Invoke(form, "llenar_datagrid"), Nothing)
        Assert.Empty(seen)
        Assert.True(Dialer.MainForm.DataTable7.Rows.Count > 0)
    End Sub
    <Fact>
    Public Sub TermsAndStatusAreSavedWithANote()
        Login()
        Dim id As String = "N" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO collections (Number, Terms, Status, Substatus) VALUES ('" & id & "', 'old', 'old', 'old')", "phones")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Dim seen = Drive(Sub() Ui.Invoke(main, "OnOpenSummaryClick", Nothing, EventArgs.Empty),
                         Steps("App.Accounts.EntryForm", Sub(f)
                                                             Dim en = CType(f, App.Accounts.EntryForm)
                                                             en.TypeComboBox.SelectedIndex = 0
                                                             en.DefaultCheckBox.Checked = True
                                                             en.OverrideCheckBox.Checked = False
                                                             en.SaveButton.PerformClick()
                                                         End Sub))
        Assert.Equal("No Terms", CStr(Ui.Sql("SELECT Terms FROM collections WHERE Number = '" & id & "'", "phones")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM collectionnotes WHERE Number = '" & id & "'", "phones"))
        Assert.Equal("No Terms", Dialer.MainForm.SharedTextBox66.Text)
    End Sub
    <Fact>
    Public Sub ChosenResponseStatusAndTermsAreSavedAndTheNoteRowKeepsItsDate()
        Login()
        Dim id As String = "N" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO collections (Number) VALUES ('" & id & "')", "phones")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Dim picked As String = Nothing, terms As String = Nothing
        Drive(Sub() Ui.Invoke(main, "OnOpenSummaryClick", Nothing, EventArgs.Empty),
              Steps("App.Accounts.EntryForm", Sub(f)
                                                  Dim en = CType(f, App.Accounts.EntryForm)
                                                  en.TypeComboBox.SelectedIndex = 1
                                                  en.SubtypeComboBox.SelectedIndex = 1
                                                  en.StartDatePicker.Value = New Date(2030, 3, 5)
                                                  picked = en.StartDatePicker.Text
                                                  terms = en.EndDatePicker.Text
                                                  en.DefaultCheckBox.Checked = True
                                                  en.OverrideCheckBox.Checked = False
                                                  en.SaveButton.PerformClick()
                                              End Sub))
        Assert.Equal(picked, CStr(Ui.Sql("SELECT Response FROM collections WHERE Number = '" & id & "'", "phones")))
        ' The note's update keeps the terms, status and substatus the agent chose.
        Assert.Equal(terms & "|Relocated|* Without Descr", CStr(Ui.Sql("SELECT CONCAT(Terms, '|', Status, '|', Substatus) FROM collections WHERE Number = '" & id & "'", "phones")))
        Assert.Equal(Today.ToShortDateString(), CStr(Ui.Sql("SELECT Date FROM collectionnotes WHERE Number = '" & id & "'", "phones")))
    End Sub
End Class
