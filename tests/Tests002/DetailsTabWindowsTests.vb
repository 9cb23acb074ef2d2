' The screens nothing opened, each opened through the control that now opens it
' (the main window's entries on its Details tab; the search window's two buttons).
Imports System.Threading

<Collection("ui")>
Public Class DetailsTabWindowsTests

    ' Clicks the entry and hands the screen that opens to the step.
    Private Shared Function Click(ByVal main As Dialer.MainForm, ByVal entry As Button, ByVal typeName As String,
                                  ByVal stepFn As Action(Of Form)) As List(Of OpenedForm)
        Try
            Return Drive(Sub() entry.PerformClick(), typeName, stepFn)
        Finally
            main.Hide()
        End Try
    End Function

    ' Clicks the entry and returns what opened (the screen, and what its Load reports).
    Private Shared Function Opening(ByVal main As Dialer.MainForm, ByVal entry As Button, ByVal typeName As String) As List(Of OpenedForm)
        Try
            Return Ui.Run(Sub() entry.PerformClick(), Function(s) Ui.Opened(s, typeName), 5000)
        Finally
            main.Hide()
        End Try
    End Function

    <Fact>
    Public Sub CoDebtorEntryShowsTheCasesCoDebtors()
        Dim id As String = NewId("CB")
        Ui.Sql("INSERT INTO Accounts (Case_No, CODEBTOR1FIRSTNAME) VALUES ('" & id & "', 'Ann')")
        Dim main = OpenDetails(id)
        Dim shown As String = Nothing
        Dim seen = Click(main, main.CoBorrowerButton, "App.Placeholder.CoBorrowerForm",
                         Sub(f) shown = CType(f, App.Placeholder.CoBorrowerForm).CoBorrower1FirstName.Text)
        Assert.True(Ui.Opened(seen, "App.Placeholder.CoBorrowerForm"))
        Assert.Equal("Ann", shown)
    End Sub

    <Fact>
    Public Sub MessageEntrySavesTheMessageUnderTheAccount()
        Dim id As String = NewId("CM")
        Dim main = OpenDetails(id)
        Dim seen = Click(main, main.CustomerMessageButton, "App.Records.CUSTOMERMESSAGE",
                         Sub(f)
                             Dim m = CType(f, App.Records.CUSTOMERMESSAGE)
                             m.DESCRIPTIONBOX.Text = "Title" : m.SKIPBOX.Text = "Text"
                             m.ImageButton1.PerformClick()
                         End Sub)
        Assert.Equal(1, Count("SELECT COUNT(*) FROM resposiblitywhom WHERE GOALID = '" & id & "' AND PossiblitySubject = 'Title'"))
    End Sub

    <Fact>
    Public Sub AddContactEntrySavesTheContact()
        Dim id As String = NewId("AC")
        Dim main = OpenDetails(id)
        Dim seen = Click(main, main.AddContactButton, "AppForms.ADDContactForm",
                         Sub(f)
                             Dim c = CType(f, AppForms.ADDContactForm)
                             c.Textbox1.Text = "1 MAIN ST" : c.Textbox2.Text = "TOWN" : c.Textbox3.Text = "NY" : c.Textbox4.Text = "10001"
                             c.ImageButton1.PerformClick()
                         End Sub)
        Assert.Equal(1, Count("SELECT COUNT(*) FROM contacts WHERE UserId = '" & id & "'"))
        Assert.Equal(1, AppForms.DataStore.Records2.Rows.Count)
    End Sub

    <Fact>
    Public Sub AttorneyContactEntryWritesTheAttorneyBack()
        Dim main = OpenDetails(NewId("AT"))
        Dim seen = Click(main, main.AttorneyContactButton, "AttorneyDialer.AttorneyContactForm",
                         Sub(f)
                             Dim a = CType(f, AttorneyDialer.AttorneyContactForm)
                             a.NameBox.Text = "Lee" : a.LettersBox.Text = "ON"
                             a.CallImageButton.PerformClick()
                         End Sub)
        Assert.Equal("Lee", main.ATTORNEYNAMEBOX.Text)
        Assert.Equal("ON", main.ATTORNEYLETTERSBOX.Text)
    End Sub

    <Fact>
    Public Sub AttorneyLetterEntryShowsTheCaseAndWritesItBack()
        Dim id As String = (Now.Ticks Mod 1000000000L).ToString()
        Ui.Sql("INSERT INTO 41101docketnumberinfo (id, DOCKETNUMBER) VALUES (" & id & ", 'D-7')", "collectionsmax")
        Dim main = OpenDetails(id)
        Dim shown As String = Nothing
        Dim seen = Click(main, main.AttorneyLetterButton, "CodeEntry.AttorneyLetterForm",
                         Sub(f)
                             Dim a = CType(f, CodeEntry.AttorneyLetterForm)
                             shown = a.DocketNumberBox.Text
                             a.SubmitButton.PerformClick()
                         End Sub)
        Assert.Equal("D-7", shown)
        Assert.Equal("D-7", main.DOCKETNUMBERBOX.Text)
        Assert.Equal("Y", main.SearchInput.Text)
    End Sub

    <Fact>
    Public Sub EmploymentEntryWritesTheEmploymentBack()
        Dim main = OpenDetails(NewId("EM"))
        Dim seen = Click(main, main.EmploymentButton, "CodeEntry2.EmploymentForm",
                         Sub(f)
                             Dim m = CType(f, CodeEntry2.EmploymentForm)
                             m.OCCUPATION.Text = "Welder"
                             m.ImageButton1.PerformClick()
                         End Sub)
        Assert.Equal("Welder", main.OCCUPATIONBOX.Text)
        Assert.Equal("AUTHORIZED BY MEMBER OWNER", main.SearchInput.Text)
    End Sub

    <Fact>
    Public Sub AssignedCommentsListsTheAccountsCommentsAndGrowsALongOnesRow()
        Dim id As String = NewId("AC")
        Ui.Sql("INSERT INTO COMMENTS (ID, ProductCode, Comment) VALUES (1, '" & id & "', 'call back'), (2, '" & id & "', '" &
               String.Join(" ", Enumerable.Repeat("promised to pay on Friday", 12)) & "')")
        Dim main = OpenDetails(id)
        Dim rows As Integer = -1
        Dim low As Integer, tall As Integer
        Dim seen = Press(main, main.AssignedCommentsButton, Steps("Dialer.MainForm3",
                         Sub(f)
                             Dim grid = CType(f, Dialer.MainForm3).Grid
                             grid.Refresh()
                             grid.Refresh()
                             rows = Dialer.MainForm3.CurrentTable.Rows.Count
                             low = grid.GetCellBounds(0, 2).Height
                             tall = grid.GetCellBounds(1, 2).Height
                         End Sub))
        Assert.Equal(2, rows)
        Assert.DoesNotContain(seen, Function(o) o.TypeName = "report")
        Assert.True(tall > low, "long comment's row " & tall & ", short one's " & low)
    End Sub

    <Fact>
    Public Sub FirstLettersEntryOpensTheLetters()
        Dim main = OpenDetails(NewId("FL"))
        Dim seen = Opening(main, main.FirstLettersButton, "Payments.LetterForm")
        Assert.True(Ui.Opened(seen, "Payments.LetterForm"))
    End Sub

    <Fact>
    Public Sub SearchPriceBreaksListsTheItemsBreaks()
        Login()
        Dim id As String = NewId("PB")
        Ui.Sql("INSERT INTO price_break (iditems, description, price, vendor, min_break) VALUES ('" & id & "', 'Bolt', 2.5, 'Acme', '1')", "manufacturers")
        Dim search As New Configuration.SearchForm
        search.Show()
        Configuration.SearchForm._sharedNameBox.Text = id
        Dim rows As Integer = -1
        Dim seen = Drive(Sub() search.PriceBreaksButton.PerformClick(), "App.Records.RecordsForm",
                         Sub(f) rows = CType(CType(f, App.Records.RecordsForm).RecordGrid.DataSource, DataTable).Rows.Count)
        search.Hide()
        Assert.Equal(1, rows)
    End Sub

    <Fact>
    Public Sub SearchExpirationDateHandsTheDateBack()
        Dim search As New Configuration.SearchForm
        search.Show()
        Dim seen = Drive(Sub() search.ExpirationDateButton.PerformClick(), "App.Records.SerialKeyForm",
                         Sub(f)
                             Dim k = CType(f, App.Records.SerialKeyForm)
                             k.FirstPartBox.Text = "12" : k.SecondPartBox.Text = "31" : k.ThirdPartBox.Text = "2030"
                             k.SubmitButton.PerformClick()
                         End Sub)
        search.Hide()
        Assert.Equal("12/31/2030", Configuration.SearchForm._sharedNameBox.Text)
        Assert.Equal("MM/DD/YY", Configuration.SearchForm._sharedSearchBox.Text)
    End Sub

End Class
