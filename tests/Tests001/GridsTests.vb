' The jobs of App/Grids.
Imports System.IO

<Collection("ui")>
Public Class GridsTests

    ' The program's server login fills the shared login boxes that every job's connection reads.
    Private Shared Sub SignIn()
        Dim login As New App.Controls.LoginForm
        login.ServerTextBox.Text = Ui.Server
        login.UserNameBox.Text = Ui.User
        login.PasswordBox.Text = Ui.Password
        Ui.Invoke(login, "AttemptLogin")
        ' Only the boxes are needed; the login's own timers would go on to the sign-in.
        login.ErrorTimer.Stop() : login.LoginTimer.Stop() : login.ServerTimer.Stop() : login.PasswordTimer.Stop()
    End Sub

    ' App.Grids.MainForm opened as its caller opens it; its Load fills the reference grids.
    Private Shared Function OpenGrids() As App.Grids.MainForm
        SignIn()
        Dim grids As App.Grids.MainForm = Nothing
        Ui.Run(Sub()
                   grids = New App.Grids.MainForm
                   ' Mono's Form.Show throws in SetMenu for this form unless its handle exists first.
                   Dim handle As IntPtr = grids.Handle
                   grids.Show()
               End Sub)
        Return grids
    End Function

    ' A CSV with the headers 1 to 106; each row sets column 20 (amount), 21 (date), 92 (rate) and,
    ' when given, 88 (due date).
    Private Shared Function WriteCsv(ByVal rows As String()()) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), "grids-" & Guid.NewGuid().ToString("N") & ".csv")
        Dim lines As New List(Of String) From {String.Join(",", Enumerable.Range(1, 106))}
        For Each r In rows
            Dim cells(105) As String
            For i As Integer = 0 To 105
                cells(i) = "x" & (i + 1)
            Next
            cells(19) = r(0)
            cells(20) = r(1)
            cells(91) = r(2)
            If r.Length > 3 Then cells(87) = r(3)
            lines.Add(String.Join(",", cells))
        Next
        System.IO.File.WriteAllLines(file, lines)
        Return file
    End Function

    ' The import stops at the grid style's hidden column names (see the test below), so the jobs
    ' that work on imported rows get them from the form's own CSV reader, bound as the import
    ' binds them.
    Private Shared Sub Import(ByVal grids As App.Grids.MainForm, ByVal file As String)
        Ui.Run(Sub() Bind(grids, file))
    End Sub

    Private Shared Sub Bind(ByVal grids As App.Grids.MainForm, ByVal file As String)
        App.Grids.MainForm.Records = grids.LoadCsvTable(file, ",")
        grids.RecordGrid.DataSource = App.Grids.MainForm.Records
        grids.CountryBox.DataBindings.Add(New Binding("Text", App.Grids.MainForm.Records, "20"))
        grids.ZipBox.DataBindings.Add(New Binding("Text", App.Grids.MainForm.Records, "21"))
        grids.InputBox21.DataBindings.Add(New Binding("Text", App.Grids.MainForm.Records, "92"))
        grids.DateBox.DataBindings.Add(New Binding("Text", App.Grids.MainForm.Records, "1"))
        grids.InputBox16.DataBindings.Add(New Binding("Text", App.Grids.MainForm.Records, "88"))
    End Sub

    <Fact>
    Public Sub ImportStopsAtTheGridStylesHiddenColumnNames()
        Dim grids As App.Grids.MainForm = OpenGrids()
        App.Grids.MainForm.FileDialog.FileName = WriteCsv({New String() {"1", "1/1/2020", "1"}})
        Dim ex = Assert.Throws(Of Reflection.TargetInvocationException)(Sub() Ui.Invoke(grids, "HandleCompareTimerTick", Nothing, EventArgs.Empty))
        Assert.IsType(Of ArgumentException)(ex.InnerException)
        grids.Close()
    End Sub

    <Fact>
    Public Sub LoadShowsTheReferenceRowsOfTransferTypeTwo()
        Ui.Sql("DELETE FROM REFERENCEDATA", "cytania")
        Ui.Sql("INSERT INTO REFERENCEDATA (REGNO, TRANSFERTYPE) VALUES ('R1', '2'), ('R2', '1'), ('R3', '2')", "cytania")
        Dim grids As App.Grids.MainForm = OpenGrids()
        Dim shown = CType(grids.ItemsGrid.DataSource, DataTable)
        Assert.Equal({"R1", "R3"}, shown.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("REGNO"))).OrderBy(Function(x) x).ToArray())
        grids.Close()
    End Sub

    <Fact>
    Public Sub InterestIsAmountTimesRateOverAYear()
        Dim grids As App.Grids.MainForm = OpenGrids()
        Dim yearAgo As String = Date.Now.AddDays(-365).ToShortDateString()
        Import(grids, WriteCsv({New String() {"1000", yearAgo, "10"}}))
        Assert.Equal("1000", grids.CountryBox.Text)
        ' A second click, taken by the pass's DoEvents, does not start a second pass over the row.
        Ui.Run(Sub()
                   grids.BeginInvoke(New Action(Sub() Ui.Invoke(grids, "OnCalculateClick", grids.ApplyButton, EventArgs.Empty)))
                   Ui.Invoke(grids, "OnCalculateClick", grids.ApplyButton, EventArgs.Empty)
               End Sub)
        Assert.Equal(100D, CDec(grids.InputBox19.Text))
        Assert.Equal(1100D, CDec(grids.CountryBox.Text))
        grids.Close()
    End Sub

    ' A row whose date or due date is not a date, or whose amount or rate is not a number, stops
    ' each interest pass at that row with the box's message, before any row is changed.
    <Fact>
    Public Sub InterestStopsAtARowWhoseDateAmountOrRateIsNotValid()
        Dim yearAgo As String = Date.Now.AddDays(-365).ToShortDateString()
        Dim cases = {Tuple.Create("OnCalculateClick", "1000", "x", "10", "Date Not Valid at Row. "), Tuple.Create("OnValidateClick", "1000", "x", "10", "Date Not Valid at Row. "),
                     Tuple.Create("HandleNextRowClick", "1000", "x", "10", "NO DATE WAS FOUND"), Tuple.Create("HandleCheckRowClick", "1000", "x", "10", "DESCRIPTION MUST BE ENTERD "),
                     Tuple.Create("OnCalculateClick", "abc", yearAgo, "10", "Trans Amount Not Number at Row. "), Tuple.Create("OnCalculateClick", "1000", yearAgo, "abc", "Trans Rate Not A Number at Row. "),
                     Tuple.Create("OnValidateClick", "1000", yearAgo, "abc", "Trans Rate Not A Number at Row. "), Tuple.Create("HandleNextRowClick", "abc", yearAgo, "10", "TRANSACTION TYPE NOT FOUND"),
                     Tuple.Create("HandleNextRowClick", "1000", yearAgo, "abc", "MULTIPLYING RATE MUST BE FILLED IN"), Tuple.Create("HandleCheckRowClick", "1000", yearAgo, "abc", "DATE WAS FOUND OUTSIDE ALLOWED RANGE")}
        For Each c In cases
            Dim grids As App.Grids.MainForm = OpenGrids()
            Import(grids, WriteCsv({New String() {"1000", yearAgo, "10", yearAgo}, New String() {c.Item2, c.Item3, c.Item4, c.Item3}}))
            grids.UserTextBox.Text = "1000"
            Dim seen = Ui.Run(Sub() Ui.Invoke(grids, c.Item1, Nothing, EventArgs.Empty), Function(s) s.Count > 0)
            Assert.Equal(c.Item5, seen.First().Message)
            Assert.Equal("1000", CStr(App.Grids.MainForm.Records.Rows(0)("20")))
            grids.Close()
        Next
    End Sub

    ' Applying totals with an amount or percent box that is blank or not a number shows the box's
    ' message and changes no row; a good amount is added once, though Apply is clicked again while
    ' the pass pumps messages.
    <Fact>
    Public Sub TotalsRefuseABlankOrNonNumericAmount()
        Dim grids As App.Grids.MainForm = OpenGrids()
        Import(grids, WriteCsv({New String() {"1000", "1/1/2020", "1"}}))
        Dim amountMessage As String = App.Lookup.LookupTables.GetString(393195844)
        Dim percentMessage As String = App.Lookup.LookupTables2.Lookup(393195801)
        Dim cases = {Tuple.Create(grids.FirstRadio, grids.InputTextBox, "", amountMessage), Tuple.Create(grids.FirstRadio, grids.InputTextBox, "abc", amountMessage),
                     Tuple.Create(grids.SecondRadio, grids.PathTextBox, "", percentMessage)}
        For Each c In cases
            c.Item1.Checked = True
            c.Item2.Text = c.Item3
            Dim seen = Ui.Run(Sub() Ui.Invoke(grids, "OnApplyFiltersClick", grids.ConfirmButton, EventArgs.Empty), Function(s) s.Count > 0)
            Assert.Equal(c.Item4, seen.Single().Message)
            Assert.Equal("1000", grids.CountryBox.Text)
        Next
        grids.FirstRadio.Checked = True
        grids.InputTextBox.Text = "25"
        Ui.Run(Sub()
                   grids.BeginInvoke(New Action(Sub() Ui.Invoke(grids, "OnApplyFiltersClick", grids.ConfirmButton, EventArgs.Empty)))
                   Ui.Invoke(grids, "OnApplyFiltersClick", grids.ConfirmButton, EventArgs.Empty)
               End Sub)
        Assert.Equal("1025", grids.CountryBox.Text)
        grids.Close()
    End Sub

    ' A box left blank, and left again, takes the branch its "0" or blank takes, as the amount box's does.
    <Fact>
    Public Sub BoxesLeftBlankTwiceTakeTheirBlankText()
        Dim grids As App.Grids.MainForm = OpenGrids()
        Dim cases = {Tuple.Create("FormatAmountOnLeave", grids.ReferenceBox, " "), Tuple.Create("FormatDiscountOnLeave", grids.InputBox20, " "),
                     Tuple.Create("FormatRateOnLeave", grids.CityBox, ""), Tuple.Create("FormatTotalOnLeave", grids.CountryBox, ""),
                     Tuple.Create("FormatFeeOnLeave", grids.InputBox23, ""), Tuple.Create("FormatFreightOnLeave", grids.InputBox24, ""),
                     Tuple.Create("FormatWidthOnLeave", grids.InputBox29, ""), Tuple.Create("FormatBalanceOnLeave", grids.InputBox19, "0.00"),
                     Tuple.Create("FormatStartDateOnLeave", grids.ConfirmBox, "  "), Tuple.Create("FormatDateOnChange", grids.TitleBox, "  /  /    "),
                     Tuple.Create("FormatEndDateOnLeave", grids.Slot34, "  /  /    "), Tuple.Create("ValidateDueDate", grids.InputBox16, "  /  /    "),
                     Tuple.Create("ValidateReceivedDate", grids.InputBox17, "  /  /    ")}
        For Each c In cases
            c.Item2.Text = ""
            Ui.Invoke(grids, c.Item1, c.Item2, EventArgs.Empty)
            Ui.Invoke(grids, c.Item1, c.Item2, EventArgs.Empty)
            Assert.Equal(c.Item3, c.Item2.Text)
        Next
        grids.Close()
    End Sub

    <Fact>
    Public Sub CsvExportWritesAHeaderAndOneLinePerRow()
        Dim grids As App.Grids.MainForm = OpenGrids()
        Import(grids, WriteCsv({New String() {"1", "1/1/2020", "1"}, New String() {"2", "1/1/2020", "2"}}))
        Dim target As String = Path.Combine(Path.GetTempPath(), "grids-export-" & Guid.NewGuid().ToString("N") & ".csv")
        grids.SaveDialog01.FileName = target
        Ui.Run(Sub() Ui.Invoke(grids, "Timer04_Tick", Nothing, EventArgs.Empty), Function(s) s.Count > 0)
        Assert.Equal(3, System.IO.File.ReadAllLines(target).Length)
        grids.Close()
    End Sub

    <Fact>
    Public Sub ANameAlreadyInBillIsRefused()
        Ui.Sql("DELETE FROM bill")
        Ui.Sql("INSERT INTO bill (name) VALUES ('Jane Roe')")
        Dim grids As App.Grids.MainForm = OpenGrids()
        Dim rows = WriteCsv({New String() {"1", "1/1/2020", "1"}})
        System.IO.File.WriteAllText(rows, System.IO.File.ReadAllText(rows).Replace(vbLf & "x1,", vbLf & "Jane Roe,"))
        Import(grids, rows)
        Dim seen = Ui.Run(Sub() Ui.Invoke(grids, "SaveChangedRow"), Function(s) s.Count > 0)
        Assert.Equal("Cannot Enter Same Name: Jane Roe Twice", seen.First().Message)
        grids.Close()
    End Sub

    <Fact>
    Public Sub SearchFormListsTheColcodes()
        SignIn()
        Ui.Sql("DELETE FROM colcode", "data")
        Ui.Sql("INSERT INTO colcode (colcode) VALUES ('B'), ('A')", "data")
        Dim search As App.Grids.SearchForm = Nothing
        Ui.Run(Sub()
                   search = New App.Grids.SearchForm
                   search.Show()
               End Sub)
        Dim codes = CType(search.ValueCombo.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray()
        Assert.Equal({"A", "all", "B"}, codes)
        search.Close()
    End Sub

    <Fact>
    Public Sub InputDeviceDialogSetsTheFilterBox()
        App.Dialogs.MainForm.FilterBox = New TextBox
        Dim device As New App.Grids.OptionsForm2
        device.FirstRadio.Checked = True
        device.FifthRadio.Checked = True
        Ui.Invoke(device, "ActionButton_Click")
        Assert.Equal("Screen", App.Dialogs.MainForm.FilterBox.Text)
    End Sub

    <Fact>
    Public Sub CompanyAccountPickerListsThePairs()
        SignIn()
        Ui.Sql("DELETE FROM tbsis_profile")
        Ui.Sql("DELETE FROM tbacg_profile")
        Ui.Sql("INSERT INTO tbsis_profile (cis_name, COMPANY_ID) VALUES ('Acme', 'C1')")
        Ui.Sql("INSERT INTO tbacg_profile (acg_name, ACG_ACCTOWNER) VALUES ('Acme main', 'C1'), ('Other', 'C9')")
        Dim picker As App.Grids.DataGridForm = Nothing
        Ui.Run(Sub()
                   picker = New App.Grids.DataGridForm
                   picker.Show()
               End Sub)
        Dim pairs = CType(picker.DataGrid1.DataSource, DataTable)
        Assert.Equal(1, pairs.Rows.Count)
        Assert.Equal("Acme main", CStr(pairs.Rows(0)("account_name")))
        picker.Close()
    End Sub

    <Fact>
    Public Sub CreditIntakeWritesAddressPhonesAndANoteForEachClient()
        SignIn()
        For Each t In {"client", "phone", "address", "notes"}
            Ui.Sql("DELETE FROM " & t, "collectionsmax")
        Next
        Ui.Sql("INSERT INTO client (id, firstname, address, city, state, zip, primaryphone, cellphone) VALUES (1, 'batch1', '1 Main St', 'Ames', 'IA', '50010', '5155550101', ''), (2, 'batch1', '2 Oak St', 'Ames', 'IA', '50010', '5155550102', '5155550199'), (3, 'other', '3 Elm St', 'Ames', 'IA', '50010', '5155550103', '')", "collectionsmax")
        App.Grids.MainForm.LastRowCount = "batch1"
        Dim intake As App.Grids.CreditIntakeForm = Nothing
        Ui.Run(Sub()
                   intake = New App.Grids.CreditIntakeForm
                   intake.Show()
               End Sub)
        Ui.Run(Sub() Ui.Invoke(intake, "StartTimer_Tick", Nothing, EventArgs.Empty))
        Assert.Equal(2, CInt(Ui.Sql("SELECT COUNT(*) FROM address WHERE clientid IN ('1', '2')", "collectionsmax")))
        Assert.Equal(2, CInt(Ui.Sql("SELECT COUNT(*) FROM notes WHERE clientid IN ('1', '2')", "collectionsmax")))
        Assert.Equal(3, CInt(Ui.Sql("SELECT COUNT(*) FROM phone WHERE clientid IN ('1', '2')", "collectionsmax")))
        Assert.Equal(0, CInt(Ui.Sql("SELECT COUNT(*) FROM address WHERE clientid = '3'", "collectionsmax")))
        intake.Close()
    End Sub

    <Fact>
    Public Sub StatementMatchingReportsTheMatchedCount()
        SignIn()
        Dim cols As String = "(COLLECTIONS_DALNOBEX_HOMEADDRESS, COLLECTIONS_DALNOBEX_CURRENTADDRESS, COLLECTIONS_DALNOBEX_HOMECITY, COLLECTIONS_DALNOBEX_CURRENTSTATE, COLLECTIONS_DALNOBEX_firstname, COLLECTIONS_DALNOBEX_MiddleName, COLLECTIONS_DALNOBEX_LASTNAME, COLLECTIONS_DALNOBEX_SOCIALSECURITYNUMBER, COLLECTIONS_DALNOBEX_PRIMARYPHONE, COLLECTIONS_DALNOBEX_DATEOFBIRTH)"
        Dim ann As String = "('1 Main', '1 Main', 'Ames', 'IA', 'Ann', 'B', 'Lee', '111', '555', '1970-01-01')"
        For Each t In {"COLLECTIONS_DALNOBEX", "COLLECTIONS_DALNOBEX_PROCESSED_STATEMENTS", "COLLECTIONS_DALNOBEX_STATEMENT_SUMMARY"}
            Ui.Sql("DELETE FROM " & t, "COLLECTIONS_DALNOBEX")
        Next
        Ui.Sql("INSERT INTO COLLECTIONS_DALNOBEX " & cols & " VALUES " & ann & ", " & ann, "COLLECTIONS_DALNOBEX")
        Ui.Sql("INSERT INTO COLLECTIONS_DALNOBEX_STATEMENT_SUMMARY " & cols.Replace("(", "(COLLECTIONS_DALNOBEX_CREDITORACCTNUM, ") & " VALUES " & ann.Replace("(", "('A1', ") & ", ('B2', '9 Pine', '9 Pine', 'Ames', 'IA', 'Bo', 'C', 'Ray', '999', '777', '1980-01-01')", "COLLECTIONS_DALNOBEX")
        App.Grids.MainForm.LastRowCount = ""
        Dim matching As App.Grids.PatientIntakeForm = Nothing
        Ui.Run(Sub()
                   matching = New App.Grids.PatientIntakeForm
                   matching.Show()
               End Sub)
        For Each box In {matching.ADDRESSPOINTSBOX, matching.DATEOFBIRTHPOINTSBOX, matching.EXACTNAMEPOINTSBOX, matching.LASTNAMEPOINTSBOX, matching.PHONENUMBERPOINTSBOX, matching.SOCIALSECURITYNUMBERPOINTSBOX, matching.MINIMUMPOINTSBOX}
            box.Text = "1"
        Next
        Ui.Run(Sub() Ui.Invoke(matching, "STARTTIMER_Tick", Nothing, EventArgs.Empty))
        Assert.Equal("1 accounts were moved according to header search", matching.Label13.Text)
        Assert.Equal(2, CInt(Ui.Sql("SELECT COUNT(*) FROM COLLECTIONS_DALNOBEX_PROCESSED_STATEMENTS WHERE COLLECTIONS_DALNOBEX_CREDITORACCTNUM = 'A1'", "COLLECTIONS_DALNOBEX")))
        matching.Close()
    End Sub

    ' An emptied points box stops the run before it starts and leaves its buttons usable.
    <Fact>
    Public Sub StatementMatchingStopsAtAnEmptyPointsBox()
        SignIn()
        App.Grids.MainForm.LastRowCount = ""
        Dim matching As App.Grids.PatientIntakeForm = Nothing
        Ui.Run(Sub()
                   matching = New App.Grids.PatientIntakeForm
                   matching.Show()
               End Sub)
        matching.MINIMUMPOINTSBOX.Text = ""
        Ui.Run(Sub() Ui.Invoke(matching, "STARTTIMER_Tick", Nothing, EventArgs.Empty))
        Assert.Equal("Please enter a number in every points box", matching.Label13.Text)
        Assert.True(matching.Button3.Enabled)
        matching.Close()
    End Sub

End Class
