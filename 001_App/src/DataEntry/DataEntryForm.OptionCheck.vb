' Keeps a block of derived text boxes in step with the option check box. Checking it unlocks
' thirteen target boxes plus NewCurrentBalanceBox and enables Button112 and SubmitButton2. It then
' fills each target from a paired source box, either with a lookup default or with the source
' parsed as a number and formatted by a lookup pattern. Unchecking locks and clears the targets
' and disables both buttons. Button112's click handler runs RecalculateTotals, and it can only be
' clicked while this code leaves the button enabled.
Imports C1.Win.C1FlexGrid
Imports App.Lookup
Imports Messages

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on every CheckedChanged, including programmatic changes to Checked. Each block follows
    ''' one pattern: if the trimmed source equals a lookup string, the target gets a fixed lookup
    ''' text; otherwise CDbl parses the source and Format renders it. For example, if MobileTextBox
    ''' holds 12.5 and that differs from the lookup string, CDbl yields 12.5 and ReplyTextBox
    ''' receives it rendered with the LookupTables2 pattern.
    ''' </summary>
    Private Sub ApplyCheckState(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionCheckBox.CheckedChanged
        If OptionCheckBox.Checked = True Then

            ' The targets are unlocked before they are filled, so the user can edit the derived
            ' values afterwards.
            ReplyTextBox.ReadOnly = False
            RegionTextBox.ReadOnly = False
            GroupTextBox.ReadOnly = False
            SortTextBox.ReadOnly = False
            FilterTextBox.ReadOnly = False
            SearchTextBox.ReadOnly = False
            ConfirmTextBox.ReadOnly = False
            PasswordTextBox.ReadOnly = False
            UserTextBox.ReadOnly = False
            TagTextBox.ReadOnly = False
            CodeTextBox.ReadOnly = False
            ReferenceTextBox2.ReadOnly = False
            AdjustmentsBox.ReadOnly = False
            NewCurrentBalanceBox.ReadOnly = False
            Button112.Enabled = True
            SubmitButton2.Enabled = True
            ' Only the comparison trims the text, while CDbl receives the raw text. Any text that
            ' does not match the lookup string and is not numeric makes CDbl throw. Nothing here
            ' catches that, so the remaining targets below stay unfilled.
            If MobileTextBox.Text.Trim = LookupTables.GetString(393197369) Then
                ReplyTextBox.Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(MobileTextBox.Text)
                ' The format pattern depends on the pair. Mobile, Fax, State and Address2 use
                ' LookupTables2. Notes, Zip and Website use LookupTables5, Company and City use
                ' LookupTables7, Phone and Email2 use LookupTables3, and Country and Name use
                ' LookupTables6.
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                ReplyTextBox.Text = strAge1
            End If

            If FaxTextBox.Text.Trim = LookupTables.GetString(393197369) Then
                RegionTextBox.Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(FaxTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                RegionTextBox.Text = strAge1
            End If

            If NotesTextBox.Text.Trim = LookupTables.GetString(393197369) Then
                GroupTextBox.Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(NotesTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables5.GetString(393197271))
                GroupTextBox.Text = strAge1
            End If

            ' The string compared and the default written differ between pairs. Each pair reads
            ' them from its own tables, so a source matching one pair's string does not
            ' necessarily match another's.
            If CompanyTextBox.Text.Trim = LookupTables4.GetString(393197363) Then
                SortTextBox.Text = LookupTables7.GetString(393197088)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(CompanyTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables7.GetString(393197256))
                SortTextBox.Text = strAge1
            End If

            If StateTextBox.Text.Trim = Lexicon.GetString(393197374) Then
                FilterTextBox.Text = LookupTables2.GetText(393197278)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(StateTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                FilterTextBox.Text = strAge1
            End If

            If PhoneTextBox.Text.Trim = StringTable.GetString(393197363) Then
                SearchTextBox.Text = LookupTables3.GetString(393197100)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(PhoneTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables3.GetString(393197278))
                SearchTextBox.Text = strAge1
            End If

            ' StringTables and StringTable are separate classes used by different pairs.
            If CountryTextBox.Text.Trim = StringTables.GetString(1577521140) Then
                ConfirmTextBox.Text = LookupTables6.GetString(393197528)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(CountryTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables6.GetString(393197276))
                ConfirmTextBox.Text = strAge1
            End If

            If ZipTextBox.Text.Trim = LookupTables.GetString(393197369) Then
                PasswordTextBox.Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(ZipTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables5.GetString(393197271))
                PasswordTextBox.Text = strAge1
            End If

            If CityTextBox.Text.Trim = LookupTables4.GetString(393197363) Then
                UserTextBox.Text = LookupTables7.GetString(393197088)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(CityTextBox.Text)
                strAge1 = Format(dblAge1, LookupTables7.GetString(393197256))
                UserTextBox.Text = strAge1
            End If

            ' These blocks use shorter local names. Each declaration is scoped to its own Else
            ' branch, so the repeated names do not clash.
            If AddressTextBox2.Text.Trim = Lexicon.GetString(393197374) Then
                TagTextBox.Text = LookupTables2.GetText(393197278)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(AddressTextBox2.Text)
                str = Format(dbl, LookupTables2.GetText(393197273))
                TagTextBox.Text = str
            End If

            If EmailTextBox2.Text.Trim = StringTable.GetString(393197363) Then
                CodeTextBox.Text = LookupTables3.GetString(393197100)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(EmailTextBox2.Text)
                str = Format(dbl, LookupTables3.GetString(393197278))
                CodeTextBox.Text = str
            End If

            If NameTextBox.Text.Trim = StringTables.GetString(1577521140) Then
                ReferenceTextBox2.Text = LookupTables6.GetString(393197528)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(NameTextBox.Text)
                str = Format(dbl, LookupTables6.GetString(393197276))
                ReferenceTextBox2.Text = str
            End If

            If WebsiteTextBox.Text.Trim = LookupTables.GetString(393197369) Then
                AdjustmentsBox.Text = LookupTables5.GetString(393197268)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(WebsiteTextBox.Text)
                str = Format(dbl, LookupTables5.GetString(393197271))
                AdjustmentsBox.Text = str
            End If

        Else
            ' Unchecking discards the derived values. The next check recomputes them from the
            ' current source boxes, so a stale value never survives a toggle.
            ReplyTextBox.ReadOnly = True
            ReplyTextBox.Clear()
            RegionTextBox.ReadOnly = True
            RegionTextBox.Clear()
            GroupTextBox.ReadOnly = True
            GroupTextBox.Clear()
            SortTextBox.ReadOnly = True
            SortTextBox.Clear()
            FilterTextBox.ReadOnly = True
            FilterTextBox.Clear()
            SearchTextBox.ReadOnly = True
            SearchTextBox.Clear()
            ConfirmTextBox.ReadOnly = True
            ConfirmTextBox.Clear()
            PasswordTextBox.ReadOnly = True
            PasswordTextBox.Clear()
            UserTextBox.ReadOnly = True
            UserTextBox.Clear()
            TagTextBox.ReadOnly = True
            TagTextBox.Clear()
            CodeTextBox.ReadOnly = True
            CodeTextBox.Clear()
            ReferenceTextBox2.ReadOnly = True
            ReferenceTextBox2.Clear()
            AdjustmentsBox.ReadOnly = True
            AdjustmentsBox.Clear()
            ' NewCurrentBalanceBox is cleared here as well. Unlike the thirteen boxes above, it
            ' keeps ReadOnly set to False.
            NewCurrentBalanceBox.ReadOnly = False
            NewCurrentBalanceBox.Clear()
            ' With Button112 disabled, the Click handler below cannot be reached by the user until
            ' the box is checked again.
            Button112.Enabled = False
            SubmitButton2.Enabled = False

        End If
    End Sub


    ''' <summary>
    ''' Despite its name, this handler is wired only to Button112.Click. It delegates all work to
    ''' RecalculateTotals, and ApplyCheckState enables the button only in its checked branch.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button112.Click
        Call RecalculateTotals()
    End Sub
End Class
End Namespace
