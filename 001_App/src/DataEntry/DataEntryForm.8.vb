Imports C1.Win.C1FlexGrid
Imports App.Lookup
Imports Messages

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Unlocks and fills the entry fields when the option box is ticked, and locks and clears them
    ''' otherwise. It reads the checkbox itself rather than sender, so it acts the same whichever
    ''' event calls it.
    ''' </summary>
    Private Sub ApplyCheckState(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If GetOptionCheckBox().Checked = True Then

            ' Fields are unlocked before any are filled. If a conversion below throws, the fields
            ' stay editable, and those after the failing source keep their old text.
            GetReplyTextBox().ReadOnly = False
            GetRegionTextBox().ReadOnly = False
            GetGroupTextBox().ReadOnly = False
            GetSortTextBox().ReadOnly = False
            GetFilterTextBox().ReadOnly = False
            GetSearchTextBox().ReadOnly = False
            GetConfirmTextBox().ReadOnly = False
            GetPasswordTextBox().ReadOnly = False
            GetUserTextBox().ReadOnly = False
            GetTagTextBox().ReadOnly = False
            GetCodeTextBox().ReadOnly = False
            GetReferenceTextBox2().ReadOnly = False
            GetAdjustmentsBox().ReadOnly = False
            ' This box is unlocked, but no source fills it here, so it keeps whatever text it
            ' already held.
            GetNewCurrentBalanceBox().ReadOnly = False
            GetButton112().Enabled = True
            GetSubmitButton2().Enabled = True
            ' Each block maps one source box to one entry box. Marker text gives a fixed value;
            ' anything else is parsed as a number and reformatted. The marker test trims, but CDbl
            ' reads the untrimmed text. Text that is neither the marker nor convertible to Double,
            ' empty text included, throws InvalidCastException, and nothing here catches it.
            If GetMobileTextBox().Text.Trim = LookupTables.GetString(393197369) Then
                GetReplyTextBox().Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                ' CDbl and Format both follow the current culture, so decimal and group separators
                ' depend on the machine's settings.
                dblAge1 = CDbl(GetMobileTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                GetReplyTextBox().Text = strAge1
            End If

            If GetFaxTextBox().Text.Trim = LookupTables.GetString(393197369) Then
                GetRegionTextBox().Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetFaxTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                GetRegionTextBox().Text = strAge1
            End If

            If GetNotesTextBox().Text.Trim = LookupTables.GetString(393197369) Then
                GetGroupTextBox().Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetNotesTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables5.GetString(393197271))
                GetGroupTextBox().Text = strAge1
            End If

            ' Marker, fixed value and format pattern come from different tables in different
            ' blocks. Two blocks behave alike only when all three lookups match, as here for
            ' Company and City.
            If GetCompanyTextBox().Text.Trim = LookupTables4.GetString(393197363) Then
                GetSortTextBox().Text = LookupTables7.GetString(393197088)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetCompanyTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables7.GetString(393197256))
                GetSortTextBox().Text = strAge1
            End If

            If GetStateTextBox().Text.Trim = Lexicon.GetString(393197374) Then
                GetFilterTextBox().Text = LookupTables2.GetText(393197278)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetStateTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables2.GetText(393197273))
                GetFilterTextBox().Text = strAge1
            End If

            If GetPhoneTextBox().Text.Trim = StringTable.GetString(393197363) Then
                GetSearchTextBox().Text = LookupTables3.GetString(393197100)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetPhoneTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables3.GetString(393197278))
                GetSearchTextBox().Text = strAge1
            End If

            If GetCountryTextBox().Text.Trim = StringTables.GetString(1577521140) Then
                GetConfirmTextBox().Text = LookupTables6.GetString(393197528)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetCountryTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables6.GetString(393197276))
                GetConfirmTextBox().Text = strAge1
            End If

            If GetZipTextBox().Text.Trim = LookupTables.GetString(393197369) Then
                GetPasswordTextBox().Text = LookupTables5.GetString(393197268)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetZipTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables5.GetString(393197271))
                GetPasswordTextBox().Text = strAge1
            End If

            If GetCityTextBox().Text.Trim = LookupTables4.GetString(393197363) Then
                GetUserTextBox().Text = LookupTables7.GetString(393197088)
            Else
                Dim dblAge1 As Double
                Dim strAge1 As String
                dblAge1 = CDbl(GetCityTextBox().Text)
                strAge1 = Format(dblAge1, LookupTables7.GetString(393197256))
                GetUserTextBox().Text = strAge1
            End If

            If GetAddressTextBox2().Text.Trim = Lexicon.GetString(393197374) Then
                GetTagTextBox().Text = LookupTables2.GetText(393197278)
            Else
                ' Same logic with shorter local names. Each Dim is scoped to its own Else block,
                ' so reusing names across blocks does not clash.
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(GetAddressTextBox2().Text)
                str = Format(dbl, LookupTables2.GetText(393197273))
                GetTagTextBox().Text = str
            End If

            If GetEmailTextBox2().Text.Trim = StringTable.GetString(393197363) Then
                GetCodeTextBox().Text = LookupTables3.GetString(393197100)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(GetEmailTextBox2().Text)
                str = Format(dbl, LookupTables3.GetString(393197278))
                GetCodeTextBox().Text = str
            End If

            If GetNameTextBox().Text.Trim = StringTables.GetString(1577521140) Then
                GetReferenceTextBox2().Text = LookupTables6.GetString(393197528)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(GetNameTextBox().Text)
                str = Format(dbl, LookupTables6.GetString(393197276))
                GetReferenceTextBox2().Text = str
            End If

            If GetWebsiteTextBox().Text.Trim = LookupTables.GetString(393197369) Then
                GetAdjustmentsBox().Text = LookupTables5.GetString(393197268)
            Else
                Dim dbl As Double
                Dim str As String
                dbl = CDbl(GetWebsiteTextBox().Text)
                str = Format(dbl, LookupTables5.GetString(393197271))
                GetAdjustmentsBox().Text = str
            End If

        Else
            ' Unticking locks and empties each entry field so no converted value from an earlier
            ' tick remains.
            GetReplyTextBox().ReadOnly = True
            GetReplyTextBox().Clear()
            GetRegionTextBox().ReadOnly = True
            GetRegionTextBox().Clear()
            GetGroupTextBox().ReadOnly = True
            GetGroupTextBox().Clear()
            GetSortTextBox().ReadOnly = True
            GetSortTextBox().Clear()
            GetFilterTextBox().ReadOnly = True
            GetFilterTextBox().Clear()
            GetSearchTextBox().ReadOnly = True
            GetSearchTextBox().Clear()
            GetConfirmTextBox().ReadOnly = True
            GetConfirmTextBox().Clear()
            GetPasswordTextBox().ReadOnly = True
            GetPasswordTextBox().Clear()
            GetUserTextBox().ReadOnly = True
            GetUserTextBox().Clear()
            GetTagTextBox().ReadOnly = True
            GetTagTextBox().Clear()
            GetCodeTextBox().ReadOnly = True
            GetCodeTextBox().Clear()
            GetReferenceTextBox2().ReadOnly = True
            GetReferenceTextBox2().Clear()
            GetAdjustmentsBox().ReadOnly = True
            GetAdjustmentsBox().Clear()
            GetNewCurrentBalanceBox().ReadOnly = False
            GetNewCurrentBalanceBox().Clear()
            ' Both buttons are disabled along with the fields, mirroring their enabling in the
            ' ticked branch.
            GetButton112().Enabled = False
            GetSubmitButton2().Enabled = False

        End If
    End Sub


    ''' <summary>
    ''' Totals are computed once on load so they show before any field is edited.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Call RecalculateTotals()
    End Sub
End Class
End Namespace
