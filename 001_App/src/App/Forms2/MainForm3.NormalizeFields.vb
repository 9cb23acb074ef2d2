Imports System.Drawing.Printing
Imports C1.Win.C1FlexGrid
Imports com.chilkatsoft
Imports USAePay_API
Imports App.Lookup
Imports Messages

Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits Form

        ''' <summary>
        ''' Runs the whole normalization once per row in the LoadedData binding context, then
        ''' refreshes the grid and reports how many entries ItemsList holds. Every pass works on the
        ''' same form controls, so the row count only sets how many times the steps and CheckEntry
        ''' run. With no rows the loop body is skipped and only the refresh and report at the end
        ''' happen.
        ''' </summary>
        Private Sub NormalizeFields()

            ' ItemsList is emptied before the loop, so the count reported at the end covers only
            ' entries added during this run.
            ItemsList.Items.Clear()
            ResultsGrid.CurrentRowIndex = 0
            ResultsGrid.Select(0)
            Dim value As Integer
            Dim x As Integer
            Dim y As Integer
            Dim int_count As Integer
            ' Read once, so rows added or removed during the loop do not change the number of
            ' passes.
            value = BindingContext(LoadedData).Count
            ' The ToString and CInt round trip gives back the same integer as value.
            int_count = CInt(value.ToString)
            x = int_count
            Dim todayDate As Date
            ' Taken once before the loop, so every date filled in this run uses the same day, even
            ' if the run crosses midnight. ToShortDateString follows the current culture's short
            ' date pattern.
            todayDate = System.DateTime.Now
            Dim allNotice As String = todayDate.ToShortDateString()
            ' The looked-up text is converted to Double on assignment. If it does not parse as a
            ' number in the current culture, this line throws before any field is touched.
            Dim amt As Double = LookupTables.GetString(393197112)
            Dim amtd As String = StringTable.GetString(393196685)

            Dim hintValue As String
            Dim middlePartValue As String
            Dim captionValue As String
            Dim searchValue As String
            Dim sortValue As String
            Dim field1Value As String
            Dim filterValue As String
            Dim queryValue As String
            Dim replyValue As String
            Dim firstPart2Value As String
            Dim middlePart2Value As String
            Dim lastPart2Value As String
            Dim combined2Value As String
            Dim firstPart3Value As String
            Dim middlePart3Value As String
            Dim lastPart3Value As String
            Dim combined3Value As String
            Dim field2Value As String
            Dim field3Value As String
            Dim field4Value As String
            Dim field5Value As String
            Dim detailsValue As String
            Dim priceValue As String
            Dim greetingValue As String
            Dim passwordValue As String

            Dim searchText As String
            Dim searchParts As String()
            Dim firstValue As String
            Dim middleValue As String
            Dim lastValue As String
            Dim firstText As String
            Dim middleText As String
            Dim lastText As String

            Dim combinedText2 As String
            Dim parts2 As String()
            Dim first2 As String
            Dim middle2 As String
            Dim last2 As String
            Dim firstText2 As String
            Dim middleText2 As String
            Dim lastText2 As String

            Dim combinedText3 As String
            Dim parts3 As String()
            Dim first3 As String
            Dim middle3 As String
            Dim last3 As String

            Dim userText As String
            Dim userParts As String()
            Dim first4 As String
            Dim middle4 As String
            Dim last4 As String
            Dim firstText4 As String
            Dim middleText4 As String
            Dim lastText4 As String

            For y = 1 To x
                ' Each field is rewritten only when it differs from its compare value, and Replace
                ' swaps every occurrence of one table string for another. String.Replace matches
                ' case-sensitively and runs before the uppercasing below, so text typed in a
                ' different case from the search string is left as is.
                If Hint.Text <> LookupTables2.GetText(393197357) Then
                    hintValue = Hint.Text.Replace(LookupTables6.GetString(393197362), LookupTables4.GetString(393197363))
                    Hint.Text = hintValue
                End If
                If MiddlePartBox.Text <> LookupTables.GetString(393197369) Then
                    middlePartValue = MiddlePartBox.Text.Replace(Lexicon.GetString(393197510), LookupTables5.GetString(393197341))
                    MiddlePartBox.Text = middlePartValue
                End If
                If Caption.Text <> LookupTables6.GetString(393197354) Then
                    captionValue = Caption.Text.Replace(LookupTables7.GetString(393197511), StringTable.GetString(393197363))
                    Caption.Text = captionValue
                End If
                If Search.Text <> Lexicon.GetString(393197374) Then
                    searchValue = Search.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                    Search.Text = searchValue
                End If
                If Sort.Text <> LookupTables7.GetString(393197369) Then
                    sortValue = Sort.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                    Sort.Text = sortValue
                End If
                If FieldBox1.Text <> StringTables.GetString(1577521140) Then
                    field1Value = FieldBox1.Text.Replace(LookupTables4.GetString(393197450), LookupTables6.GetString(393197354))
                    FieldBox1.Text = field1Value
                End If
                If Filter.Text <> LookupTables3.GetString(393197369) Then
                    filterValue = Filter.Text.Replace(LookupTables5.GetString(393197369), Lexicon.GetString(393197374))
                    Filter.Text = filterValue
                End If
                If Query.Text <> LookupTables4.GetString(393197363) Then
                    queryValue = Query.Text.Replace(StringTable.GetString(393197427), LookupTables7.GetString(393197369))
                    Query.Text = queryValue
                End If
                If Reply.Text <> LookupTables5.GetString(393197341) Then
                    replyValue = Reply.Text.Replace(LookupTables2.GetText(393197436), StringTables.GetString(1577521140))
                    Reply.Text = replyValue
                End If
                If FirstPartBox2.Text <> StringTable.GetString(393197363) Then
                    firstPart2Value = FirstPartBox2.Text.Replace(LookupTables.GetString(393197329), LookupTables3.GetString(393197369))
                    FirstPartBox2.Text = firstPart2Value
                End If
                If MiddlePartBox2.Text <> LookupTables2.GetText(393197357) Then
                    middlePart2Value = MiddlePartBox2.Text.Replace(LookupTables6.GetString(393197362), LookupTables4.GetString(393197363))
                    MiddlePartBox2.Text = middlePart2Value
                End If
                If LastPartBox2.Text <> LookupTables.GetString(393197369) Then
                    lastPart2Value = LastPartBox2.Text.Replace(Lexicon.GetString(393197510), LookupTables5.GetString(393197341))
                    LastPartBox2.Text = lastPart2Value
                End If
                If CombinedBox2.Text <> LookupTables6.GetString(393197354) Then
                    combined2Value = CombinedBox2.Text.Replace(LookupTables7.GetString(393197511), StringTable.GetString(393197363))
                    CombinedBox2.Text = combined2Value
                End If
                If FirstPartBox3.Text <> Lexicon.GetString(393197374) Then
                    firstPart3Value = FirstPartBox3.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                    FirstPartBox3.Text = firstPart3Value
                End If
                If MiddlePartBox3.Text <> LookupTables7.GetString(393197369) Then
                    middlePart3Value = MiddlePartBox3.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                    MiddlePartBox3.Text = middlePart3Value
                End If
                If LastPartBox3.Text <> StringTables.GetString(1577521140) Then
                    lastPart3Value = LastPartBox3.Text.Replace(LookupTables4.GetString(393197450), LookupTables6.GetString(393197354))
                    LastPartBox3.Text = lastPart3Value
                End If
                If CombinedBox3.Text <> LookupTables3.GetString(393197369) Then
                    combined3Value = CombinedBox3.Text.Replace(LookupTables5.GetString(393197369), Lexicon.GetString(393197374))
                    CombinedBox3.Text = combined3Value
                End If
                If FieldBox2.Text <> LookupTables4.GetString(393197363) Then
                    field2Value = FieldBox2.Text.Replace(StringTable.GetString(393197427), LookupTables7.GetString(393197369))
                    FieldBox2.Text = field2Value
                End If
                If FieldBox3.Text <> LookupTables5.GetString(393197341) Then
                    field3Value = FieldBox3.Text.Replace(LookupTables2.GetText(393197436), StringTables.GetString(1577521140))
                    FieldBox3.Text = field3Value
                End If
                If FieldBox4.Text <> StringTable.GetString(393197363) Then
                    field4Value = FieldBox4.Text.Replace(LookupTables.GetString(393197329), LookupTables3.GetString(393197369))
                    FieldBox4.Text = field4Value
                End If
                If FieldBox5.Text <> LookupTables2.GetText(393197357) Then
                    field5Value = FieldBox5.Text.Replace(LookupTables6.GetString(393197362), LookupTables4.GetString(393197363))
                    FieldBox5.Text = field5Value
                End If
                If Details.Text <> LookupTables.GetString(393197369) Then
                    detailsValue = Details.Text.Replace(Lexicon.GetString(393197510), LookupTables5.GetString(393197341))
                    Details.Text = detailsValue
                End If
                If PriceBox.Text <> LookupTables6.GetString(393197354) Then
                    priceValue = PriceBox.Text.Replace(LookupTables7.GetString(393197511), StringTable.GetString(393197363))
                    PriceBox.Text = priceValue
                End If
                If Greeting.Text <> Lexicon.GetString(393197374) Then
                    greetingValue = Greeting.Text.Replace(StringTables.GetString(1577521026), LookupTables2.GetText(393197357))
                    Greeting.Text = greetingValue
                End If
                If Password.Text <> LookupTables7.GetString(393197369) Then
                    passwordValue = Password.Text.Replace(LookupTables3.GetString(393197399), LookupTables.GetString(393197369))
                    Password.Text = passwordValue
                End If

                ' Only these eight fields are uppercased and trimmed. The other boxes cleaned
                ' above keep their case and surrounding spaces. Country is uppercased here but has
                ' no replacement step.
                Hint.Text = Hint.Text.ToUpper()
                Hint.Text = Hint.Text.Trim()
                MiddlePartBox.Text = MiddlePartBox.Text.ToUpper()
                MiddlePartBox.Text = MiddlePartBox.Text.Trim()
                Caption.Text = Caption.Text.ToUpper()
                Caption.Text = Caption.Text.Trim()
                Search.Text = Search.Text.ToUpper()
                Search.Text = Search.Text.Trim()
                Sort.Text = Sort.Text.ToUpper()
                Sort.Text = Sort.Text.Trim()
                Filter.Text = Filter.Text.ToUpper()
                Filter.Text = Filter.Text.Trim()
                Query.Text = Query.Text.ToUpper()
                Query.Text = Query.Text.Trim()
                Country.Text = Country.Text.ToUpper()
                Country.Text = Country.Text.Trim()

                ' Splits Search into Hint, MiddlePartBox and Caption, but only when Hint and
                ' Caption match their compare values and Search does not.
                If Hint.Text = Lexicon.GetString(393197374) And Caption.Text = LookupTables5.GetString(393197341) And Search.Text <> LookupTables6.GetString(393197354) Then
                    searchText = Search.Text
                    searchParts = Split(searchText, LookupTables7.GetString(393197159))
                    ' With four or more parts, Caption gets the third part, the joining text and
                    ' the final part. Any parts between those two are dropped. For example, five
                    ' parts p0 to p4 give Hint p0, MiddlePartBox p1, and Caption p2 plus the
                    ' joining text plus p4, so p3 is not kept.
                    If UBound(searchParts) >= 3 Then
                        firstValue = searchParts(0)
                        middleValue = searchParts(1)
                        lastValue = searchParts(2) & LookupTables2.GetText(393197074) & searchParts(UBound(searchParts))
                        Caption.Text = lastValue
                        Hint.Text = firstValue
                        MiddlePartBox.Text = middleValue
                    ElseIf UBound(searchParts) >= 2 Then
                        firstValue = searchParts(0)
                        middleValue = searchParts(1) & StringTable.GetString(393197120)
                        lastValue = searchParts(UBound(searchParts))
                        Caption.Text = lastValue
                        Hint.Text = firstValue
                        MiddlePartBox.Text = middleValue
                    ElseIf UBound(searchParts) > 0 Then
                        firstValue = searchParts(0)
                        lastValue = searchParts(1)
                        middleValue = LookupTables7.GetString(393197369)
                        Caption.Text = lastValue
                        Hint.Text = firstValue
                    End If
                End If

                ' Read after the split, so the join below sees the parts that were just written.
                firstText = Hint.Text
                middleText = MiddlePartBox.Text
                lastText = Caption.Text
                ' The reverse direction rebuilds Search from its parts. The joining text depends
                ' on whether MiddlePartBox matches its compare value.
                If Search.Text = LookupTables.GetString(393197369) And Hint.Text <> LookupTables3.GetString(393197369) And Caption.Text <> LookupTables4.GetString(393197363) Then
                    If MiddlePartBox.Text = Lexicon.GetString(393197374) Then
                        Search.Text = firstText & LookupTables.GetString(393197070) & lastText
                    Else
                        Search.Text = firstText & Lexicon.GetString(393197078) & middleText & LookupTables5.GetString(393197160) & lastText
                    End If
                End If

                ' Message, and EntryDateBox further down, are filled with the date captured before
                ' the loop.
                If Message.Text = Lexicon.GetString(393197374) Then
                    Message.Text = allNotice
                End If
                ' Street takes Region's text only while Street matches its compare value and
                ' Region does not.
                If Street.Text = LookupTables6.GetString(393197354) And Region.Text <> LookupTables4.GetString(393197363) Then
                    Street.Text = Region.Text
                End If
                If City.Text = LookupTables.GetString(393197369) Then
                    ' Double.ToString uses the current culture, so the decimal separator written
                    ' to City follows the machine settings.
                    City.Text = amt.ToString()
                End If

                ' Same split as for Search, applied to CombinedBox2 and its three part boxes, with
                ' its own separator and joining strings. The part-count rules are unchanged: four
                ' or more, exactly three, exactly two, none.
                If CombinedBox2.Text <> StringTables.GetString(1577521140) Then
                    combinedText2 = CombinedBox2.Text
                    parts2 = Split(combinedText2, Lexicon.GetString(393197078))
                    If UBound(parts2) >= 3 Then
                        first2 = parts2(0)
                        middle2 = parts2(1)
                        last2 = parts2(2) & StringTable.GetString(393197120) & parts2(UBound(parts2))
                        LastPartBox2.Text = last2
                        FirstPartBox2.Text = first2
                        MiddlePartBox2.Text = middle2
                    ElseIf UBound(parts2) >= 2 Then
                        first2 = parts2(0)
                        middle2 = parts2(1) & LookupTables5.GetString(393197160)
                        last2 = parts2(UBound(parts2))
                        LastPartBox2.Text = last2
                        FirstPartBox2.Text = first2
                        MiddlePartBox2.Text = middle2
                    ElseIf UBound(parts2) > 0 Then
                        first2 = parts2(0)
                        last2 = parts2(1)
                        middle2 = Lexicon.GetString(393197374)
                        LastPartBox2.Text = last2
                        FirstPartBox2.Text = first2
                    End If
                End If

                ' Read after the CombinedBox2 split, so the rebuild uses the parts it just
                ' produced.
                firstText2 = FirstPartBox2.Text
                middleText2 = MiddlePartBox2.Text
                lastText2 = LastPartBox2.Text
                If CombinedBox2.Text = LookupTables2.GetText(393197357) And FirstPartBox2.Text <> StringTables.GetString(1577521140) And LastPartBox2.Text <> LookupTables3.GetString(393197369) Then
                    If MiddlePartBox2.Text = LookupTables6.GetString(393197354) Then
                        CombinedBox2.Text = firstText2 & LookupTables2.GetText(393197074) & lastText2
                    Else
                        CombinedBox2.Text = firstText2 & LookupTables6.GetString(393197296) & middleText2 & LookupTables4.GetString(393197195) & lastText2
                    End If
                End If

                ' Same split again for CombinedBox3 and its part boxes, with the same part-count
                ' rules.
                If CombinedBox3.Text <> LookupTables6.GetString(393197354) Then
                    combinedText3 = CombinedBox3.Text
                    parts3 = Split(combinedText3, LookupTables2.GetText(393197074))
                    If UBound(parts3) >= 3 Then
                        first3 = parts3(0)
                        middle3 = parts3(1)
                        last3 = parts3(2) & LookupTables3.GetString(393197309) & parts3(UBound(parts3))
                        LastPartBox3.Text = last3
                        FirstPartBox3.Text = first3
                        MiddlePartBox3.Text = middle3
                    ElseIf UBound(parts3) >= 2 Then
                        first3 = parts3(0)
                        middle3 = parts3(1) & StringTables.GetString(1577520895)
                        last3 = parts3(UBound(parts3))
                        LastPartBox3.Text = last3
                        FirstPartBox3.Text = first3
                        MiddlePartBox3.Text = middle3
                    ElseIf UBound(parts3) > 0 Then
                        first3 = parts3(0)
                        last3 = parts3(1)
                        middle3 = LookupTables2.GetText(393197357)
                        LastPartBox3.Text = last3
                        FirstPartBox3.Text = first3
                    End If
                End If

                ' These variables are reused for the third set, because the second set's values
                ' are no longer needed after its join.
                firstText2 = FirstPartBox3.Text
                middleText2 = MiddlePartBox3.Text
                lastText2 = LastPartBox3.Text
                If CombinedBox3.Text = LookupTables4.GetString(393197363) And FirstPartBox3.Text <> LookupTables6.GetString(393197354) And LastPartBox3.Text <> Lexicon.GetString(393197374) Then
                    If MiddlePartBox3.Text = StringTable.GetString(393197363) Then
                        CombinedBox3.Text = firstText2 & LookupTables4.GetString(393197195) & lastText2
                    Else
                        CombinedBox3.Text = firstText2 & StringTable.GetString(393197120) & middleText2 & LookupTables7.GetString(393197159) & lastText2
                    End If
                End If

                ' UserBox splits into FilterBox as first part, SearchBox as middle and
                ' PasswordBox2 as last, under the same part-count rules.
                If UserBox.Text <> StringTable.GetString(393197363) Then
                    userText = UserBox.Text
                    userParts = Split(userText, LookupTables4.GetString(393197195))
                    If UBound(userParts) >= 3 Then
                        first4 = userParts(0)
                        middle4 = userParts(1)
                        last4 = userParts(2) & Lexicon.GetString(393197078) & userParts(UBound(userParts))
                        PasswordBox2.Text = last4
                        FilterBox.Text = first4
                        SearchBox.Text = middle4
                    ElseIf UBound(userParts) >= 2 Then
                        first4 = userParts(0)
                        middle4 = userParts(1) & LookupTables6.GetString(393197296)
                        last4 = userParts(UBound(userParts))
                        PasswordBox2.Text = last4
                        FilterBox.Text = first4
                        SearchBox.Text = middle4
                    ElseIf UBound(userParts) > 0 Then
                        first4 = userParts(0)
                        last4 = userParts(1)
                        middle4 = LookupTables4.GetString(393197363)
                        PasswordBox2.Text = last4
                        FilterBox.Text = first4
                    End If
                End If

                firstText4 = FilterBox.Text
                middleText4 = SearchBox.Text
                lastText4 = PasswordBox2.Text
                If UserBox.Text = LookupTables7.GetString(393197369) And FilterBox.Text <> StringTable.GetString(393197363) And PasswordBox2.Text <> LookupTables2.GetText(393197357) Then
                    If SearchBox.Text = LookupTables3.GetString(393197369) Then
                        UserBox.Text = firstText4 & LookupTables7.GetString(393197159) & lastText4
                    Else
                        UserBox.Text = firstText4 & LookupTables3.GetString(393197309) & middleText4 & LookupTables.GetString(393197070) & lastText4
                    End If
                End If

                If EntryDateBox.Text = LookupTables3.GetString(393197369) Then
                    EntryDateBox.Text = allNotice
                End If
                If FormattedDateBox.Text = StringTables.GetString(1577521140) Then
                    FormattedDateBox.Text = Format(allNotice, LookupTables2.GetText(393196813))
                End If
                ' The date branch is chosen from Code before the length check below can clear it.
                ' A Code that is about to be cleared as too short still decides which routine runs
                ' in this pass.
                If Code.Text = LookupTables7.GetString(393197369) Then
                    ComputeDateText()
                Else
                    ApplyDateFormat()
                End If

                If Comments.Text <> StringTable.GetString(393197363) Then
                    ' Length is measured on the trimmed text, but a value that is kept is not
                    ' trimmed. Anything under six characters after trimming is cleared: "  AB12 "
                    ' counts 4 and is cleared, while "ABC123" counts 6 and stays.
                    If Len(Comments.Text.Trim()) < 6 Then
                        Comments.Clear()
                    End If
                End If
                If Code.Text <> Lexicon.GetString(393197374) Then
                    If Len(Code.Text.Trim()) < 6 Then
                        Code.Clear()
                    End If
                End If
                If ContactBox.Text <> LookupTables4.GetString(393197363) Then
                    If Len(ContactBox.Text.Trim()) < 6 Then
                        ContactBox.Clear()
                    End If
                End If
                If ContactBox2.Text <> LookupTables.GetString(393197369) Then
                    If Len(ContactBox2.Text.Trim()) < 6 Then
                        ContactBox2.Clear()
                    End If
                End If
                ' This check runs after EntryDateBox may have been filled with today's date, so a
                ' filled value is held to the same six-character minimum.
                If EntryDateBox.Text <> StringTables.GetString(1577521140) Then
                    If Len(EntryDateBox.Text.Trim()) < 6 Then
                        EntryDateBox.Clear()
                    End If
                End If
                ' Called once per pass, so it runs as many times as LoadedData has rows.
                Me.CheckEntry()
            Next

            ' Returns to the first row after the passes, matching the reset at the start.
            Me.ResultsGrid.CurrentRowIndex = 0
            Me.ResultsGrid.Select(0)
            Me.UpdateDisplay()
            StatusLabel.Text = Lexicon.GetString(393197374)
            StatusLabel.Visible = False

            ' This StatusText value takes a short path: it writes the count with its own suffix,
            ' resets StatusText and returns. Neither the message box nor the other count texts
            ' below are shown.
            If StatusText = LookupTables3.GetString(393197334) Then
                Me.CountLabel.Text = CStr(Me.ItemsList.Items.Count) & LookupTables6.GetString(393196782)
                StatusText = LookupTables4.GetString(393197363)
                Return
            End If
            ' The message box appears for any other StatusText except this one value. In either
            ' case the count label is set below.
            If StatusText <> LookupTables.GetString(393197322) Then
                MessageBox.Show(LookupTables7.GetString(393196350), StringTable.GetString(393196756), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            ' A zero count gets a fixed text instead of "0" followed by the suffix.
            If Not ItemsList.Items.Count = 0 Then
                Me.CountLabel.Text = CStr(Me.ItemsList.Items.Count) & StringTables.GetString(1577520004)
            Else
                Me.CountLabel.Text = LookupTables4.GetString(393196338)
            End If

        End Sub

    End Class
End Namespace
