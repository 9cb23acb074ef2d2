' Windows of program 002 that nothing opened, each opened through the control
' that now opens it: the address hub's and the notes hub's buttons, the main window's entries,
' the check window's record button; and the supervisor gate with the program's key.
Imports System.Threading

<Collection("ui")>
Public Class HubAndMenuWindowsTests

    ' Drive, with the exception handler the program's start installs: a window whose Load stops is
    ' reported (as a "report") and stays.
    Private Shared Function Run(ByVal action As Action, ByVal steps As Dictionary(Of String, Action(Of Form))) As List(Of OpenedForm)
        Dim reports As New List(Of OpenedForm)
        Dim onError As ThreadExceptionEventHandler = Sub(s, e) reports.Add(New OpenedForm With {.TypeName = "report", .Message = e.Exception.Message})
        AddHandler Application.ThreadException, onError
        Try
            Return Drive(action, steps).Concat(reports).ToList()
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
    End Function

    Private Shared Function Run(ByVal action As Action, ByVal typeName As String, ByVal stepFn As Action(Of Form)) As List(Of OpenedForm)
        Return Run(action, Steps(typeName, stepFn))
    End Function

    Private Shared Function Entry(ByVal item As MenuItem) As List(Of OpenedForm)
        Return Run(Sub() item.PerformClick(), Nothing)
    End Function

    <Fact>
    Public Sub AddressHubOpensTheOrderFormOnItsRecord()
        Dim main = OpenMain()
        AddressLookup.MainForm.editPHONENUMBER.Text = "5550100"
        Dim order As AddressLookup.OrderForm = Nothing
        Try
            Run(Sub() main.Button5.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                  {"AddressLookup.MainForm", Sub(f) CType(f, AddressLookup.MainForm).OrderButton.PerformClick()},
                  {"AddressLookup.OrderForm", Sub(f) order = CType(f, AddressLookup.OrderForm)}})
        Finally
            main.Hide()
        End Try
        Assert.Equal("5550100", order.editPHONENUMBER.Text)
    End Sub

    <Fact>
    Public Sub AddressHubOpensTheVoucherCardAndShowsTheTableItRefills()
        Dim main = OpenMain()
        Dim hub As AddressLookup.MainForm = Nothing
        Dim seen As List(Of OpenedForm)
        Try
            seen = Run(Sub() main.Button5.PerformClick(), Steps("AddressLookup.MainForm",
                       Sub(f)
                           hub = CType(f, AddressLookup.MainForm)
                           hub.RegistrationButton.PerformClick()
                       End Sub))
        Finally
            main.Hide()
        End Try
        Assert.True(Ui.Opened(seen, "AddressLookup.RegistrationForm"))
        Assert.Same(AddressLookup.MainForm.DS6, hub.VoucherGrid.DataSource)
    End Sub

    <Fact>
    Public Sub NotesHubOpensEasyNotesWhoseSaveSetsItsFlag()
        Dim main = OpenMain()
        main.CountryTextBox.Text = "N" & Now.Ticks.ToString()
        main.NotesTextBox.Text = "555"
        CodeEntry.TabbedDialog.NotesSavedFlag.Text = ""
        Try
            Run(Sub() main.Button8.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                  {"CodeEntry.TabbedDialog", Sub(f) CType(f, CodeEntry.TabbedDialog).NotesButton.PerformClick()},
                  {"App.Placeholder.FeedbackForm", Sub(f)
                                                       Dim notes = CType(f, App.Placeholder.FeedbackForm)
                                                       notes.COMMENTSBOX.Text = "call back"
                                                       notes.DateTimePicker1.Value = Today.AddDays(1)
                                                       Ui.Invoke(notes, "ImageButton1_Click")
                                                   End Sub}})
        Finally
            main.Hide()
        End Try
        Assert.Equal("call back", CStr(Ui.Sql("SELECT COMMENTS FROM notes WHERE CONTACT_ID = '" & main.CountryTextBox.Text & " - 555'")))
        Assert.Equal("TRUE", CodeEntry.TabbedDialog.NotesSavedFlag.Text)
    End Sub

    <Fact>
    Public Sub NotesHubOpensThePromiseToPayOnTheCallersNumber()
        Dim main = OpenMain()
        main.CountryTextBox.Text = "44"
        main.NotesTextBox.Text = "20 7946 0000"
        Dim promise As AddressLookup.FORMPTPDATE = Nothing
        Try
            Run(Sub() main.Button8.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                  {"CodeEntry.TabbedDialog", Sub(f) CType(f, CodeEntry.TabbedDialog).PromiseButton.PerformClick()},
                  {"AddressLookup.FORMPTPDATE", Sub(f) promise = CType(f, AddressLookup.FORMPTPDATE)}})
        Finally
            main.Hide()
        End Try
        Assert.Equal("44", promise.Label2.Text)
        Assert.Equal("20 7946 0000", promise.Label4.Text)
    End Sub

    <Fact>
    Public Sub AddressSearchEntryOpensTheAddressSearch()
        Dim main As New Dialer.MainForm
        Login()
        Dim id As String = "P" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO PEOPLES (ACCOUNT, ADDRESS, ADDRESS_2, PERZIP, STATE, CELL) VALUES ('" & id & "', '1 Main St', 'Apt 2', '97000', 'OR', '555')", "root")
        main.ZipTextBox.Text = id
        Dim search As AddressLookup.AddressSearchForm = Nothing
        Run(Sub() main.AddressSearchEntry.PerformClick(), "AddressLookup.AddressSearchForm", Sub(f) search = CType(f, AddressLookup.AddressSearchForm))
        Assert.Equal("1 Main St|Apt 2|97000", search.ADDRESSBOX.Text & "|" & search.STATEBOX.Text & "|" & search.ZIPBOX.Text)
    End Sub

    <Fact>
    Public Sub CollectionManagerEntryListsTheMembersNumbers()
        Login()
        Dim id As String = "M" & Now.Ticks.ToString()
        Ui.Sql("INSERT INTO NEW_MEMBERS (NAME, EMAIL, PHONENUM, MEMBERID) VALUES ('Ann', 'a@b.c', '555', '" & id & "')", "members")
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Dim options As AddressLookup.OptionsDialog = Nothing
        Run(Sub() main.OptionsEntry.PerformClick(), "AddressLookup.OptionsDialog", Sub(f) options = CType(f, AddressLookup.OptionsDialog))
        Assert.Equal("555", options.PHONEBOX.Text)
    End Sub

    <Fact>
    Public Sub DateRangeEntryKeepsThePickedRange()
        Dim main As New Dialer.MainForm
        Run(Sub() main.DateRangeEntry.PerformClick(), "AddressLookup.DateRangeForm",
              Sub(f)
                  Dim range = CType(f, AddressLookup.DateRangeForm)
                  range.FromDatePicker.Value = New Date(2030, 3, 5)
                  Ui.Invoke(range, "OkButton_Click")
              End Sub)
        Assert.Equal("2030/3/5", AddressLookup.DateRangeStore.StartDate)
    End Sub

    <Fact>
    Public Sub LookupEntryOpensTheArchiveLookup()
        Login()
        Dim main As New Dialer.MainForm
        Assert.True(Ui.Opened(Entry(main.LookupEntry), "AboutBox.LookupForm"))
    End Sub

    <Fact>
    Public Sub QueryResultsEntryHandsTheChosenAddressToTheMainWindow()
        Login()
        Dim main As New Dialer.MainForm
        Run(Sub() main.QueryResultsEntry.PerformClick(), "AboutBox.QueryResultsForm",
              Sub(f)
                  Dim results = CType(f, AboutBox.QueryResultsForm)
                  results.URLBOX.Text = "http://example.org/"
                  Ui.Invoke(results, "ImageButton1_Click")
              End Sub)
        Assert.Equal("http://example.org/", main.TagInput.Text)
    End Sub

    <Fact>
    Public Sub AddDocumentsEntryStoresTheDocumentForTheAccount()
        Login()
        Dim id As String = "D" & Now.Ticks.ToString()
        Dim main As New Dialer.MainForm
        main.ZipTextBox.Text = id
        Run(Sub() main.ImportEntry.PerformClick(), "App.Accounts.ImportForm",
              Sub(f)
                  Dim import = CType(f, App.Accounts.ImportForm)
                  import.TextBox1.Text = "Contract"
                  import.PathBox.Text = "/tmp/contract.pdf"
                  Ui.Invoke(import, "ImageButton1_Click")
              End Sub)
        Assert.Equal("Contract", CStr(Ui.Sql("SELECT DocName FROM accdocuments WHERE ClientID = '" & id & "'", "collectionsmax")))
        Assert.Equal(1, App.Accounts.EditDialog.dshet.Rows.Count)
    End Sub

    <Fact>
    Public Sub LedgerBalanceEntryOpensTheLedger()
        Login()
        Dim main As New Dialer.MainForm
        Dim seen = Entry(main.LedgerEntry)
        Assert.True(Ui.Opened(seen, "App.Forms.AccountDetailForm"))
        ' Its query returns no amounts here: the boxes keep their text and the Load ends.
        Assert.False(Ui.Opened(seen, "report"))
    End Sub

    <Fact>
    Public Sub NoticeEntryOpensTheNotice()
        Dim main As New Dialer.MainForm
        Assert.True(Ui.Opened(Entry(main.SplashEntry), "App.Login.SplashForm"))
    End Sub

    <Fact>
    Public Sub EditConnectionEntryOpensTheSummary()
        Login()
        Dim main As New Dialer.MainForm
        Assert.True(Ui.Opened(Entry(main.ConnectionEntry), "App.Login.TransactionSummaryForm"))
    End Sub

    <Fact>
    Public Sub CheckWindowsRecordButtonBuildsTheRecordUpToItsHiddenNumberWords()
        ' The record window writes its amount in words from hidden word lists while it is built, so
        ' it stops there (IndexOutOfRange on the one-word list), as the README says.
        Login()
        Dim checks As New App.Forms.MainForm
        checks.Show()
        Try
            Dim ex = Assert.Throws(Of IndexOutOfRangeException)(Sub() checks.RecordButton.PerformClick())
            Assert.Contains("App.Forms.RecordForm.ToBahtText", ex.StackTrace)
        Finally
            checks.Close()
        End Try
    End Sub

    <Fact>
    Public Sub GateEncryptsWithTheProgramsKeyAndStopsAtItsHiddenConnection()
        Login()
        Dim gate As New App.Forms.LoginForm
        gate.TextBox1.Text = "secret"
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(gate, "ImageButton1_Click"))
        ' Encrypting now works; the gate stops at its hidden connection string, before its query.
        Assert.IsType(Of ArgumentException)(ex.InnerException)
        Assert.Contains("set_ConnectionString", ex.InnerException.StackTrace)
    End Sub

    <Fact>
    Public Sub VoucherCardSaveWritesTheCardAndTheClientsCardWithItsValue()
        Dim main = OpenMain()
        Dim id As String = NewId("V")
        main.ZipTextBox.Text = id
        Dim card As String = Now.Ticks.ToString().Substring(14) & "-123/4567"
        Dim seen As List(Of OpenedForm)
        Try
            seen = Run(Sub() main.Button5.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                  {"AddressLookup.MainForm", Sub(f) CType(f, AddressLookup.MainForm).RegistrationButton.PerformClick()},
                  {"AddressLookup.RegistrationForm", Sub(f)
                                                         Dim r = CType(f, AddressLookup.RegistrationForm)
                                                         r.TextBox5.Text = card.Substring(0, 4) : r.TextBox4.Text = "123" : r.TextBox3.Text = "4567"
                                                         r.ImageButton1.PerformClick()
                                                     End Sub}})
        Finally
            main.Hide()
        End Try
        Assert.Equal(card, CStr(Ui.Sql("SELECT CARD_NUMBER FROM CSTSCHEME WHERE SYSM_ID = '" & id & "'")))
        Assert.Equal("FOR SALE", CStr(Ui.Sql("SELECT VALUE FROM CSTSCHEME WHERE SYSM_ID = '" & id & "'")))
        Assert.Equal("FOR SALE", CStr(Ui.Sql("SELECT VALUE FROM SCHEMES WHERE CNUMBER = '" & card & "'")))
        Assert.DoesNotContain(seen, Function(o) o.Message IsNot Nothing AndAlso o.Message.StartsWith("Load Card"))
    End Sub

    <Fact>
    Public Sub PromiseToPayRefusesAnEmptyAmount()
        Dim main = OpenMain()
        Dim seen As List(Of OpenedForm)
        Try
            seen = Run(Sub() main.Button8.PerformClick(), New Dictionary(Of String, Action(Of Form)) From {
                  {"CodeEntry.TabbedDialog", Sub(f) CType(f, CodeEntry.TabbedDialog).PromiseButton.PerformClick()},
                  {"AddressLookup.FORMPTPDATE", Sub(f)
                                                    Dim promise = CType(f, AddressLookup.FORMPTPDATE)
                                                    promise.editPROMISEAMOUNT.Text = ""
                                                    promise.ImageButton1.PerformClick()
                                                End Sub}})
        Finally
            main.Hide()
        End Try
        Assert.DoesNotContain(seen, Function(o) o.TypeName = "report")
        Assert.Contains(seen, Function(o) o.Message = "PLEASE ENTER A PROMISE TO PAY AMOUNT BEFORE SAVING.")
    End Sub
End Class
