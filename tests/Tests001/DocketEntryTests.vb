' DataEntry.DataEntryForm (opened from the main window's fourth module). It reads the
' creditor from Billing.CustomerSearchForm, so this file needs Billing in the build.

<Collection("ui")>
Public Class DocketEntryTests

    Private Shared LoadError As Exception
    Private Shared Opened As List(Of OpenedForm)

    Private Shared Function OpenDockets(ByVal creditor As String) As DataEntry.DataEntryForm
        Ui.Sql("DELETE FROM tblDocket")
        Ui.Sql("DELETE FROM tblClient")
        Ui.Sql("INSERT INTO tblDocket (DocketId, ClientName, Creditor, InterestRate, StartBalance, CollectionBalance, Contingency) VALUES ('D1', 'Ann', '" & creditor & "', '5', '100', '80', '10'), ('D2', 'Bo', 'Other', '6', '200', '90', '20')")
        Ui.Sql("INSERT INTO tblClient (ClientID, ClientName) VALUES ('1', 'Ann')")
        Billing.CustomerSearchForm._currentInput = New TextBox With {.Text = creditor}
        Dim form As New DataEntry.DataEntryForm
        Opened = RunCatching(Sub() form.Show(), Function(s) True, LoadError)
        form.Show()
        Return form
    End Function

    <Fact>
    Public Sub DocketListShowsTheCreditorsDockets()
        ServerSignIn()
        Dim form = OpenDockets("Acme")
        Assert.Null(LoadError)
        Assert.Empty(Opened)
        Assert.Equal(1, CType(form.ItemsGrid.DataSource, DataTable).Rows.Count)
        Assert.Equal("D1", form.TextBox3.Text)
        Assert.Equal("Ann", form.UnitCombo.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub ReadyMarksTheBatchAndListsTheNewFilesLeft()
        ServerSignIn()
        Ui.Sql("DELETE FROM FileAll")
        Ui.Sql("DELETE FROM Coins")
        Ui.Sql("INSERT INTO Coins (id) VALUES ('1')")
        Ui.Sql("INSERT INTO FileAll (idfileall, Lote, Status, Coin) VALUES ('a', 'D1', 'New', '1'), ('b', 'X', 'New', '1')")
        Dim form = OpenDockets("root")
        form.EnableCheck.Checked = True
        Ui.Run(Sub() form.Button11.PerformClick(), Function(s) True)
        Assert.Equal("Ready", CStr(Ui.Sql("SELECT Status FROM FileAll WHERE Lote = 'D1'")))
        Assert.False(form.EnableCheck.Checked)
        Assert.Equal({"X"}, DataEntry.DataEntryForm.DebtTable.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Lote"))))
        form.Close()
    End Sub

    <Fact>
    Public Sub SocialSecurityCheckTellsValidFromInvalidNumbers()
        ServerSignIn()
        Dim form = OpenDockets("Acme")
        form.EndBox.Text = "79927398713"
        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "ValidateCardNumber", Nothing, EventArgs.Empty), Function(s) s.Any(Function(o) o.Message IsNot Nothing))
        Assert.Equal("Numero de seguro social valido", seen.Single(Function(o) o.Message IsNot Nothing).Message)
        form.EndBox.Text = "79927398710"
        seen = Ui.Run(Sub() Ui.Invoke(form, "ValidateCardNumber", Nothing, EventArgs.Empty), Function(s) s.Any(Function(o) o.Message IsNot Nothing))
        Assert.Equal("Numero de seguro social invalido", seen.Single(Function(o) o.Message IsNot Nothing).Message)
        form.Close()
    End Sub

    <Fact>
    Public Sub SaveRefusesAnAmountThatIsNotANumber()
        ServerSignIn()
        Dim form = OpenDockets("Acme")
        form.CodeTextBox.Text = "abc"
        ' The file save (SixthRadio) checks its boxes in turn; all are filled but the quantity is not a number.
        For Each box In {form.LimitTextBox, form.ReferenceTextBox, form.PriceTextBox, form.CommentTextBox, form.AddressTextBox, form.EmailTextBox, form.CodeTextBox2, form.SearchTextBox2, form.NotesTextBox}
            box.Text = "x"
        Next
        form.QuantityTextBox.Text = "abc"
        For Each pair In {Tuple.Create(form.RadioButton22, "393197151"), Tuple.Create(form.FourthRadio, "393196974"), Tuple.Create(form.SixthRadio, "Please complete the required field.")}
            pair.Item1.Checked = True
            Dim seen = Ui.Run(Sub() Ui.Invoke(form.SaveButton, "OnClick", EventArgs.Empty), Function(s) s.Any(Function(o) o.Message IsNot Nothing))
            Assert.Equal(pair.Item2, seen.First(Function(o) o.Message IsNot Nothing).Message)
        Next
        form.Close()
    End Sub

    <Fact>
    Public Sub LeavingTheAmountWithTextThatIsNotANumberClearsItsLabel()
        ServerSignIn()
        Dim form = OpenDockets("Acme")
        form.QueryTextBox.Text = "12.5"
        Ui.Invoke(form, "NormalizeAmount", Nothing, EventArgs.Empty)
        Assert.Equal("12.50", form.AmountLabel.Text)
        form.QueryTextBox.Text = "abc"
        Ui.Invoke(form, "NormalizeAmount", Nothing, EventArgs.Empty)
        Assert.Equal("", form.AmountLabel.Text)
        form.Close()
    End Sub

    <Fact>
    Public Sub PayrollSaveWritesTheAdjustmentsIntoTheirColumn()
        ServerSignIn()
        Ui.Sql("DELETE FROM payroll", "collections")
        Dim form = OpenDockets("Acme")
        form.NewCurrentBalanceBox.Text = "150"
        form.SortTextBox.Text = "7"
        form.AdjustmentsBox.Text = "25"
        Ui.Run(Sub() Ui.Invoke(form, "SaveButtonClick", Nothing, EventArgs.Empty))
        Assert.Equal("25", CStr(Ui.Sql("SELECT adjustments FROM payroll", "collections")))
        Assert.Equal("150", CStr(Ui.Sql("SELECT earnings FROM payroll", "collections")))
        form.Close()
    End Sub

End Class
