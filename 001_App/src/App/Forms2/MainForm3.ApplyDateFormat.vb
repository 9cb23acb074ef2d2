Imports App.Lookup
Imports Messages

Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits Form

        ''' <summary>
        ''' Normalizes the date text in Code, then writes into ExpiryDate either the date moved
        ''' forward by a region-specific number of years or the default text. Code.Text is rewritten
        ''' in place, so the user sees the normalized value even when ExpiryDate ends up showing the
        ''' default text.
        ''' </summary>
        Private Sub ApplyDateFormat()
            ' startDate is set only after both default-text exits have been passed. Each Case
            ' branch then overwrites it with the shifted date, so after the Select it no longer
            ' holds the parsed input.
            Dim startDate As Date
            ' result is built fresh inside each matched branch and is read only there. On the two
            ' early exits and in Case Else it is never assigned, and ExpiryDate gets defaultText
            ' instead.
            Dim result As String
            Dim defaultText As String

            ' Read once because three exits share it: the sentinel match, text that fails the date
            ' check, and a region code with no matching label.
            defaultText = LookupTables6.GetString(393196781)

            ' Each test compares against the current Code.Text, not the original input, so a
            ' replacement value that equals a later test value gets replaced again. Moving an
            ' entry can change the final text. The comparisons use VB string equality, which
            ' follows the file's Option Compare setting.
            If Code.Text = StringTables.GetString(1577520005) Then
                ' The replacements here write one of five fixed target values. The head of each
                ' later group writes this same LookupTables6 target, so every input listed first
                ' in a group ends up as identical text.
                Code.Text = LookupTables6.GetString(393197354)
            End If
            ' The tests are separate If blocks, not ElseIf, so a value written by the block above
            ' is still compared here. For example, if the first target happened to equal this test
            ' value, input matching the first test would be rewritten twice.
            If Code.Text = LookupTables.GetString(393196334) Then
                Code.Text = LookupTables5.GetString(393197341)
            End If
            ' The second and third tests of each group read their inputs from different tables but
            ' write targets that always come from LookupTables5 and LookupTables7, whichever group
            ' they sit in.
            If Code.Text = LookupTables4.GetString(393196337) Then
                Code.Text = LookupTables7.GetString(393197369)
            End If
            ' Every test reads Code.Text again after any earlier assignment. So twenty-five
            ' comparisons run on each call, one per If block, even when the input matches none of
            ' them.
            If Code.Text = Lexicon.GetString(393196378) Then
                Code.Text = LookupTables2.GetText(393197357)
            End If
            ' The third and fifth targets use the same number with different tables, LookupTables7
            ' and LookupTables3. Whether they give the same text depends on those tables, so check
            ' both before merging them into one call.
            If Code.Text = StringTable.GetString(393196747) Then
                Code.Text = LookupTables3.GetString(393197369)
            End If
            ' Same five target values, in the same order, as the block above. Each of the five
            ' blocks maps a further group of input values onto those targets, so a new input value
            ' belongs in the block whose targets it should share.
            If Code.Text = StringTables.GetString(1577520006) Then
                ' Second group. It has the same five targets in the same order, with its own five
                ' input values drawn from the same five tables as the first group.
                Code.Text = LookupTables6.GetString(393197354)
            End If
            If Code.Text = LookupTables.GetString(393196333) Then
                Code.Text = LookupTables5.GetString(393197341)
            End If
            If Code.Text = LookupTables4.GetString(393196336) Then
                Code.Text = LookupTables7.GetString(393197369)
            End If
            If Code.Text = Lexicon.GetString(393196637) Then
                Code.Text = LookupTables2.GetText(393197357)
            End If
            If Code.Text = StringTable.GetString(393196746) Then
                Code.Text = LookupTables3.GetString(393197369)
            End If
            ' Third group. An input that matches here can still be rewritten by a later test in
            ' this group or a later one, because only exact equality with the current text decides
            ' each step.
            If Code.Text = StringTables.GetString(1577520007) Then
                Code.Text = LookupTables6.GetString(393197354)
            End If
            If Code.Text = LookupTables.GetString(393196332) Then
                Code.Text = LookupTables5.GetString(393197341)
            End If
            If Code.Text = LookupTables4.GetString(393196343) Then
                Code.Text = LookupTables7.GetString(393197369)
            End If
            If Code.Text = Lexicon.GetString(393196377) Then
                Code.Text = LookupTables2.GetText(393197357)
            End If
            If Code.Text = StringTable.GetString(393196745) Then
                Code.Text = LookupTables3.GetString(393197369)
            End If
            ' Fourth group. Like the others it only ever writes one of the five shared targets, so
            ' adding an input here never introduces a new output value.
            If Code.Text = StringTables.GetString(1577520000) Then
                Code.Text = LookupTables6.GetString(393197354)
            End If
            If Code.Text = LookupTables.GetString(393196323) Then
                Code.Text = LookupTables5.GetString(393197341)
            End If
            If Code.Text = LookupTables4.GetString(393196342) Then
                Code.Text = LookupTables7.GetString(393197369)
            End If
            If Code.Text = Lexicon.GetString(393196376) Then
                Code.Text = LookupTables2.GetText(393197357)
            End If
            If Code.Text = StringTable.GetString(393196744) Then
                Code.Text = LookupTables3.GetString(393197369)
            End If
            ' Fifth and last group. After it, Code.Text holds either the unchanged input or one of
            ' the five targets, unless a target also equals some input tested earlier.
            If Code.Text = StringTables.GetString(1577520001) Then
                Code.Text = LookupTables6.GetString(393197354)
            End If
            If Code.Text = LookupTables.GetString(393196322) Then
                Code.Text = LookupTables5.GetString(393197341)
            End If
            If Code.Text = LookupTables4.GetString(393196341) Then
                Code.Text = LookupTables7.GetString(393197369)
            End If
            If Code.Text = Lexicon.GetString(393196383) Then
                Code.Text = LookupTables2.GetText(393197357)
            End If
            ' After this replacement Code.Text is final. The sentinel test, the date check and
            ' CDate all read Code.Text itself, not a copy of the original input, so each sees the
            ' normalized value.
            If Code.Text = StringTable.GetString(393196751) Then
                Code.Text = LookupTables3.GetString(393197369)
            End If

            ' This test runs after the replacements above, so input that was rewritten into this
            ' value also ends here with the default text.
            If Code.Text = StringTables.GetString(1577521140) Then
                ' Writing defaultText and returning here means Query is never read on this path,
                ' so the region code has no effect on the result.
                ExpiryDate.Text = defaultText
                ' Leaving here also leaves the normalized text in Code.Text, so the user sees the
                ' rewritten value next to the default text.
                Exit Sub
            End If

            ' CDate throws InvalidCastException for text it cannot convert, so this check has to
            ' stay ahead of the conversion.
            If Not IsDateText(Code.Text) Then
                ' IsDateText is given the already normalized text. A replacement can therefore
                ' turn input that would fail this check into input that passes it, or the other
                ' way round.
                ExpiryDate.Text = defaultText
                ' Same outcome as the sentinel exit: the region code is never examined and
                ' startDate stays unassigned.
                Exit Sub
            End If

            ' CDate parses with the current culture, so the same text can give a different date,
            ' or fail, on a machine with other regional settings. Any time part it picks up is
            ' kept in startDate but never written out.
            startDate = CDate(Code.Text)
            ' ToUpper uses the current culture, and the Case labels are compared with its result,
            ' so a label containing lower-case letters can never match. Select Case evaluates the
            ' labels in order on every call and stops at the first match, so a label equal to an
            ' earlier one is never reached.
            Select Case Query.Text.ToUpper()
                ' The Select expression is evaluated once, so ToUpper runs once per call. Each
                ' Case label makes its own lookup call when it is tested, so a code that matches
                ' none of the 53 labels costs 53 lookups before it reaches Case Else.
                Case LookupTables5.GetString(393197258)
                    ' AddYears returns a new date and keeps month and day where it can. A 29
                    ' February start moves to 28 February when the target year is not a leap year:
                    ' 2020-02-29 plus 6 years gives 2026-02-28. It throws
                    ' ArgumentOutOfRangeException past year 9999. In that case the exception
                    ' leaves the method, and ExpiryDate keeps whatever it showed before.
                    startDate = startDate.AddYears(6)
                    ' Month and Day are not zero-padded. A result of 2029-03-05 is written as
                    ' 2029, separator, 3, separator, 5, so the text width varies with the date.
                    ' The separators come from the lookup tables, like every other literal here.
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ' Each branch writes ExpiryDate itself; nothing after the Select does. A new
                    ' branch that forgets this assignment leaves the field showing whatever it
                    ' held before.
                    ExpiryDate.Text = result
                ' Same six-year offset as the branch above but a different separator pair. Two
                ' region codes with equal offsets can therefore still print dates with different
                ' separators.
                Case LookupTables.GetString(393197266)
                    startDate = startDate.AddYears(6)
                    ' There is no shared output format. Each branch names its own two separator
                    ' lookups, drawn from a small set that several branches reuse, so changing how
                    ' one separator looks means editing every branch that uses that lookup.
                    result = startDate.Year.ToString() & LookupTables4.GetString(393197264) & startDate.Month.ToString() & LookupTables2.GetText(393197095) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables7.GetString(393197261)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables2.GetText(393197095) & startDate.Month.ToString() & Lexicon.GetString(393197417) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Five-year branch. Here 2021-03-31 becomes 2026-03-31, and a leap-day start falls
                ' back one day: 2020-02-29 becomes 2025-02-28.
                Case LookupTables4.GetString(393197271)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & Lexicon.GetString(393197417) & startDate.Month.ToString() & LookupTables3.GetString(393197392) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables2.GetText(393197276)
                    ' A four-year offset from a leap day normally lands on another leap year, so
                    ' 2020-02-29 becomes 2024-02-29 here, unlike the six-year branches.
                    startDate = startDate.AddYears(4)
                    ' A 2020-02-29 start prints as 2024, this branch's first separator, 2, its
                    ' second separator, 29. The day keeps two digits because 29 is two digits, not
                    ' because of any padding.
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Six-year branch. A late-December date stays in December: 2019-12-31 becomes
                ' 2025-12-31, because AddYears changes only the year unless a leap day must fall
                ' back.
                Case Lexicon.GetString(393197264)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables3.GetString(393197266)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTable.GetString(393197277)
                    ' Three-year branch: 2021-01-15 becomes 2024-01-15, and 2020-02-29 becomes
                    ' 2023-02-28.
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch like the one above. Only its separators differ, so both codes
                ' give the same date and print it with different separators.
                Case LookupTables6.GetString(393196780)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & LookupTables5.GetString(393197426) & startDate.Month.ToString() & LookupTables.GetString(393197424) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Five-year branch. 2024-02-29 becomes 2029-02-28, since 2029 is not a leap year.
                Case StringTables.GetString(1577520002)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Six-year branch. A single-digit month and day print as one digit each, so
                ' 2019-01-05 comes out as 2025, separator, 1, separator, 5.
                Case LookupTables5.GetString(393196402)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables7.GetString(393197150) & startDate.Month.ToString() & LookupTables4.GetString(393197264) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables.GetString(393196321)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables4.GetString(393197264) & startDate.Month.ToString() & LookupTables2.GetText(393197095) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Five-year branch whose separators match the six-year branch above it. Only the
                ' offset tells the two codes apart.
                Case LookupTables7.GetString(393196881)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & LookupTables2.GetText(393197095) & startDate.Month.ToString() & Lexicon.GetString(393197417) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables4.GetString(393196340)
                    ' Ten-year offset: 2020-02-29 plus 10 gives 2030-02-28, and 2019-11-30 gives
                    ' 2029-11-30.
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTable.GetString(393196750)
                    ' Ten-year branch. For any start from 9990 onward, adding ten passes year
                    ' 9999, so AddYears throws and ExpiryDate keeps its old text.
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & LookupTables7.GetString(393197150) & startDate.Month.ToString() & LookupTables4.GetString(393197264) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Ten-year branch. 2015-07-31 becomes 2025-07-31. Month lengths never matter here
                ' because only the year changes.
                Case LookupTables.GetString(393196320)
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Six-year branch with the same separator pair as the earlier six-year branch that
                ' uses StringTable and LookupTables6, so these two codes produce identical text
                ' for the same date.
                Case Lexicon.GetString(393197271)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables3.GetString(393197265)
                    ' Fifteen years is the largest offset in this list: 2018-06-30 becomes
                    ' 2033-06-30.
                    startDate = startDate.AddYears(15)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Ten-year branch. Its offset and separators match another ten-year branch further
                ' down, so those two codes behave the same.
                Case LookupTables5.GetString(393196401)
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & Lexicon.GetString(393197417) & startDate.Month.ToString() & LookupTables3.GetString(393197392) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables2.GetText(393196331)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch. 2021-02-28 becomes 2024-02-28 unchanged, because only a 29
                ' February start is ever moved.
                Case Lexicon.GetString(393196382)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables3.GetString(393196334)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTable.GetString(393196749)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables6.GetString(393196771)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables5.GetString(393197426) & startDate.Month.ToString() & LookupTables.GetString(393197424) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch. A start year below 1000, if CDate accepted one, would print
                ' with fewer than four year digits, since Year.ToString adds no padding.
                Case StringTables.GetString(1577520003)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables5.GetString(393196400)
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & Lexicon.GetString(393197417) & startDate.Month.ToString() & LookupTables3.GetString(393197392) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables2.GetText(393196831)
                    ' Only branch with an eight-year offset: 2016-02-29 becomes 2024-02-29, while
                    ' 2017-03-01 becomes 2025-03-01.
                    startDate = startDate.AddYears(8)
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Five-year branch. 2019-10-10 becomes 2024-10-10, printed with this branch's
                ' StringTable and LookupTables6 separators.
                Case Lexicon.GetString(393196381)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables3.GetString(393196333)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch. It uses the same separator pair as the first branch in the
                ' list, so only the offset distinguishes their output.
                Case StringTable.GetString(393196748)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables6.GetString(393196770)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables5.GetString(393197426) & startDate.Month.ToString() & LookupTables.GetString(393197424) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTables.GetString(1577520012)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables5.GetString(393196407)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables7.GetString(393197150) & startDate.Month.ToString() & LookupTables4.GetString(393197264) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch. 2023-02-28 becomes 2026-02-28, while 2024-02-29 becomes
                ' 2027-02-28.
                Case LookupTables.GetString(393196327)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & LookupTables4.GetString(393197264) & startDate.Month.ToString() & LookupTables2.GetText(393197095) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables7.GetString(393196349)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables2.GetText(393197095) & startDate.Month.ToString() & Lexicon.GetString(393197417) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Second fifteen-year branch. 2000-02-29 becomes 2015-02-28. Any start from 9985
                ' onward overflows year 9999, and the exception leaves ExpiryDate unchanged.
                Case LookupTables4.GetString(393196331)
                    startDate = startDate.AddYears(15)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTable.GetString(393196847)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables6.GetString(393196769)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables5.GetString(393197426) & startDate.Month.ToString() & LookupTables.GetString(393197424) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Four-year branch. A leap-day start does not always land on a leap year:
                ' 2096-02-29 plus four gives 2100-02-28, because 2100 is not a leap year.
                Case StringTables.GetString(1577520013)
                    startDate = startDate.AddYears(4)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables5.GetString(393196406)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & LookupTables7.GetString(393197150) & startDate.Month.ToString() & LookupTables4.GetString(393197264) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables.GetString(393196326)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & LookupTables4.GetString(393197264) & startDate.Month.ToString() & LookupTables2.GetText(393197095) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Three-year branch. It shares its separator pair with a five-year branch earlier
                ' in the list, so the two codes differ only in the year printed.
                Case LookupTables7.GetString(393197249)
                    startDate = startDate.AddYears(3)
                    result = startDate.Year.ToString() & LookupTables2.GetText(393197095) & startDate.Month.ToString() & Lexicon.GetString(393197417) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables4.GetString(393197259)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & Lexicon.GetString(393197417) & startDate.Month.ToString() & LookupTables3.GetString(393197392) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables2.GetText(393197264)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case Lexicon.GetString(393197268)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Four-year branch. 2021-09-30 becomes 2025-09-30, printed with the LookupTables6
                ' and StringTables separators.
                Case LookupTables3.GetString(393197270)
                    startDate = startDate.AddYears(4)
                    result = startDate.Year.ToString() & LookupTables6.GetString(393197544) & startDate.Month.ToString() & StringTables.GetString(1577520711) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case StringTable.GetString(393197265)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTables.GetString(1577520711) & startDate.Month.ToString() & LookupTables5.GetString(393197426) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables6.GetString(393197256)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables5.GetString(393197426) & startDate.Month.ToString() & LookupTables.GetString(393197424) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Five-year branch. Month values 10 to 12 print as two digits and 1 to 9 as one,
                ' so the output width changes across the year.
                Case StringTables.GetString(1577520592)
                    startDate = startDate.AddYears(5)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case LookupTables5.GetString(393197262)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & LookupTables7.GetString(393197150) & startDate.Month.ToString() & LookupTables4.GetString(393197264) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Ten-year branch. 2012-02-29 becomes 2022-02-28, since 2022 is not a leap year.
                Case LookupTables.GetString(393197270)
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & LookupTables3.GetString(393197392) & startDate.Month.ToString() & StringTable.GetString(393197537) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case Lexicon.GetString(393196380)
                    startDate = startDate.AddYears(6)
                    result = startDate.Year.ToString() & StringTable.GetString(393197537) & startDate.Month.ToString() & LookupTables6.GetString(393197544) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                ' Last label before Case Else. A code reaches Case Else only after this lookup has
                ' also been compared and failed to match.
                Case LookupTables3.GetString(393196332)
                    startDate = startDate.AddYears(10)
                    result = startDate.Year.ToString() & LookupTables.GetString(393197424) & startDate.Month.ToString() & LookupTables7.GetString(393197150) & startDate.Day.ToString()
                    ExpiryDate.Text = result
                Case Else
                    ' Any region code without a label lands here. That includes one that differs
                    ' only by surrounding spaces, because no trimming or partial match is tried.
                    ExpiryDate.Text = defaultText
            End Select
        End Sub
    End Class
End Namespace
