' The jobs of App/Forms, App/Controls, App/Login, App/LinkEditor and Activation.

<Collection("ui")>
Public Class SettingsAndActivationTests

    <Fact>
    Public Sub SettingsSeedsOneConfigurationRowThenStopsAtTheHiddenBindings()
        SignIn()
        Ui.Sql("DELETE FROM configuration", "DATABASE_NAME")
        Dim settings As New App.Forms.SettingsForm
        Dim seen = Ui.Run(Sub() settings.Show())
        ' The seeded row holds NULL in every column.
        Assert.Equal(1, Count("configuration", "DATABASE_NAME", "ConfigId IS NULL AND SDDate1 IS NULL AND EMailReport9 IS NULL"))
        ' With the row in place Load binds the settings, whose column names are hidden: the
        ' binding throws and the window does not open.
        Dim again As New App.Forms.SettingsForm
        Ui.Run(Sub() again.Show())
        Assert.False(again.Visible)
        Assert.Equal(1, Count("configuration", "DATABASE_NAME"))
        settings.Close() : again.Close()
    End Sub

    ' Opens SettingsForm as the hub does and runs one of its handlers; returns the window it opened.
    Private Shared Function FromSettings(ByVal code As String, ByVal handler As String, ByVal typeName As String) As Form
        Dim settings As New App.Forms.SettingsForm
        Ui.Run(Sub() settings.Show())
        settings.InputBox.Text = code
        Dim seen = Ui.Run(Sub() Ui.Invoke(settings, handler, settings, EventArgs.Empty), Function(s) Ui.Opened(s, typeName))
        settings.Close()
        Return seen.First(Function(o) o.TypeName = typeName).Form
    End Function

    <Fact>
    Public Sub LetterRatesSendUpdatesTheClientsLetterSettingWithTheLookupPick()
        SignIn()
        Ui.Sql("DELETE FROM tblCustomer", "COLLECTIONS")
        Ui.Sql("INSERT INTO tblCustomer VALUES ('acme.example')", "COLLECTIONS")
        Ui.Sql("DELETE FROM lettersetting", "collect")
        Ui.Sql("INSERT INTO lettersetting (CLID) VALUES ('C7')", "collect")
        Dim rate = CType(FromSettings("C7", "OpenDetailDialog", "App.Forms.LetterRateForm"), App.Forms.LetterRateForm)
        rate.PostedCheckBox.Checked = True
        Dim seen = Ui.Run(Sub() Ui.Invoke(rate, "PostedLookupButton_Click", rate, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Forms.LookupForm"))
        Ui.Invoke(seen.First(Function(o) o.TypeName = "App.Forms.LookupForm").Form, "ChooseButton_Click")
        Assert.Equal("acme.example", rate.PostedLetterBox.Text)
        rate.RateCheckBox.Checked = True
        rate.FirstRateBox.Text = "10"
        rate.SecondRateBox.Text = "20"
        Ui.Run(Sub() Ui.Invoke(rate, "ImageButton2_Click"))
        Assert.Equal(1, Count("lettersetting", "collect", "CLID = 'C7' AND USEPOSTED = '1' AND POSTEDLETTER = 'acme.example' AND FIRSTRATE = '10' AND SECONDRATE = '20'"))
    End Sub

    <Fact>
    Public Sub LetterRatesRefuseATickedRateWithoutItsValue()
        SignIn()
        Ui.Sql("DELETE FROM lettersetting", "collect")
        Ui.Sql("INSERT INTO lettersetting (CLID) VALUES ('C8')", "collect")
        Dim rate = CType(FromSettings("C8", "OpenDetailDialog", "App.Forms.LetterRateForm"), App.Forms.LetterRateForm)
        rate.RateCheckBox.Checked = True
        rate.FirstRateBox.Text = ""
        Dim seen = Ui.Run(Sub() Ui.Invoke(rate, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("SETUP ERROR", seen.Single(Function(o) o.TypeName.Contains("MessageBox")).Caption)
        Assert.Equal(0, Count("lettersetting", "collect", "USERATE = '1'"))
    End Sub

    <Fact>
    Public Sub LetterHeadSaveInsertsTheNormalForm()
        SignIn()
        Ui.Sql("DELETE FROM normal_form", "collectionsmax2")
        Dim editor = CType(FromSettings("CO1", "OnSummaryButtonClick", "App.Forms.ProductEditorForm"), App.Forms.ProductEditorForm)
        editor.HEADER1.Text = "ACME"
        editor.FONT1.Text = "Arial Black"
        Ui.Run(Sub() Ui.Invoke(editor, "ImageButton2_Click"))
        Assert.Equal(1, Count("normal_form", "collectionsmax2", "Companycode = 'CO1' AND HEADER1 = 'ACME' AND FONT1 = 'Arial Black'"))
    End Sub

    <Fact>
    Public Sub LetterHeadRefusesArialForTheCompanyName()
        SignIn()
        Ui.Sql("DELETE FROM normal_form", "collectionsmax2")
        Dim editor = CType(FromSettings("CO2", "OnSummaryButtonClick", "App.Forms.ProductEditorForm"), App.Forms.ProductEditorForm)
        editor.HEADER1.Text = "ACME"
        editor.FONT1.Text = "Arial"
        Dim seen = Ui.Run(Sub() Ui.Invoke(editor, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("Fuente Diferente", seen.Single(Function(o) o.TypeName.Contains("MessageBox")).Caption)
        Assert.Equal(0, Count("normal_form", "collectionsmax2"))
    End Sub

    <Fact>
    Public Sub RemindersSaveReplacesTheAgentsPreferences()
        SignIn()
        Ui.Sql("DELETE FROM preference6", "collectors")
        Dim reminder = CType(FromSettings("AG1", "OnReportButtonClick", "App.Forms.ReminderForm"), App.Forms.ReminderForm)
        Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"))
        Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"))
        Assert.Equal(1, Count("preference6", "collectors", "nameofagent = 'AG1'"))
    End Sub

    <Fact>
    Public Sub RemindersSaveTheEnabledBackupWithItsPath()
        SignIn()
        Ui.Sql("DELETE FROM preference6", "collectors")
        Dim reminder = CType(FromSettings("AG2", "OnReportButtonClick", "App.Forms.ReminderForm"), App.Forms.ReminderForm)
        reminder.CheckBox15.Checked = True
        reminder.BACKUPBOX.Text = "/srv/backup"
        ' Browsing and cancelling the folder dialog keeps the path.
        Ui.Run(Sub() Ui.Invoke(reminder, "button13_Click", reminder, EventArgs.Empty))
        Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"))
        ' The text the reminder window's Load reads back as an enabled backup.
        Assert.Equal(1, Count("preference6", "collectors", "nameofagent = 'AG2' AND name12 = 'نسخ احتياطي' AND name13 = '/srv/backup'"))
    End Sub

    <Fact>
    Public Sub RemindersRefuseTheEnabledCallbackWhenItsClearedDayCountIsEmpty()
        SignIn()
        Ui.Sql("DELETE FROM preference6", "collectors")
        Dim reminder = CType(FromSettings("AG3", "OnReportButtonClick", "App.Forms.ReminderForm"), App.Forms.ReminderForm)
        reminder.CheckBox14.Checked = True
        ' A bad entry: the box's own check shows its message and clears the box.
        Ui.Run(Sub() reminder.CALLBACKSDAYSBOX.Text = "x", Function(s) s.Count > 0)
        Assert.Equal("", reminder.CALLBACKSDAYSBOX.Text)
        Dim seen = Ui.Run(Sub() Ui.Invoke(reminder, "ImageButton2_Click"), Function(s) s.Count > 0)
        Assert.Equal("rrrr", seen.Single(Function(o) o.TypeName.Contains("MessageBox")).Caption)
        Assert.Equal(0, Count("preference6", "collectors"))
    End Sub

    <Fact>
    Public Sub MethodRatesInsertOneRowPerListedRatesCode()
        SignIn()
        Ui.Sql("DELETE FROM ProcessCodes")
        Ui.Sql("DELETE FROM MethodRates")
        Ui.Sql("DELETE FROM MethodCharges")
        Ui.Sql("INSERT INTO ProcessCodes (BillingDesignationNo, DateAdded, Method) VALUES ('D1', '2024-01-02', 'RATES'), ('D2', '2024-01-03', 'CHARGES'), ('D3', '2024-01-04', 'OTHER')")
        Dim lookup As New Activation.RecordLookupForm
        lookup.Show()
        Application.DoEvents()
        Ui.Run(Sub() Ui.Invoke(lookup, "RefreshTimer_Tick", lookup, EventArgs.Empty))
        Assert.Equal(1, Count("MethodRates", "root", "Code = '2024-01-02' AND Rate1 = '52'"))
        Assert.Equal(1, Count("MethodCharges", "root", "Code = '2024-01-03'"))
        Assert.Equal(2, Count("MethodRates", "root") + Count("MethodCharges", "root"))
        lookup.Close()
    End Sub

    <Fact>
    Public Sub ActivationRefusesAWrongKeyWhileTheLicenceIsMissing()
        SignIn()
        Dim marker As String = Application.StartupPath & "\takingdcplz10.txt"
        If IO.File.Exists(marker) Then IO.File.Delete(marker)
        Dim activation = CType(FromSettings("CO3", "OnConfigButtonClick", "Activation.ActivationForm"), Activation.ActivationForm)
        activation.KeyTextBox.Text = "WRONG-KEY"
        Ui.Invoke(activation, "CloseButton_Click")
        Assert.Equal("Please insert disk and click okay", activation.FooterLabel.Text)
        Assert.Equal("", activation.KeyTextBox.Text)
        Assert.False(IO.File.Exists(marker))
    End Sub

    <Fact>
    Public Sub LogViewerAddsANoteThatShowsInItsList()
        SignIn()
        Ui.Sql("DELETE FROM Logs", "collections")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "K1"}
        Dim viewer As New App.Controls.LogViewerForm
        Ui.Run(Sub() viewer.Show())
        viewer.editLOG.Text = "called, promised to pay"
        Ui.Run(Sub() Ui.Invoke(viewer, "addLOG", viewer, EventArgs.Empty))
        Dim shown = CType(viewer.DataGrid1.DataSource, DataTable)
        Assert.Equal("called, promised to pay", CStr(shown.Rows.Cast(Of DataRow)().Single()("Log_Entry")))
        viewer.Close()
    End Sub

    <Fact>
    Public Sub AdminUserIsRegisteredWithTheTypedRootPassword()
        SignIn()
        Ui.Sql("DELETE FROM users", "maxadmin")
        Dim admin As New App.Login.LoginForm
        admin.TextBox1.Text = Ui.Password
        Dim seen = Ui.Run(Sub() Ui.Invoke(admin, "ImageButton1_Click"), Function(s) s.Count > 0)
        Assert.Equal("Informacion", seen.Last().Caption)
        Assert.Equal(1, Count("users", "maxadmin", "UserID = 'Administrador' AND Nivel = 'Administrador'"))
    End Sub

    <Fact>
    Public Sub SalesEntryInsertsTheCollectionsInfoUnderThePhoneDigits()
        SignIn()
        Ui.Sql("DELETE FROM collectionsinfo", "collections")
        Dim sales As New App.Login.SalesEntryForm
        sales.SalesmanNameBox.Text = "555-0101"
        sales.AddressBox.Text = "1 Main St"
        sales.NotesBox.Text = "call after 5"
        Ui.Run(Sub() Ui.Invoke(sales, "SubmitSelected"))
        Assert.Equal(1, Count("collectionsinfo", "collections", "phone = '5550101' AND t1 = '1 Main St' AND t7 = 'call after 5' AND t8 = '555-0101'"))
    End Sub

    <Fact>
    Public Sub LinkEditorSavesTheLogo()
        SignIn()
        Ui.Sql("DELETE FROM themes", "COLLECTIONMAX")
        Dim links As New App.LinkEditor.LinkEditorForm
        links.UrlBox.Text = "C:\logos\acme.png"
        links.DescriptionBox.Text = "Acme logo"
        Ui.Run(Sub() Ui.Invoke(links, "SaveButton_Click"))
        Assert.Equal(1, Count("themes", "COLLECTIONMAX", "DESCRIPTION = 'Acme logo' AND PATH = 'C:\\logos\\acme.png'"))
    End Sub

    <Fact>
    Public Sub CsvImportFillsTheMappingDropdownsWithTheFilesColumns()
        Dim folder As String = IO.Path.Combine(IO.Path.GetTempPath(), "csv-import")
        IO.Directory.CreateDirectory(folder)
        Dim file As String = IO.Path.Combine(folder, "accounts.csv")
        IO.File.WriteAllText(file, "Acct,Debtor Name" & vbLf & "1001,Ann Lee" & vbLf)
        ' The tools window publishes its dropdowns, then stops at its hidden file filter.
        Dim tools As New App.Forms2.MainForm
        Record.Exception(Sub() Ui.Invoke(tools, "RunImport", tools, EventArgs.Empty))
        tools.ImportDialog.FileName = file
        App.Forms2.MainForm.FileOpenDialog = tools.ImportDialog
        App.Forms2.MainForm.StartButton = tools.ApplyButton
        Dim import As New App.Login.CsvImportForm
        Record.Exception(Sub() Ui.Run(Sub() Ui.Invoke(import, "StartButton_Click"), Function(s) tools.SortCombo.Items.Contains("Debtor Name")))
        Assert.Equal("Last_Name", CStr(tools.SortCombo.Items(0)))
        Assert.Contains("Acct", tools.SortCombo.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
        Assert.Contains("Debtor Name", tools.StyleComboBox.Items.Cast(Of Object)().Select(Function(o) CStr(o)))
    End Sub

    <Fact>
    Public Sub PrivateFlagUpdatesTheAccountAndDropsItFromTheList()
        SignIn()
        Ui.Sql("DELETE FROM EXTRAINFO", "DEBTWIN")
        Ui.Sql("INSERT INTO EXTRAINFO (CID, ACCOUNTREF, ActivePRIVATE, PRIVATEEmployee) VALUES ('1', 'A-100', 'YES', 'ann'), ('2', 'A-200', 'YES', 'bob'), ('3', 'A-300', 'NO', 'bob')", "DEBTWIN")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "DEBTWIN"}
        Dim editor As New Activation.RecordEditorForm
        editor.Show()
        Assert.Equal("A-100", editor.IDBOX.Text)
        editor.ComboBox1.SelectedIndex = 1
        Try
            Ui.Run(Sub() Ui.Invoke(editor, "changedStatement", editor, EventArgs.Empty))
        Catch ex As Reflection.TargetInvocationException When TypeOf ex.InnerException Is IndexOutOfRangeException
            ' After the reload, Mono's DataGrid fails to move to the first row of the refilled list.
        End Try
        Assert.Equal(1, Count("EXTRAINFO", "DEBTWIN", "ACCOUNTREF = 'A-100' AND ActivePRIVATE = 'REUNITED'"))
        Assert.Equal("A-200", CStr(Activation.RecordEditorForm.Records.Rows.Cast(Of DataRow)().Single()("ACCOUNTREF")))
        editor.Close()
    End Sub

    <Fact>
    Public Sub ClaimSaveUpdatesTheTaskAndLogsIt()
        SignIn()
        Ui.Sql("DELETE FROM claimsmaxx1", "teltavan")
        Ui.Sql("DELETE FROM Log", "teltavan")
        Ui.Sql("INSERT INTO claimsmaxx1 (TASKNAME, TASKTYPEID, TASKTYPENAME, TASKTYPECOLOR) VALUES ('K9', 'T1', 'Call', 'Red')", "teltavan")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "K9"}
        Billing.MainForm.StatusLabel = New Label With {.Text = "Open"}
        Dim claim As New App.Forms.ClaimForm
        claim.Show()
        Ui.Run(Sub() Ui.Invoke(claim, "SaveButton_Click"))
        Assert.Equal(1, Count("claimsmaxx1", "teltavan", "TASKNAME = 'K9' AND TASKTYPE = 'Call' AND TASKDONEBY = 'T1'"))
        Assert.Equal(1, Count("Log", "teltavan", "ID = 'K9' AND Privileges = 'NORMAL' AND entrytype = 'TASKS'"))
        claim.Close()
    End Sub

    ' A task whose status box holds "0" is marked done with today's date.
    <Fact>
    Public Sub ClaimSaveMarksAnOpenTaskDoneToday()
        SignIn()
        Ui.Sql("DELETE FROM claimsmaxx1", "teltavan")
        Ui.Sql("INSERT INTO claimsmaxx1 (TASKNAME, TASKTYPEID, TASKTYPENAME, TASKTYPECOLOR) VALUES ('K8', '0', 'Call', 'Red')", "teltavan")
        Billing.MainForm.CodeBox = New TextBox With {.Text = "K8"}
        Billing.MainForm.StatusLabel = New Label With {.Text = "Open"}
        Dim claim As New App.Forms.ClaimForm
        claim.Show()
        Ui.Run(Sub() Ui.Invoke(claim, "SaveButton_Click"))
        Assert.Equal(DateTime.Now.ToShortDateString, CStr(Ui.Sql("SELECT TASKDONE FROM claimsmaxx1 WHERE TASKNAME = 'K8'", "teltavan")))
        claim.Close()
    End Sub

    <Fact>
    Public Sub AddressFormAddsAUserAndReloadsTheList()
        SignIn()
        Ui.Sql("DELETE FROM USERS", "DATABASE_NAME")
        Dim users As New App.Controls.AddressForm
        users.NAMEBOX.Text = "ann"
        users.ADDRESSBOX.Text = "secret"
        users.CITYBOX.Text = "2"
        Ui.Run(Sub() Ui.Invoke(users, "ImageButton1_Click"))
        Assert.Equal(1, Count("USERS", "DATABASE_NAME", "USERNAME = 'ann' AND PASSWORD = 'secret' AND LEVEL = '2'"))
        Assert.Equal("ann", CStr(App.Controls.AddressStore.UsersTable.Rows.Cast(Of DataRow)().Single()("USERNAME")))
    End Sub

    <Fact>
    Public Sub RoutingOpensTheExcelExportForAPickedColumn()
        Dim tools As New App.Forms2.MainForm
        tools.SortCombo.Text = "Acct"
        Dim seen = Ui.Run(Sub() Ui.Invoke(tools, "ShowPickerDialog", tools, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Login.DetailsForm"))
        Dim details = seen.First(Function(o) o.TypeName = "App.Login.DetailsForm").Form
        ' The import's table as its load leaves it (the import itself stops at its hidden file filter).
        App.Login.CsvImportForm.LoadedTable = New DataTable
        Dim next1 = Ui.Run(Sub() Ui.Invoke(details, "Button1_Click", details, EventArgs.Empty), Function(s) Ui.Opened(s, "App.Login.ExcelExportForm") AndAlso Ui.Opened(s, "report"))
        ' The export runs as its window opens and stops at its first hidden cell address.
        Assert.True(Ui.Opened(next1, "App.Login.ExcelExportForm"))
        Assert.Contains(next1, Function(o) o.TypeName = "report" AndAlso o.Message.Contains("0x800A03EC"))
    End Sub

End Class
