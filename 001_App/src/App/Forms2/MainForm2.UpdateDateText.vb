' Computes an end date from the start date typed into StartDateBox and the code typed into
' InputBox01, and writes it as text into EndDateBox. The start text is first compared with one
' lexicon value and then checked for parseability, and either failure clears the end box. A valid
' start date is moved forward by a whole number of years picked by the code, from three to ten.
' The result is built as year, separator, month, separator, day, with both separators fetched from
' the lookup tables. An unmatched code also clears the end box, so every path that does not throw
' writes EndDateBox.
Imports System.Text
Imports System.Data.SqlClient
Imports C1.Win.C1FlexGrid
Imports _3SBill
Imports System.Type
Imports System.Security
Imports App.Lookup
Imports Messages

Imports System.Math

Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Takes no parameters and returns nothing. All input comes from the current Text of three
    ''' controls, so EndDateBox reflects those boxes only as they stood at the most recent call.
    ''' </summary>
    Private Sub UpdateDateText()
        ' Fetched once and reused by all three clearing paths, so a rejected start value, an
        ' unparseable date and an unmatched code all leave EndDateBox with the same text.
        Dim blankText As String = LookupTables2.GetString(393196141)

        ' Plain string equality, so only the exact lexicon value matches. It is tested before
        ' IsDate, so that value clears the end box even if it would also parse as a date.
        If StartDateBox.Text = Lexicon.GetText(393197374) Then
            EndDateBox.Text = blankText
            Exit Sub
        End If

        ' IsDate and the CDate below both parse with the current culture, so the same text can be
        ' accepted or rejected depending on regional settings. This guard stops CDate from
        ' throwing InvalidCastException on text it cannot convert.
        If Not IsDate(StartDateBox.Text) Then
            EndDateBox.Text = blankText
            Exit Sub
        End If

        ' Any time-of-day part of the parsed value is carried along but never shown, because only
        ' Year, Month and Day are written out.
        Dim dueDate As Date = CDate(StartDateBox.Text)
        ' Cases are tested top to bottom and the first equal value wins, so if two lookups return
        ' the same string, the earlier case's offset and separators are used. Each case value is
        ' compared with the uppercased input, so a lookup value containing lowercase letters can
        ' never match. ToUpper uses the current culture's casing rules.
        Select Case InputBox01.Text.ToUpper
            Case Lexicon.GetText(393196226)
                ' AddYears keeps the month and day but turns February 29 into February 28 when the
                ' target year is not a leap year. For example, 2020-02-29 plus three years gives
                ' 2023-02-28, written as 2023, separator, 2, separator, 28.
                dueDate = dueDate.AddYears(3)
                ' Month and Day come from Integer.ToString, so they are not zero-padded: March 5
                ' is written as 3 and 5, and the text length varies from date to date.
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            ' In this first run of cases, the table that supplies the code also fixes the
            ' separator pair. Lexicon codes use StringTable then LookupTables6, StringTables codes
            ' use LookupTables then LookupTables7, LookupTables4 codes use Lexicon then
            ' LookupTables3, StringTable codes use StringTables then LookupTables5, and
            ' LookupTables codes use LookupTables4 then LookupTables2. Changing one of those
            ' lookups changes the layout for every case that names it.
            Case StringTables.GetText(1577519651)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393196663)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393196169)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196421)
                ' Four years keeps the day unchanged for any date except February 29, because four
                ' years on from a leap year is a leap year until a century year breaks the cycle.
                ' For example, 2021-06-15 becomes 2025-06-15.
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393197264)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577520014)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195833)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393196168)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196362)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196765)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577519660)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393196870)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393196175)
                ' Five years from February 29 always lands on a non-leap year, so the day becomes
                ' 28. For example, 2016-02-29 becomes 2021-02-28.
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196833)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196225)
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577520015)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195832)
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393197276)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196258)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196382)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577519661)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195839)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393196174)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196257)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196224)
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577520008)
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195838)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393197267)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196256)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196231)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577520012)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195837)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393196173)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196263)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            Case Lexicon.GetText(393196230)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & StringTable.GetText(393197537) & dueDate.Month.ToString & LookupTables6.GetText(393197544) & dueDate.Day.ToString
            Case StringTables.GetText(1577521109)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables.GetText(393197424) & dueDate.Month.ToString & LookupTables7.GetText(393197150) & dueDate.Day.ToString
            Case LookupTables4.GetText(393195836)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & Lexicon.GetText(393197417) & dueDate.Month.ToString & LookupTables3.GetText(393197392) & dueDate.Day.ToString
            Case StringTable.GetText(393197266)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & StringTables.GetText(1577520711) & dueDate.Month.ToString & LookupTables5.GetText(393197426) & dueDate.Day.ToString
            Case LookupTables.GetText(393196262)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables4.GetText(393197264) & dueDate.Month.ToString & LookupTables2.GetString(393197095) & dueDate.Day.ToString
            ' Ten years is the largest offset. AddYears throws ArgumentOutOfRangeException when
            ' the result passes year 9999, so any start year above 9989 fails here, and nothing in
            ' this method catches the exception.
            Case Lexicon.GetText(393196229)
                dueDate = dueDate.AddYears(10)
                ' From here on, the code's table no longer predicts the separators. This Lexicon
                ' case uses LookupTables5 then LookupTables, unlike the Lexicon cases above. The
                ' later cases also swap which table comes first, so two codes with the same offset
                ' can still produce differently separated text.
                EndDateBox.Text = dueDate.Year.ToString & LookupTables5.GetText(393197426) & dueDate.Month.ToString & LookupTables.GetText(393197424) & dueDate.Day.ToString
            Case LookupTables7.GetText(393197249)
                dueDate = dueDate.AddYears(3)
                ' The separator order is reversed relative to the earlier LookupTables4 cases:
                ' LookupTables2 comes first and Lexicon second.
                EndDateBox.Text = dueDate.Year.ToString & LookupTables2.GetString(393197095) & dueDate.Month.ToString & Lexicon.GetText(393197417) & dueDate.Day.ToString
            Case LookupTables3.GetText(393196136)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables6.GetText(393197544) & dueDate.Month.ToString & StringTables.GetText(1577520711) & dueDate.Day.ToString
            Case LookupTables5.GetText(393196399)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables7.GetText(393197150) & dueDate.Month.ToString & LookupTables4.GetText(393197264) & dueDate.Day.ToString
            Case LookupTables2.GetString(393196140)
                dueDate = dueDate.AddYears(6)
                ' The pair used earlier by Lexicon codes appears here in the opposite order,
                ' LookupTables3 then StringTable. The first separator always follows the year and
                ' the second always follows the month, so swapping the two calls changes the
                ' output.
                EndDateBox.Text = dueDate.Year.ToString & LookupTables3.GetText(393197392) & dueDate.Month.ToString & StringTable.GetText(393197537) & dueDate.Day.ToString
            Case LookupTables6.GetText(393196147)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables5.GetText(393197426) & dueDate.Month.ToString & LookupTables.GetText(393197424) & dueDate.Day.ToString
            Case LookupTables7.GetText(393196331)
                dueDate = dueDate.AddYears(4)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables2.GetString(393197095) & dueDate.Month.ToString & Lexicon.GetText(393197417) & dueDate.Day.ToString
            Case LookupTables3.GetText(393196143)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables6.GetText(393197544) & dueDate.Month.ToString & StringTables.GetText(1577520711) & dueDate.Day.ToString
            Case LookupTables5.GetText(393196105)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables7.GetText(393197150) & dueDate.Month.ToString & LookupTables4.GetText(393197264) & dueDate.Day.ToString
            Case LookupTables2.GetString(393196131)
                dueDate = dueDate.AddYears(3)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables3.GetText(393197392) & dueDate.Month.ToString & StringTable.GetText(393197537) & dueDate.Day.ToString
            Case LookupTables6.GetText(393196146)
                dueDate = dueDate.AddYears(5)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables5.GetText(393197426) & dueDate.Month.ToString & LookupTables.GetText(393197424) & dueDate.Day.ToString
            Case LookupTables7.GetText(393197248)
                dueDate = dueDate.AddYears(6)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables2.GetString(393197095) & dueDate.Month.ToString & Lexicon.GetText(393197417) & dueDate.Day.ToString
            Case LookupTables3.GetText(393196332)
                ' Eight years is used only by this case. For example, 2016-02-29 becomes
                ' 2024-02-29, and because 2024 is a leap year, the day is not adjusted.
                dueDate = dueDate.AddYears(8)
                EndDateBox.Text = dueDate.Year.ToString & LookupTables6.GetText(393197544) & dueDate.Month.ToString & StringTables.GetText(1577520711) & dueDate.Day.ToString
            ' A code that matches no case clears the end box instead of keeping the previous
            ' result, so a stale date is not left showing after the code is changed to an unknown
            ' one.
            Case Else
                EndDateBox.Text = blankText
        End Select
    End Sub

End Class
End Namespace
