' Program 002's main window (Dialer.MainForm) and the forms it opens.
Imports System.Threading

<Collection("ui")>
Public Class DialerMainWindowTests

    ' Runs the action and returns the windows that opened; an error the opened form's Load reports
    ' is left to that form.
    Private Shared Function Opening(ByVal action As Action, Optional ByVal timeoutMs As Integer = 5000) As List(Of OpenedForm)
        Dim onError As ThreadExceptionEventHandler = Sub(s, e) Return
        AddHandler Application.ThreadException, onError
        Try
            Return Ui.Run(action, Function(s) s.Count > 0, timeoutMs)
        Finally
            RemoveHandler Application.ThreadException, onError
        End Try
    End Function

    ' Clicks a button of the shown main window and returns the windows that opened.
    Private Shared Function Click(ByVal button As Button) As List(Of OpenedForm)
        Return Opening(Sub() button.PerformClick())
    End Function

    <Fact>
    Public Sub LoginOpensTheMainWindowLaidOutAfterItsLoadStops()
        Dim login As New Dialer.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UsernameTextBox.Text = Ui.User
        login.PasswordTextBox.Text = Ui.Password
        Dialer.LoginForm.SavedServerBox = login.ServerTextBox
        Dialer.LoginForm.SavedUsernameBox = login.UsernameTextBox
        Dialer.LoginForm.SavedPasswordBox = login.PasswordTextBox
        Dim report As Exception = Nothing
        Dim main As Dialer.MainForm = Nothing
        Dim onError As ThreadExceptionEventHandler = Sub(s, e) report = e.Exception
        Dim timer As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler timer.Tick, Sub()
                                   main = Application.OpenForms.OfType(Of Dialer.MainForm)().FirstOrDefault(Function(m) m.Visible)
                                   If main IsNot Nothing Then
                                       timer.Stop()
                                       main.Hide()
                                   End If
                               End Sub
        AddHandler Application.ThreadException, onError
        timer.Start()
        Try
            Ui.Invoke(login, "OpenMainTimer_Tick", Nothing, EventArgs.Empty)
        Finally
            timer.Dispose()
            RemoveHandler Application.ThreadException, onError
        End Try
        ' The Load stops at its hidden connection string (MainForm.AccountLoad.vb:35), outside any Try.
        Assert.IsType(Of ArgumentException)(report)
        Assert.NotNull(main)
        Assert.False(main.IsDisposed)
        Assert.Equal(3, main.MainTabs.TabPages.Count)
        Assert.Same(main.MainTabs, main.ErrorInput.Parent.Parent)
    End Sub

    <Fact>
    Public Sub SectionButtonsOpenTheirFormsForAnUnmatchedError()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.ErrorInput.Text = "no such error"
            Assert.True(Ui.Opened(Click(main.Button1), "App.Login.BookingForm"))
            Assert.True(Ui.Opened(Click(main.Button2), "App.Login.PasswordChangeForm"))
            Assert.True(Ui.Opened(Click(main.Button3), "AboutBox.RecordEntryForm"))
            Assert.True(Ui.Opened(Click(main.Button4), "App.Records.ClaimStatusForm"))
            Assert.True(Ui.Opened(Click(main.Button10), "App.Login.AboutForm"))
            Assert.True(Ui.Opened(Click(main.Button24), "App.Login.AboutForm"))
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub RouteButtonOpensTheSupervisorGateOrThePaymentForm()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.WatchedBox16.Text = "Natural"
            Assert.True(Ui.Opened(Click(main.Button21), "App.Forms.LoginForm"))
            main.WatchedBox16.Text = "Quote Form"
            Assert.True(Ui.Opened(Click(main.Button21), "App.Forms.LoginForm"))
            main.WatchedBox16.Text = "Other"
            Assert.True(Ui.Opened(Click(main.Button21), "App.Accounts.PaymentForm"))
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub EachDialogOpensFromItsButton()
        Dim main As Dialer.MainForm = OpenMain()
        Dim expected As New Dictionary(Of Button, String) From {
            {main.Button5, "AddressLookup.MainForm"},
            {main.Button7, "App.Accounts.PopupForm"}, {main.Button8, "CodeEntry.TabbedDialog"},
            {main.LogoutButton, "App.Accounts.EntryForm"}, {main.ButtonSlot02, "CodeEntry2.NoteEditorForm"},
            {main.SaveButton, "CodeEntry2.RegistrationForm"}, {main.Button30, "App.Accounts.AccountForm"},
            {main.Button31, "AboutBox.ClockInForm"}, {main.Button32, "AboutBox.DateFilterForm"},
            {main.Button34, "AttorneyDialer.TimeClockForm"}, {main.Button35, "Dialer.AssignmentForm"},
            {main.Button11, "App.Forms.LoginForm"}, {main.Button20, "App.Forms.LoginForm"}}
        Try
            For Each pair In expected
                Assert.True(Ui.Opened(Click(pair.Key), pair.Value), pair.Value)
            Next
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub EntryBoxOfThreeCharactersOpensTheBlinkingMessage()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.EntryBox.Text = "ab"
            Assert.Empty(Ui.Run(Sub() Ui.Invoke(main, "ValidateAndOpenDialog", main.EntryBox, EventArgs.Empty)))
            main.EntryBox.Text = "abc"
            Dim seen = Ui.Run(Sub() Ui.Invoke(main, "ValidateAndOpenDialog", main.EntryBox, EventArgs.Empty), Function(s) s.Count > 0)
            Dim blinking = CType(seen.Single().Form, AttorneyDialer.BlinkingMessageForm)
            Assert.Equal("abc", blinking.MessageLabel.Text)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub PlaceCallWithoutARecordSaysSo()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.NumberBox.Text = "No Record found. Please search again"
            Dim seen = Ui.Run(Sub() Ui.Invoke(main, "OnPlaceCall", Nothing, EventArgs.Empty), Function(s) s.Count > 0)
            Assert.Equal("No record to display", seen.Single().Message)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub WatchedLabelShowsOnceTheDateHasPassed()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.MainTabs.SelectedTab = CType(main.WatchedLabel.Parent, TabPage)
            main.SeventeenthWatchedBox.Text = Date.Today.AddDays(-3).ToShortDateString()
            Assert.True(main.WatchedLabel.Visible)
            main.SeventeenthWatchedBox.Text = Date.Today.AddDays(3).ToShortDateString()
            Assert.False(main.WatchedLabel.Visible)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub StatusCodeHighlightsItsLabelAndKeepsItForAnUnknownCode()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.StatusCodeBox1.Text = App.Text.StringDecryptor2.GetString(41961728)
            Assert.Equal(System.Drawing.Color.WhiteSmoke, main.TitleLabel2.BackColor)
            main.StatusCodeBox1.Text = App.Text.LookupTables2.Decode(41961604)
            Assert.Equal(System.Drawing.Color.Gainsboro, main.TitleLabel2.BackColor)
            main.StatusCodeBox1.Text = "unknown"
            Assert.Equal(System.Drawing.Color.Gainsboro, main.TitleLabel2.BackColor)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub EmployeeLogSaveWritesTheLogAndReportRows()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            main.ZipTextBox.Text = "E-" & Now.Ticks
            Dim seen = Opening(Sub() Ui.Invoke(main, "OnMainFormLoad", Nothing, EventArgs.Empty))
            Dim employee = CType(seen.First(Function(o) o.TypeName = "Dialer.MainForm2").Form, Dialer.MainForm2)
            ' Its Load starts Timer1, whose tick (500 ms) reads the employee's logs.
            Ui.Run(Sub() Return, Function(s) False, 1000)
            employee.editLOG.Text = "moved to 5 Elm St"
            Ui.Run(Sub() Ui.Invoke(employee, "ImageButton1_Click"))
            Assert.Equal(1L, CLng(Ui.Sql("SELECT COUNT(*) FROM employee_logs WHERE EMPNUMBER = '" & main.ZipTextBox.Text & "' AND MORE_LOG_INFO = 'moved to 5 Elm St'")))
            Assert.True(CLng(Ui.Sql("SELECT COUNT(*) FROM report WHERE idrecordEEE = '" & main.ZipTextBox.Text & "'")) > 0)
            Assert.Equal("EMPLOYEE INFORMATION", main.SearchInput.Text)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub AssignmentFormListsTheRepsAndARepsLog()
        OpenMain().Hide()
        ' (Statements that raise a warning can't be read back by MySql.Data 6.9 on this server.)
        If CLng(Ui.Sql("SELECT COUNT(*) FROM information_schema.tables WHERE table_schema = 'root' AND table_name = 'rep7_log'")) = 0 Then
            Ui.Sql("CREATE TABLE `rep7_Log` LIKE errors")
        End If
        Ui.Sql("DELETE FROM reps WHERE ID = 'rep7'")
        Ui.Sql("INSERT INTO reps (ID) VALUES ('rep7')")
        Ui.Sql("DELETE FROM `rep7_Log`")
        Ui.Sql("INSERT INTO `rep7_Log` (BY_ID, ASSIGNED_TO, NOTES) VALUES ('rep7', 'rep7', 'called back')")
        Dim form As New Dialer.AssignmentForm
        Opening(Sub() form.Show(), 1500)
        Try
            Dim reps = CType(form.ComboBox2.DataSource, DataTable)
            Assert.Contains("rep7", reps.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("ID"))))
            form.ComboBox2.SelectedValue = "rep7"
            Ui.Invoke(form, "REMODEL")
            Assert.Equal("called back", CStr(Dialer.AssignmentForm.ResultTable.Rows(0)("NOTES")))
            ' The all-logs view of the chosen table (Admin_Log for the form's first choice).
            Ui.Sql("DELETE FROM Admin_Log")
            Ui.Sql("INSERT INTO Admin_Log (BY_ID, NOTES) VALUES ('rep7', 'admin note')")
            form.CheckBox4.Checked = True
            Ui.Invoke(form, "LSFUNC")
            Assert.Equal("EDIT ALL ASSIGNED TO LOGS", form.Text)
            Assert.Equal("admin note", CStr(Dialer.AssignmentForm.GridTable.Rows(0)("NOTES")))
        Finally
            form.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub UsageCountsStopAtTheirHiddenConnectionString()
        Dim main As Dialer.MainForm = OpenMain()
        Try
            Dim err = Assert.Throws(Of System.Reflection.TargetInvocationException)(Sub() Ui.Invoke(main, "LoadCallCountsAndCheck"))
            Assert.IsType(Of ArgumentException)(err.InnerException)
            Assert.False(main.StartupTimer.Enabled)
        Finally
            main.Hide()
        End Try
    End Sub

    <Fact>
    Public Sub SupervisorGateCancelResetsTheSelectors()
        Dialer.MainForm.ActiveFormName = "LID"
        Dim gate As New App.Forms.LoginForm
        Ui.Invoke(gate, "ImageButton2_Click")
        Assert.Equal(App.Text.StringDecryptor.DecryptString(41961799), Dialer.MainForm.ActiveFormName)
    End Sub
End Class
