' Jobs of program 002's other folders: from the main window, or opened as the supervisor
' gate's dispatch opens them (the gate itself stops first, see AppFolderTests).
<Collection("ui")>
Public Class OtherFolderTests

    <Fact>
    Public Sub NoticeBlinksAndHides()
        Dim form As New CodeEntry.SplashForm
        Dim seen = Drive(Sub() form.ShowDialog(), "CodeEntry.SplashForm",
                         Sub(f)
                             Dim until As Date = Now.AddSeconds(5)
                             While form.TitleLabel.ForeColor <> Drawing.Color.Red AndAlso Now < until
                                 Application.DoEvents()
                             End While
                             Assert.Equal(Drawing.Color.Red, form.TitleLabel.ForeColor)
                             form.ConfirmButton.PerformClick()
                         End Sub)
        Assert.False(form.Visible)
    End Sub

    <Fact>
    Public Sub CreditLookupFindsTheUsersCredit()
        Login()
        Dim form As New AboutBox.DateFilterForm
        form.DatePicker.Value = New Date(2020, 1, 2)
        Ui.Sql("INSERT INTO credito (codigo, idcliente) VALUES ('" & form.DatePicker.Text & "', '" & Ui.User & "')", "sam")
        Dim seen = Drive(Sub() Ui.Invoke(form, "QueryButton_Click"), Nothing)
        Assert.Empty(seen)
        Assert.True(Dialer.MainForm.ArchiveTable.Rows.Count > 0)
    End Sub

    <Fact>
    Public Sub PaymentAuthorizationEditsThePayment()
        Login()
        Dim id As String = "P" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO Payments (Pay_No, Ref_no) VALUES ('" & id & "', 'old')", "collectionsmax")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        main.AddressBox3.Text = "Visa"
        Dim seen = Drive(Sub() Ui.Invoke(main, "OpenSectionOrRecordEntryForm", Nothing, EventArgs.Empty), "AboutBox.RecordEntryForm",
                         Sub(f)
                             Dim r = CType(f, AboutBox.RecordEntryForm)
                             r.ActiveCheckBox2.Checked = False
                             r.DayTextBox2.Text = "12" : r.MonthTextBox2.Text = "05" : r.YearTextBox2.Text = "2030"
                             r.SaveButton2.PerformClick()
                         End Sub)
        Assert.Equal(Ui.User, CStr(Ui.Sql("SELECT Cust_ID FROM Payments WHERE Pay_No = '" & id & "'", "collectionsmax")))
        Assert.Equal("Payment for Visa     Exp Date:12/05/2030", CStr(Ui.Sql("SELECT Ref_no FROM Payments WHERE Pay_No = '" & id & "'", "collectionsmax")))
        Assert.Equal("12/05/2030", Dialer.MainForm.NoteBox2.Text)
    End Sub

    <Fact>
    Public Sub ContractExtensionWithoutRatesIsNotSaved()
        Login()
        Dim id As String = "X" & Now.Ticks.ToString()
        Forms2.FormControls.TextBox5.Text = id : Forms2.FormControls.TextBox6.Text = "555" : Forms2.FormControls.TextBox7.Text = "C" : Forms2.FormControls.TextBox8.Text = "N"
        Forms2.FormControls.ComboBox3.Text = "2.00%" : Forms2.FormControls.ComboBox4.Text = "2.00%"
        Dim form As New AttorneyDialer.RegistrationForm
        Dim seen = Drive(Sub() form.ShowDialog(), "AttorneyDialer.RegistrationForm", Sub(f) form.SaveButton.PerformClick())
        Assert.Equal(0, Count("SELECT COUNT(*) FROM DATASET_MAXCONTACTS WHERE `CODE#` = '" & id & "'"))
        Assert.Contains(seen, Function(o) o.Message IsNot Nothing)
    End Sub

    Private Shared Function Calculator(ByVal frequency As Integer) As Dialogs.LoanCalculatorForm
        For Each n As String In {"SharedTextBox26", "SharedTextBox27", "SharedTextBox35", "SharedTextBox36", "SharedTextBox76"}
            GetType(Dialer.MainForm).GetField(n).SetValue(Nothing, New TextBox)
        Next
        Login()
        Dim calc As Dialogs.LoanCalculatorForm = Nothing
        Dim main As New App.Forms.MainForm
        Drive(Sub() Ui.Invoke(main, "ShowHistoryDialog"), "Dialogs.LoanCalculatorForm",
              Sub(f)
                  calc = CType(f, Dialogs.LoanCalculatorForm)
                  calc.PaymentFrequencyBox.SelectedIndex = frequency
                  calc.PrincipalBox.Text = "1200" : calc.InterestRateBox.Text = "10"
                  calc.NumberOfPaymentsBox.Text = "12" : calc.FirstPaymentBox.Text = "100"
                  calc.StartDatePicker.Value = New Date(2030, 1, 1)
                  calc.CalculateButton.PerformClick()
                  calc.DialogResult = DialogResult.Cancel
              End Sub)
        Return calc
    End Function

    <Fact>
    Public Sub LoanCalculatorMonthlySchedule()
        Dim calc = Calculator(0)
        Assert.Equal("1320.00", calc.TotalPaymentLabel.Text)
        Assert.Equal("110.91", calc.MonthlyPaymentBox.Text)
        Assert.Equal("SECOND PAYMENT:" & New Date(2030, 12, 1).ToShortDateString(), calc.ResultDateLabel.Text)
    End Sub

    <Fact>
    Public Sub LoanCalculatorWeeklySchedule()
        Dim calc = Calculator(1)
        Assert.Equal("1227.69", calc.TotalPaymentLabel.Text)
        Assert.Equal("102.52", calc.MonthlyPaymentBox.Text)
        Assert.Equal("FIRST PAYMENT:" & New Date(2030, 1, 1).AddDays(77).ToShortDateString(), calc.ResultDateLabel.Text)
    End Sub

    <Fact>
    Public Sub LoanCalculatorWithoutARateAsksForIt()
        Dim calc As New Dialogs.LoanCalculatorForm
        calc.PaymentFrequencyBox.SelectedIndex = 0
        ' No rate came with the account, so the rate box holds the sentinel the Load puts there.
        calc.InterestRateBox.Text = "TEXTBOX"
        calc.PrincipalBox.Text = "1200" : calc.NumberOfPaymentsBox.Text = "12" : calc.FirstPaymentBox.Text = "100"
        Dim seen = Drive(Sub() Ui.Invoke(calc, "CalculateButton_Click", Nothing, EventArgs.Empty), Nothing)
        Assert.Contains(seen, Function(o) o.Message = "Select Payment Date")
    End Sub

    <Fact>
    Public Sub CardPaymentAmountInWords()
        Dim form As New Dialogs.MainForm
        Assert.Equal("forty five dollars and zero cents", form.AmountToWords("45"))
        Assert.Equal("one hundred and twelve dollars and zero cents", form.AmountToWords("112"))
    End Sub

    <Fact>
    Public Sub SkypeOrEmailPreferenceIsSaved()
        Login()
        Dim id As String = "S" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO patient_telephone (pt_id, telephone_type, pref) VALUES ('" & id & "', 'Skype', 'Email')")
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.SharedTextBox22 = New TextBox With {.Text = "555"}
        Dim form As New AboutBox.StockEntryForm
        Dim seen = Drive(Sub() form.ShowDialog(), "AboutBox.StockEntryForm",
                         Sub(f)
                             form.EntryTextBox.Text = "SELECT"
                             form.SaveButton.PerformClick()
                             form.EntryTextBox.Text = "Skype"
                             form.SaveButton.PerformClick()
                             form.Hide()
                         End Sub)
        Assert.Contains(seen, Function(o) o.Message = "PLEASE SELECT A VALUE")
        Assert.Equal("Skype", CStr(Ui.Sql("SELECT pref FROM patient_telephone WHERE pt_id = '" & id & "'")))
        Assert.Equal(1, Count("SELECT COUNT(*) FROM activity_log_2 WHERE user_id = '" & id & "'"))
    End Sub

    <Fact>
    Public Sub ApplicantRecordLoadsAndTheIntakeSavesTheDevsRow()
        Login()
        Dim id As String = "A" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO dataappdemort (idnumber, first_name, last_name) VALUES ('" & id & "', 'Ann', 'Lee')", "mysql")
        Ui.Sql("INSERT INTO DEVS (ID, FIRSTNAME, LASTNAME) VALUES ('" & id & "', 'Ann', 'Lee')", "collectionsmaxmysql")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Dim first As String = Nothing
        Dim steps As New Dictionary(Of String, Action(Of Form)) From {
            {"CodeEntry2.RegistrationForm", Sub(f)
                                                Dim r = CType(f, CodeEntry2.RegistrationForm)
                                                first = r.FirstNameBox.Text
                                                r.CloseButton.PerformClick()
                                                f.DialogResult = DialogResult.Cancel
                                            End Sub},
            {"CodeEntry2.PatientIntakeForm", Sub(f)
                                                 Dim p = CType(f, CodeEntry2.PatientIntakeForm)
                                                 p.FirstNameBox.Text = "Zed"
                                                 p.ImageButton1.PerformClick()
                                             End Sub}}
        Drive(Sub() Ui.Invoke(main, "OnSaveClick", Nothing, EventArgs.Empty), steps)
        Assert.Equal("Ann", first)
        Assert.Equal("Zed", CStr(Ui.Sql("SELECT FIRSTNAME FROM DEVS WHERE ID = '" & id & "'", "collectionsmaxmysql")))
    End Sub

    <Fact>
    Public Sub ChargebackScreenStopsAtItsHiddenConnectionString()
        ' Load builds its connection string from hidden strings, which MySql.Data cannot parse, so
        ' the screen stops there (the main window opens it with OpenSelectionDialog).
        Login()
        Dim form As New AttorneyDialer.TimeClockForm
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(form, "TimeClockForm_Load", Nothing, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
    End Sub

    <Fact>
    Public Sub CardPaymentOpensFromTheLauncherAndStopsWithoutTheKeyFile()
        Login()
        Dim launcher As New App.Forms.LauncherForm
        Dim status As String = Nothing
        Drive(Sub() Ui.Invoke(launcher, "Button1_Click", Nothing, EventArgs.Empty), "Dialogs.MainForm",
              Sub(f)
                  Dim card = CType(f, Dialogs.MainForm)
                  Dim until As Date = Now.AddSeconds(5)
                  While card.QuaternaryLabel.Text = "" AndAlso Now < until
                      Application.DoEvents()
                  End While
                  status = card.QuaternaryLabel.Text
                  f.DialogResult = DialogResult.Cancel
              End Sub)
        Assert.Equal("No key file", status)
    End Sub
    <Fact>
    Public Sub UserPasswordIsSavedThroughTheLoginBoxes()
        Login()
        Dim id As String = "U" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO usuarios (Usu, Password) VALUES ('" & id & "', 'old')")
        Dim main As New Dialer.MainForm
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.AddressBox2 = main.TextSlot06
        Dialer.MainForm.ContextBox = main.SearchInput
        Dim form As New AboutBox.RecordForm
        Dim seen = Drive(Sub() form.ShowDialog(), "AboutBox.RecordForm",
                         Sub(f)
                             form.InputBox.Text = "new"
                             form.SaveButton.PerformClick()
                         End Sub)
        Assert.Equal("new", CStr(Ui.Sql("SELECT Password FROM usuarios WHERE Usu = '" & id & "'")))
        Assert.Equal("new", Dialer.MainForm.AddressBox2.Text)
        Assert.Equal(1, Count("SELECT COUNT(*) FROM LogActualizacion WHERE Usuario = '" & id & "'"))
    End Sub
    <Fact>
    Public Sub PayReportIsChosenByTheStatusText()
        For Each n As String In {"DateBox", "CompanyBox", "CompanyBox2", "EmailBox", "AddressBox", "FaxBox", "SharedTextBox31", "CodeBox", "SharedTextBox28"}
            GetType(Dialer.MainForm).GetField(n).SetValue(Nothing, New TextBox With {.Text = n})
        Next
        Dialogs.PrintPreviewForm.StatusText = "payadmin"
        Dim main As New App.Forms.MainForm
        main.ClearBox.Text = "41961906"
        Dim preview As Dialogs.PrintPreviewForm = Nothing
        Drive(Sub() Ui.Invoke(main, "ShowDetailsDialog", Nothing, EventArgs.Empty), "Dialogs.PrintPreviewForm",
              Sub(f)
                  preview = CType(f, Dialogs.PrintPreviewForm)
                  f.DialogResult = DialogResult.Cancel
              End Sub)
        Assert.Equal("DateBox", preview.PayPlanReport.Fields("lbldate").Text)
        Assert.Equal(preview.PayPlanReport.Document.DocumentName, preview.PrintPreview.Document.DocumentName)
        Assert.Equal("payadmin", Dialogs.PrintPreviewForm.CurrentReportName)
    End Sub

    <Fact>
    Public Sub TransactionReasonIsSavedOnTheSale()
        Login()
        Dim id As String = NewId("S")
        Ui.Sql("INSERT INTO salesinfo (Salesid, Remarks) VALUES ('" & id & "', 'old')", "salesdb")
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.SharedTextBox28 = New TextBox With {.Text = "INV1"}
        Dialer.MainForm.ContextBox = New TextBox
        Dim form As New App.Dialogs.RecordEntryForm
        Drive(Sub() form.ShowDialog(), "App.Dialogs.RecordEntryForm",
              Sub(f)
                  form.CodeTextBox.Text = "returned"
                  form.SaveButton.PerformClick()
              End Sub)
        Assert.Equal("returned", CStr(Ui.Sql("SELECT Remarks FROM salesinfo WHERE Salesid = '" & id & "'", "salesdb")))
    End Sub

    <Fact>
    Public Sub NoteEditRemovesTheStoredNote()
        Login()
        Dim id As String = NewId("M")
        Ui.Sql("INSERT INTO patientmemo (tPatientId, tMemo, tMemoId) VALUES ('" & id & "', 'old note', 1)")
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.NoteBox = New TextBox With {.Text = "old note"}
        Dialer.MainForm.ContextBox = New TextBox
        Dim form As New App.Dialogs.RecordForm
        Drive(Sub() form.ShowDialog(), "App.Dialogs.RecordForm",
              Sub(f)
                  form.TextBox1.Text = "new note"
                  form.ImageButton1.PerformClick()
              End Sub)
        Assert.Equal(0, Count("SELECT COUNT(*) FROM patientmemo WHERE tPatientId = '" & id & "'"))
    End Sub

    <Fact>
    Public Sub ReminderStoresThePickedCallDate()
        Login()
        Dim id As String = NewId("R")
        Dialer.MainForm.StatusText = id
        Dialer.MainForm.SharedTextBox34 = New TextBox With {.Text = id}
        Dialer.MainForm.ContextBox = New TextBox
        Dim form As New App.Dialogs.ScheduleDialog
        Drive(Sub() form.ShowDialog(), "App.Dialogs.ScheduleDialog",
              Sub(f)
                  form.DatePicker.Value = New Date(2030, 3, 5)
                  form.OkButton.PerformClick()
              End Sub)
        Assert.Equal(New Date(2030, 3, 5).ToShortDateString(), CStr(Ui.Sql("SELECT call_date FROM a WHERE account_no = '" & id & "'", "messagesfortoday")))
        Assert.Equal(Today.ToShortDateString(), CStr(Ui.Sql("SELECT date FROM a WHERE account_no = '" & id & "'", "messagesfortoday")))
    End Sub

    <Fact>
    Public Sub FaxWindowOpensOnAnEmptyFax()
        Dialer.MainForm.SharedTextBox32 = New TextBox With {.Text = ""}
        Dim form As New App.Dialogs.AmountEntryForm
        Ui.Invoke(form, "New_Cust_Contact_Load", Nothing, EventArgs.Empty)
        Assert.Equal("", form.Label2.Text)
    End Sub
End Class
