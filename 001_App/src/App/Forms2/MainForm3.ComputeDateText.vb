Imports App.Lookup
Imports Messages

Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Rewrites StartDate.Text in place, then fills EndDate.Text. The result is either the
        ''' start date moved forward by a whole number of years chosen from Query.Text, or
        ''' defaultText when the start is unusable or the term is not listed. The dated result is
        ''' written as year, separator, month, separator and day. Because StartDate.Text is assigned
        ''' here, the user sees the rewritten start value after this runs.
        ''' </summary>
        Private Sub ComputeDateText()
            ' Every pass through the If chain below that finishes without an exception writes
            ' EndDate.Text exactly once, with either this value or a date built in one branch, so
            ' EndDate never keeps a result from an earlier call.
            Dim defaultText As String
            ' Date is a value type, and AddYears returns a new value without changing the variable
            ' it is called on. Each branch therefore stores the result back here; without that
            ' assignment the output would show the unshifted start date.
            Dim newDate As Date
            ' Each matching branch allocates a new array before filling it, so no slot filled on
            ' an earlier call can leak into the text built on this one.
            Dim parts As String()
            ' Holds the joined text only on its way from String.Concat to EndDate.Text; nothing
            ' else in the method reads it.
            Dim dueText As String

            ' Each test reads StartDate.Text as the tests above it left it. A replacement value
            ' that equals a later match key is therefore rewritten again, and moving a block up or
            ' down can change the final text. The tests come in groups of five, and each group
            ' uses the same five replacement values in the same order. String equality follows
            ' Option Compare. With the default Binary setting it is ordinal and case-sensitive, so
            ' input that differs only in case is left unchanged.
            If StartDate.Text = LookupTables2.GetText(393196330) Then
                ' The first replacement of every group is this same call,
                ' LookupTables4.GetString(393197363), so the five keys tested first in each group
                ' all lead to one shared value.
                StartDate.Text = LookupTables4.GetString(393197363)
            End If
            ' These tests are separate If statements, not an ElseIf chain, so every one is
            ' evaluated on every call and a match never skips the tests after it.
            If StartDate.Text = LookupTables3.GetString(393196323) Then
                StartDate.Text = Lexicon.GetString(393197374)
            End If
            ' Each comparison is on the whole string with no trimming. Text with a leading or
            ' trailing space matches only a key that has the same space; otherwise it reaches the
            ' date check as typed.
            If StartDate.Text = LookupTables6.GetString(393196768) Then
                StartDate.Text = StringTable.GetString(393197363)
            End If
            If StartDate.Text = LookupTables5.GetString(393196405) Then
                ' The fourth replacement in every group calls StringTables with the same argument,
                ' so whichever of those five keys matched, StartDate ends up with one shared
                ' value.
                StartDate.Text = StringTables.GetString(1577521140)
            End If
            If StartDate.Text = LookupTables7.GetString(393196348) Then
                ' This replacement calls LookupTables with argument 393197369, and the sentinel
                ' test after the last group calls LookupTables7 with the same argument. Text
                ' rewritten here gets defaultText from that test only if the two lookups return
                ' equal strings; nothing in this method ties them together.
                StartDate.Text = LookupTables.GetString(393197369)
            End If
            If StartDate.Text = LookupTables2.GetText(393196329) Then
                StartDate.Text = LookupTables4.GetString(393197363)
            End If
            If StartDate.Text = LookupTables3.GetString(393196322) Then
                StartDate.Text = Lexicon.GetString(393197374)
            End If
            If StartDate.Text = LookupTables6.GetString(393196775) Then
                StartDate.Text = StringTable.GetString(393197363)
            End If
            If StartDate.Text = LookupTables5.GetString(393197170) Then
                StartDate.Text = StringTables.GetString(1577521140)
            End If
            If StartDate.Text = LookupTables7.GetString(393196339) Then
                StartDate.Text = LookupTables.GetString(393197369)
            End If
            ' There are twenty-five tests, five per group. Each one fetches its key through a
            ' lookup, and a match fetches one more for the replacement, so every call makes at
            ' least twenty-five lookups before the date check begins.
            If StartDate.Text = LookupTables2.GetText(393196328) Then
                StartDate.Text = LookupTables4.GetString(393197363)
            End If
            If StartDate.Text = LookupTables3.GetString(393196321) Then
                StartDate.Text = Lexicon.GetString(393197374)
            End If
            If StartDate.Text = LookupTables6.GetString(393196774) Then
                StartDate.Text = StringTable.GetString(393197363)
            End If
            If StartDate.Text = LookupTables5.GetString(393196404) Then
                StartDate.Text = StringTables.GetString(1577521140)
            End If
            If StartDate.Text = LookupTables7.GetString(393196338) Then
                StartDate.Text = LookupTables.GetString(393197369)
            End If
            If StartDate.Text = LookupTables2.GetText(393196335) Then
                StartDate.Text = LookupTables4.GetString(393197363)
            End If
            If StartDate.Text = LookupTables3.GetString(393196320) Then
                StartDate.Text = Lexicon.GetString(393197374)
            End If
            If StartDate.Text = LookupTables6.GetString(393196773) Then
                StartDate.Text = StringTable.GetString(393197363)
            End If
            If StartDate.Text = LookupTables5.GetString(393196395) Then
                StartDate.Text = StringTables.GetString(1577521140)
            End If
            If StartDate.Text = LookupTables7.GetString(393196337) Then
                StartDate.Text = LookupTables.GetString(393197369)
            End If
            ' The last group changes only the keys. Its five replacement calls are the same as in
            ' every earlier group and in the same order, so a new group keeps the pattern only if
            ' it repeats them too.
            If StartDate.Text = LookupTables2.GetText(393196334) Then
                StartDate.Text = LookupTables4.GetString(393197363)
            End If
            If StartDate.Text = LookupTables3.GetString(393196327) Then
                StartDate.Text = Lexicon.GetString(393197374)
            End If
            If StartDate.Text = LookupTables6.GetString(393196772) Then
                StartDate.Text = StringTable.GetString(393197363)
            End If
            If StartDate.Text = LookupTables5.GetString(393196394) Then
                StartDate.Text = StringTables.GetString(1577521140)
            End If
            If StartDate.Text = LookupTables7.GetString(393196336) Then
                ' After this test StartDate.Text is final for the call. Everything below reads
                ' only this value, and it stays on screen even when EndDate falls back to
                ' defaultText because the rewritten text did not parse.
                StartDate.Text = LookupTables.GetString(393197369)
            End If

            ' Read once and reused on all three fallback paths: the sentinel value tested just
            ' below, text that is not a date, and an unlisted term.
            defaultText = LookupTables.GetString(393196325)

            ' This test runs after the replacements and before the date check. Text that was
            ' rewritten to this value, or typed as it, always gets defaultText, even if it would
            ' parse as a date.
            If StartDate.Text = LookupTables7.GetString(393197369) Then
                ' No date parsing or year arithmetic runs on this path. StartDate keeps its
                ' rewritten text, and EndDate shows defaultText beside it.
                EndDate.Text = defaultText
            ElseIf IsDateText(StartDate.Text) Then
                ' Only Year, Month and Day are used below, so any time of day carried by the
                ' parsed value never reaches the output.
                newDate = CDate(StartDate.Text)

                ' Query.Text is upper-cased with the current culture before every comparison. Each
                ' key must be stored in upper-case form, or its branch can never be taken. Under a
                ' culture such as Turkish, "i" upper-cases to a dotted capital and will not equal
                ' an ASCII "I". The first matching key wins, so if two keys return the same
                ' string, the later branch is never reached. ToUpper and a lookup run again in
                ' every ElseIf, so the work grows with how far down the matching term sits.
                If Query.Text.ToUpper() = LookupTables4.GetString(393196330) Then
                    ' AddYears keeps the month and day, but clamps 29 February to 28 February when
                    ' the target year is not a leap year. For example, 2020-02-29 plus 3 gives
                    ' 2023-02-28. It throws ArgumentOutOfRangeException if the result would pass
                    ' year 9999.
                    newDate = newDate.AddYears(3)
                    ' The five slots are year, separator, month, separator and day. Month and day
                    ' are not zero-padded, so 2021-03-05 plus 3 years becomes "2024", separator,
                    ' "3", separator, "5". The output is neither fixed-width nor sortable as text.
                    parts = New String(4) {}
                    ' Year comes from the value CDate produced, and CDate reads StartDate.Text in
                    ' the current culture's date order. Text such as 03/05/2021 becomes 5 March
                    ' under a month-first setting and 3 May under a day-first one, which changes
                    ' the month and day written here.
                    parts(0) = newDate.Year.ToString()
                    ' Both separators are looked up per branch, and the pair is not the same in
                    ' every branch. The exact output format therefore depends on which term was
                    ' chosen, not only on the date.
                    parts(1) = LookupTables7.GetString(393197150)
                    ' Month is read after AddYears and always equals the start month, because
                    ' adding whole years never moves a date into another month, even when 29
                    ' February is clamped.
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    ' Day is read after AddYears, so it shows any clamping. A 29 February start in
                    ' this branch always prints day 28, because a leap year plus 3 is never
                    ' divisible by 4.
                    parts(4) = newDate.Day.ToString()
                    ' String.Concat treats a Nothing element as an empty string, so a lookup that
                    ' returned Nothing would drop that separator instead of throwing.
                    dueText = String.Concat(parts)
                    ' EndDate.Text is written only after the whole string is built. If AddYears or
                    ' a lookup above throws, EndDate keeps its previous text while StartDate
                    ' already shows the rewritten start value, and nothing in this method catches
                    ' that exception.
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables2.GetText(393196333) Then
                    ' A six-year term. Apart from the separator pair, the year count is the only
                    ' thing that differs from one branch to the next.
                    newDate = newDate.AddYears(6)
                    ' New String(4) declares an upper bound of 4 in Visual Basic, which gives
                    ' indices 0 to 4 for the five slots; writing parts(5) would throw
                    ' IndexOutOfRangeException.
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    ' Separators do not reveal the year count. This six-year branch takes them
                    ' from LookupTables3 and StringTable, other six-year branches use different
                    ' lookups, and this same pair also appears in a three-year and a four-year
                    ' branch.
                    parts(1) = LookupTables3.GetString(393197392)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTable.GetString(393197537)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = Lexicon.GetString(393196371) Then
                    ' Branches are not grouped by year count. Three-, four-, five- and six-year
                    ' terms are interleaved through the chain, so find a term by its key rather
                    ' than by its position.
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    ' Worked example for this branch: a start of 2021-11-30 plus 3 gives
                    ' 2024-11-30, so the text is "2024", the StringTable separator, "11", the
                    ' LookupTables6 separator and "30".
                    parts(1) = StringTable.GetString(393197537)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables6.GetString(393197544)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables3.GetString(393196326) Then
                    ' Query.Text is upper-cased but never trimmed, so a term typed with a trailing
                    ' space matches none of these keys and EndDate receives defaultText.
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    ' This second separator, StringTables.GetString(1577520711), is also the first
                    ' separator of the next branch. Consecutive branches often share a lookup this
                    ' way, though not at every step.
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196739) Then
                    ' A four-year term. The Feb 29 clamping applies as above: 2019-02-28 plus 4
                    ' stays 2023-02-28, while 2020-02-29 plus 4 lands on 2024-02-29.
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    ' Year.ToString prints only the digits the year has, so a start in year 995
                    ' plus 4 would print "999" with three digits; the year slot has no fixed width
                    ' either.
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196734) Then
                    ' Worked example: 2020-02-29 plus 6 gives 2026-02-28, because a leap year plus
                    ' 6 is never divisible by 4. A start of 2018-02-28 plus 6 stays 2024-02-28 and
                    ' is never moved to the 29th.
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTables.GetString(1577520014) Then
                    ' Two six-year branches sit back to back under different keys. For the same
                    ' start date they produce the same numbers and differ only in separators.
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables.GetString(393197424)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables7.GetString(393197150)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables5.GetString(393196393) Then
                    ' Apart from 29 February, the printed month and day always equal those of the
                    ' start date: 2021-12-31 plus 3 is 2024-12-31, with no rollover into another
                    ' month or year.
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables7.GetString(393197150)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    ' This body is identical to the first branch, with the same three years and
                    ' the same two separator calls, so two different terms give the same EndDate
                    ' text for a given start.
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables.GetString(393196774) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables4.GetString(393197264)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables2.GetText(393197095)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables7.GetString(393196343) Then
                    ' In four-year branches a 29 February start is kept, except across a century
                    ' year that is not a leap year: 2096-02-29 plus 4 gives 2100-02-28.
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables2.GetText(393197095)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = Lexicon.GetString(393197417)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables4.GetString(393196329) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = Lexicon.GetString(393197417)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables3.GetString(393197392)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables2.GetText(393196332) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables3.GetString(393197392)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTable.GetString(393197537)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = Lexicon.GetString(393196889) Then
                    ' Worked example: 2023-01-31 plus 4 gives 2027-01-31, written as "2027",
                    ' separator, "1", separator, "31", so the month takes one character and the
                    ' day two.
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTable.GetString(393197537)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables6.GetString(393197544)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables3.GetString(393196325) Then
                    ' A five-year term. For example, 2020-02-29 plus 5 is clamped to 2025-02-28.
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196750) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196839) Then
                    ' AddYears(5) throws for any start in year 9995 or later, because 9995 plus 5
                    ' is 10000. The exception leaves parts unfilled and EndDate unchanged.
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTables.GetString(1577520015) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables.GetString(393197424)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables7.GetString(393197150)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables5.GetString(393196392) Then
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables7.GetString(393197150)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables.GetString(393196324) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables4.GetString(393197264)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables2.GetText(393197095)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    ' This body matches the branch keyed by LookupTables.GetString(393196774):
                    ' three years, with LookupTables4 and LookupTables2 separators in the same
                    ' order. Both terms give identical text for the same start.
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables7.GetString(393196342) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables2.GetText(393197095)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = Lexicon.GetString(393197417)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables4.GetString(393196328) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = Lexicon.GetString(393197417)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables3.GetString(393197392)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables2.GetText(393196323) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables3.GetString(393197392)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTable.GetString(393197537)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = Lexicon.GetString(393196826) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTable.GetString(393197537)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables6.GetString(393197544)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables3.GetString(393196324) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196738) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196763) Then
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTables.GetString(1577520008) Then
                    ' Worked example: 2023-03-01 plus 5 gives 2028-03-01. AddYears changes only
                    ' the year number here, so landing in a leap year adds no extra day.
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables.GetString(393197424)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables7.GetString(393197150)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables5.GetString(393196399) Then
                    ' Worked example: 2022-08-15 plus 4 gives 2026-08-15. The next branch also
                    ' adds four years, so the same start prints the same numbers there, with
                    ' different separators.
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables7.GetString(393197150)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables.GetString(393196315) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables4.GetString(393197264)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables2.GetText(393197095)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables7.GetString(393196341) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables2.GetText(393197095)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = Lexicon.GetString(393197417)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables4.GetString(393196335) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = Lexicon.GetString(393197417)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables3.GetString(393197392)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables2.GetText(393196830) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables3.GetString(393197392)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTable.GetString(393197537)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = Lexicon.GetString(393196370) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTable.GetString(393197537)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables6.GetString(393197544)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables3.GetString(393196315) Then
                    ' Three years from 2000-02-29 gives 2003-02-28. The clamp depends only on
                    ' whether the target year is a leap year, not on how many leap days lie in
                    ' between.
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196737) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196762) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTables.GetString(1577521109) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables.GetString(393197424)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables7.GetString(393197150)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables5.GetString(393196398) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables7.GetString(393197150)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables.GetString(393196314) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables4.GetString(393197264)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables2.GetText(393197095)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables7.GetString(393196340) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables2.GetText(393197095)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = Lexicon.GetString(393197417)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables4.GetString(393196334) Then
                    ' The longest offset in the chain is ten years. For example, 2019-08-31
                    ' becomes 2029, 8 and 31, joined with this branch's separators.
                    newDate = newDate.AddYears(10)
                    ' Ten years is the largest offset, so AddYears(10) above overflows first: any
                    ' start in year 9990 or later throws. A 29 February start is always clamped
                    ' here, because a leap year plus 10 is never divisible by 4.
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196736) Then
                    ' Worked example: 2023-06-30 plus 3 gives 2026-06-30, so the month slot is "6"
                    ' and the day slot "30".
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196761) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTables.GetString(1577520009) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables.GetString(393197424)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables7.GetString(393197150)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables5.GetString(393196397) Then
                    ' A month keeps its day count across years, so 2027-05-31 plus 6 stays
                    ' 2033-05-31; only February can change the day.
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables7.GetString(393197150)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables4.GetString(393197264)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables.GetString(393196313) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables4.GetString(393197264)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables2.GetText(393197095)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables7.GetString(393196331) Then
                    newDate = newDate.AddYears(4)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables2.GetText(393197095)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = Lexicon.GetString(393197417)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables4.GetString(393196333) Then
                    ' A start in year 9994 or later overflows here, because 9994 plus 6 is 10000;
                    ' year 9993 still gives 9999.
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = Lexicon.GetString(393197417)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables3.GetString(393197392)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables2.GetText(393196322) Then
                    ' Year 9996 is the last start that works in a three-year branch, giving 9999.
                    ' Year 9997 throws before any slot is filled.
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables3.GetString(393197392)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTable.GetString(393197537)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = Lexicon.GetString(393196824) Then
                    newDate = newDate.AddYears(3)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = StringTable.GetString(393197537)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables6.GetString(393197544)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables3.GetString(393196314) Then
                    newDate = newDate.AddYears(5)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables6.GetString(393197544)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = StringTables.GetString(1577520711)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = StringTable.GetString(393196743) Then
                    newDate = newDate.AddYears(6)
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    ' This separator pair, StringTables then LookupTables5, also appears in three-
                    ' and four-year branches, so two outputs with the same separators can still
                    ' come from different year counts.
                    parts(1) = StringTables.GetString(1577520711)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables5.GetString(393197426)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    EndDate.Text = dueText
                ElseIf Query.Text.ToUpper() = LookupTables6.GetString(393196760) Then
                    ' The only eight-year term. For example, 2016-02-29 plus 8 gives 2024-02-29,
                    ' because the target year is also a leap year and no clamping happens.
                    newDate = newDate.AddYears(8)
                    ' Eight years from a leap-year 29 February stays on the 29th unless the target
                    ' is a century year that is not a leap year: 2092-02-29 plus 8 gives
                    ' 2100-02-28.
                    parts = New String(4) {}
                    parts(0) = newDate.Year.ToString()
                    parts(1) = LookupTables5.GetString(393197426)
                    parts(2) = newDate.Month.ToString()
                    parts(3) = LookupTables.GetString(393197424)
                    parts(4) = newDate.Day.ToString()
                    dueText = String.Concat(parts)
                    ' This is the last keyed branch. Visual Basic allows no ElseIf after Else, so
                    ' a new term has to be inserted above the Else below.
                    EndDate.Text = dueText
                Else
                    ' Reached when the start date parsed but the upper-cased term matched no key.
                    ' EndDate is overwritten, so an earlier result never stays on screen next to
                    ' an unlisted term.
                    EndDate.Text = defaultText
                End If
            Else
                ' Covers any text IsDateText rejects, including text produced by the replacement
                ' steps above. EndDate is overwritten here too, so a stale result is always
                ' cleared.
                EndDate.Text = defaultText
            End If
        End Sub

    End Class
End Namespace
