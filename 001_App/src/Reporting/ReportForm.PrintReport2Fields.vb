' Copies header text, font name, font size and style flags from FormValues into named fields of
' PrintReport2. Every field key and every comparison value is fetched at run time from the
' GetString or GetText methods of the lookup classes. ApplyPrintReport2Fields runs one optional
' block that builds a caption from PICK1 and PICK2, then six blocks of the same shape, each
' reading its own HEADERTEXTn, FONTTEXTn, SIZETEXTn and STYLETEXTn. FormValues is only read here,
' and PrintReport2.Fields is only written.
Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Takes no arguments and returns nothing; all of its effect lands on PrintReport2.Fields.
        ''' The blocks run top to bottom and do not depend on one another, so if two blocks resolve
        ''' to the same field key, the later block's write wins.
        ''' </summary>
        Private Sub ApplyPrintReport2Fields()
            ' Runs only when REPORTTYPE equals the string returned by
            ' LookupTables3.GetString(393197323). This test is separate from the six header
            ' blocks, so this caption can be set whether or not any of them runs.
            If FormValues.REPORTTYPE = LookupTables3.GetString(393197323) Then
                ' Builds the caption by concatenating four parts in order: a lookup prefix,
                ' PICK1.Text, a lookup separator, then PICK2.Text. With prefix P, separator S, and
                ' pick texts "Jan" and "Mar", the field text becomes P & "Jan" & S & "Mar".
                PrintReport2.Fields(LookupTables5.GetString(393197540)).Text = LookupTables5.GetString(393197525) & FormValues.PICK1.Text & Lexicon.GetString(393197114) & FormValues.PICK2.Text
            End If

            ' The four comparisons are joined with And rather than AndAlso, so every comparison
            ' and every lookup call is evaluated even after one is already False. The block runs
            ' only when the header, font and size texts each differ from their lookup string and
            ' REPORTTYPE matches this block's string.
            If FormValues.HEADERTEXT1 <> Lexicon.GetString(393197374) And FormValues.FONTTEXT1 <> LookupTables.GetString(393197369) And FormValues.SIZETEXT1 <> LookupTables5.GetString(393197341) And FormValues.REPORTTYPE = StringTables.GetString(1577521144) Then
                ' Text, Font.Name and Font.Size are addressed through different lookup keys, so
                ' they may land on different fields; change any key on its own only with that in
                ' mind.
                PrintReport2.Fields(LookupTables7.GetString(393197096)).Text = FormValues.HEADERTEXT1
                PrintReport2.Fields(Lexicon.GetString(393197105)).Font.Name = FormValues.FONTTEXT1
                ' CSng converts SIZETEXT1 to Single using the current culture, so "12" becomes
                ' 12.0. Text that cannot be converted throws InvalidCastException, which ends the
                ' sub and leaves every later block unapplied.
                PrintReport2.Fields(LookupTables4.GetString(393197516)).Font.Size = CSng(FormValues.SIZETEXT1)
                ' The six style tests are separate If statements, not ElseIf, so each one is
                ' checked. A STYLETEXT1 matching none of the strings leaves the fonts as they
                ' were.
                If FormValues.STYLETEXT1 = LookupTables6.GetString(393197520) Then
                    PrintReport2.Fields(LookupTables7.GetString(393197096)).Font.Bold = True
                End If
                ' This method only ever sets flags to True and never sets one back to False, so
                ' any flag already set on a field stays set whatever STYLETEXT1 holds.
                If FormValues.STYLETEXT1 = LookupTables5.GetString(393197524) Then
                    PrintReport2.Fields(LookupTables2.GetText(393197112)).Font.Bold = True
                    PrintReport2.Fields(LookupTables5.GetString(393197540)).Font.Italic = True
                End If
                If FormValues.STYLETEXT1 = LookupTables6.GetString(393197527) Then
                    PrintReport2.Fields(LookupTables7.GetString(393197096)).Font.Bold = True
                    PrintReport2.Fields(LookupTables6.GetString(393197546)).Font.Underline = True
                End If
                ' This case sets bold, italic and underline, but each goes to the field named by
                ' its own key rather than all three to one field.
                If FormValues.STYLETEXT1 = LookupTables3.GetString(393197117) Then
                    PrintReport2.Fields(LookupTables5.GetString(393197540)).Font.Bold = True
                    PrintReport2.Fields(LookupTables3.GetString(393197507)).Font.Italic = True
                    PrintReport2.Fields(LookupTables7.GetString(393197096)).Font.Underline = True
                End If
                If FormValues.STYLETEXT1 = LookupTables5.GetString(393197515) Then
                    PrintReport2.Fields(LookupTables2.GetText(393197112)).Font.Italic = True
                End If
                ' This is the last style test for slot 1. If STYLETEXT1 also matched an earlier
                ' string, both sets of flags are applied.
                If FormValues.STYLETEXT1 = LookupTables7.GetString(393197087) Then
                    PrintReport2.Fields(LookupTables3.GetString(393197507)).Font.Underline = True
                End If
            End If

            ' Same shape as the slot-1 block, reading the slot-2 values and comparing REPORTTYPE
            ' with a different lookup string. Whether this block can run together with block 1
            ' depends only on what those lookups return.
            If FormValues.HEADERTEXT2 <> LookupTables2.GetText(393197357) And FormValues.FONTTEXT2 <> LookupTables5.GetString(393197341) And FormValues.SIZETEXT2 <> StringTables.GetString(1577521140) And FormValues.REPORTTYPE = LookupTables6.GetString(393197430) Then
                PrintReport2.Fields(LookupTables.GetString(393197118)).Text = FormValues.HEADERTEXT2
                PrintReport2.Fields(LookupTables2.GetText(393197510)).Font.Name = FormValues.FONTTEXT2
                ' The same CSng rule applies: a non-numeric SIZETEXT2 throws here, after the
                ' slot-2 text and font name have already been written.
                PrintReport2.Fields(LookupTables7.GetString(393197094)).Font.Size = CSng(FormValues.SIZETEXT2)
                If FormValues.STYLETEXT2 = StringTable.GetString(393197096) Then
                    PrintReport2.Fields(LookupTables.GetString(393197118)).Font.Bold = True
                End If
                ' For example, if STYLETEXT2 equals StringTables.GetString(1577520942), the field
                ' keyed by LookupTables4.GetString(393197117) becomes bold and the one keyed by
                ' StringTables.GetString(1577520929) becomes italic. No other test in this block
                ' changes the fonts unless STYLETEXT2 also equals that test's string.
                If FormValues.STYLETEXT2 = StringTables.GetString(1577520942) Then
                    PrintReport2.Fields(LookupTables4.GetString(393197117)).Font.Bold = True
                    PrintReport2.Fields(StringTables.GetString(1577520929)).Font.Italic = True
                End If
                If FormValues.STYLETEXT2 = StringTable.GetString(393197103) Then
                    PrintReport2.Fields(LookupTables.GetString(393197118)).Font.Bold = True
                    PrintReport2.Fields(StringTable.GetString(393197102)).Font.Underline = True
                End If
                ' The three-flag case for slot 2 writes to three keys. One of them,
                ' LookupTables.GetString(393197118), is also the key that received HEADERTEXT2.
                If FormValues.STYLETEXT2 = Lexicon.GetString(393197098) Then
                    PrintReport2.Fields(StringTables.GetString(1577520929)).Font.Bold = True
                    PrintReport2.Fields(Lexicon.GetString(393197097)).Font.Italic = True
                    PrintReport2.Fields(LookupTables.GetString(393197118)).Font.Underline = True
                End If
                If FormValues.STYLETEXT2 = StringTables.GetString(1577520943) Then
                    PrintReport2.Fields(LookupTables4.GetString(393197117)).Font.Italic = True
                End If
                If FormValues.STYLETEXT2 = LookupTables.GetString(393197104) Then
                    PrintReport2.Fields(Lexicon.GetString(393197097)).Font.Underline = True
                End If
            End If

            ' Slot 3 follows the same pattern. Its gate needs HEADERTEXT3, FONTTEXT3 and SIZETEXT3
            ' to differ from their lookup strings and REPORTTYPE to equal
            ' StringTable.GetString(393197437).
            If FormValues.HEADERTEXT3 <> LookupTables4.GetString(393197363) And FormValues.FONTTEXT3 <> StringTables.GetString(1577521140) And FormValues.SIZETEXT3 <> LookupTables6.GetString(393197354) And FormValues.REPORTTYPE = StringTable.GetString(393197437) Then
                PrintReport2.Fields(LookupTables5.GetString(393197523)).Text = FormValues.HEADERTEXT3
                PrintReport2.Fields(LookupTables4.GetString(393197113)).Font.Name = FormValues.FONTTEXT3
                ' Converting SIZETEXT3 can throw, which would stop slots 4 to 6 from being
                ' applied.
                PrintReport2.Fields(LookupTables.GetString(393197116)).Font.Size = CSng(FormValues.SIZETEXT3)
                If FormValues.STYLETEXT3 = LookupTables3.GetString(393197116) Then
                    PrintReport2.Fields(LookupTables5.GetString(393197523)).Font.Bold = True
                End If
                If FormValues.STYLETEXT3 = LookupTables6.GetString(393197526) Then
                    PrintReport2.Fields(LookupTables7.GetString(393197086)).Font.Bold = True
                    PrintReport2.Fields(LookupTables6.GetString(393197533)).Font.Italic = True
                End If
                If FormValues.STYLETEXT3 = LookupTables3.GetString(393197107) Then
                    PrintReport2.Fields(LookupTables5.GetString(393197523)).Font.Bold = True
                    PrintReport2.Fields(LookupTables3.GetString(393197106)).Font.Underline = True
                End If
                ' Bold goes to the field keyed by LookupTables6.GetString(393197533), italic to
                ' the one keyed by LookupTables2.GetText(393197118), and underline to the field
                ' that received HEADERTEXT3.
                If FormValues.STYLETEXT3 = LookupTables2.GetText(393197119) Then
                    PrintReport2.Fields(LookupTables6.GetString(393197533)).Font.Bold = True
                    PrintReport2.Fields(LookupTables2.GetText(393197118)).Font.Italic = True
                    PrintReport2.Fields(LookupTables5.GetString(393197523)).Font.Underline = True
                End If
                If FormValues.STYLETEXT3 = LookupTables6.GetString(393197525) Then
                    PrintReport2.Fields(LookupTables7.GetString(393197086)).Font.Italic = True
                End If
                If FormValues.STYLETEXT3 = LookupTables5.GetString(393197514) Then
                    PrintReport2.Fields(LookupTables2.GetText(393197118)).Font.Underline = True
                End If
            End If

            ' Slot 4 reads HEADERTEXT4, FONTTEXT4, SIZETEXT4 and STYLETEXT4. Its REPORTTYPE test
            ' uses LookupTables3.GetString(393197334).
            If FormValues.HEADERTEXT4 <> LookupTables7.GetString(393197369) And FormValues.FONTTEXT4 <> LookupTables6.GetString(393197354) And FormValues.SIZETEXT4 <> StringTable.GetString(393197363) And FormValues.REPORTTYPE = LookupTables3.GetString(393197334) Then
                PrintReport2.Fields(StringTables.GetString(1577520931)).Text = FormValues.HEADERTEXT4
                PrintReport2.Fields(LookupTables7.GetString(393197083)).Font.Name = FormValues.FONTTEXT4
                ' A non-numeric SIZETEXT4 throws here, after slot 4's text and font name are
                ' already set.
                PrintReport2.Fields(LookupTables5.GetString(393197521)).Font.Size = CSng(FormValues.SIZETEXT4)
                If FormValues.STYLETEXT4 = Lexicon.GetString(393197107) Then
                    PrintReport2.Fields(StringTables.GetString(1577520931)).Font.Bold = True
                End If
                If FormValues.STYLETEXT4 = StringTable.GetString(393197111) Then
                    PrintReport2.Fields(LookupTables.GetString(393197111)).Font.Bold = True
                    PrintReport2.Fields(StringTable.GetString(393197099)).Font.Italic = True
                End If
                If FormValues.STYLETEXT4 = Lexicon.GetString(393197106) Then
                    PrintReport2.Fields(StringTables.GetString(1577520931)).Font.Bold = True
                    PrintReport2.Fields(Lexicon.GetString(393197096)).Font.Underline = True
                End If
                ' As in the other slots, matching this string sets all three flags, spread across
                ' three keyed fields.
                If FormValues.STYLETEXT4 = LookupTables4.GetString(393197508) Then
                    PrintReport2.Fields(StringTable.GetString(393197099)).Font.Bold = True
                    PrintReport2.Fields(LookupTables4.GetString(393197116)).Font.Italic = True
                    PrintReport2.Fields(StringTables.GetString(1577520931)).Font.Underline = True
                End If
                If FormValues.STYLETEXT4 = StringTable.GetString(393197110) Then
                    PrintReport2.Fields(LookupTables.GetString(393197111)).Font.Italic = True
                End If
                If FormValues.STYLETEXT4 = StringTables.GetString(1577520928) Then
                    PrintReport2.Fields(LookupTables4.GetString(393197116)).Font.Underline = True
                End If
            End If

            ' Slot 5 is gated on HEADERTEXT5, FONTTEXT5 and SIZETEXT5 differing from their lookup
            ' strings and REPORTTYPE equalling Lexicon.GetString(393197401).
            If FormValues.HEADERTEXT5 <> LookupTables.GetString(393197369) And FormValues.FONTTEXT5 <> StringTable.GetString(393197363) And FormValues.SIZETEXT5 <> LookupTables3.GetString(393197369) And FormValues.REPORTTYPE = Lexicon.GetString(393197401) Then
                PrintReport2.Fields(LookupTables6.GetString(393197523)).Text = FormValues.HEADERTEXT5
                PrintReport2.Fields(LookupTables.GetString(393197105)).Font.Name = FormValues.FONTTEXT5
                ' Converting SIZETEXT5 can throw, which would leave slot 6 unapplied.
                PrintReport2.Fields(StringTables.GetString(1577520941)).Font.Size = CSng(FormValues.SIZETEXT5)
                If FormValues.STYLETEXT5 = LookupTables2.GetText(393197504) Then
                    PrintReport2.Fields(LookupTables6.GetString(393197523)).Font.Bold = True
                End If
                If FormValues.STYLETEXT5 = LookupTables3.GetString(393197508) Then
                    PrintReport2.Fields(LookupTables5.GetString(393197513)).Font.Bold = True
                    PrintReport2.Fields(LookupTables3.GetString(393197119)).Font.Italic = True
                End If
                If FormValues.STYLETEXT5 = LookupTables2.GetText(393197511) Then
                    PrintReport2.Fields(LookupTables6.GetString(393197523)).Font.Bold = True
                    PrintReport2.Fields(LookupTables2.GetText(393197117)).Font.Underline = True
                End If
                ' Bold, italic and underline go to three different keys. The underline goes to
                ' LookupTables6.GetString(393197523), the field that received HEADERTEXT5.
                If FormValues.STYLETEXT5 = LookupTables7.GetString(393197095) Then
                    PrintReport2.Fields(LookupTables3.GetString(393197119)).Font.Bold = True
                    PrintReport2.Fields(LookupTables7.GetString(393197085)).Font.Italic = True
                    PrintReport2.Fields(LookupTables6.GetString(393197523)).Font.Underline = True
                End If
                If FormValues.STYLETEXT5 = LookupTables3.GetString(393197114) Then
                    PrintReport2.Fields(LookupTables5.GetString(393197513)).Font.Italic = True
                End If
                If FormValues.STYLETEXT5 = LookupTables6.GetString(393197534) Then
                    PrintReport2.Fields(LookupTables7.GetString(393197085)).Font.Underline = True
                End If
            End If

            ' Slot 6 is the final block. A failure anywhere above it means none of its settings
            ' are written.
            If FormValues.HEADERTEXT6 <> LookupTables5.GetString(393197341) And FormValues.FONTTEXT6 <> LookupTables3.GetString(393197369) And FormValues.SIZETEXT6 <> Lexicon.GetString(393197374) And FormValues.REPORTTYPE = LookupTables2.GetText(393197337) Then
                PrintReport2.Fields(StringTable.GetString(393197097)).Text = FormValues.HEADERTEXT6
                PrintReport2.Fields(LookupTables5.GetString(393197526)).Font.Name = FormValues.FONTTEXT6
                ' SIZETEXT6 is converted with CSng like the other slots; a value that cannot be
                ' converted throws and ends the sub.
                PrintReport2.Fields(LookupTables6.GetString(393197521)).Font.Size = CSng(FormValues.SIZETEXT6)
                If FormValues.STYLETEXT6 = LookupTables4.GetString(393197115) Then
                    PrintReport2.Fields(StringTable.GetString(393197097)).Font.Bold = True
                End If
                If FormValues.STYLETEXT6 = Lexicon.GetString(393197104) Then
                    PrintReport2.Fields(StringTables.GetString(1577520936)).Font.Bold = True
                    PrintReport2.Fields(Lexicon.GetString(393197099)).Font.Italic = True
                End If
                If FormValues.STYLETEXT6 = LookupTables4.GetString(393197114) Then
                    PrintReport2.Fields(StringTable.GetString(393197097)).Font.Bold = True
                    PrintReport2.Fields(LookupTables4.GetString(393197107)).Font.Underline = True
                End If
                ' The three-flag case for slot 6 underlines the field keyed by
                ' StringTable.GetString(393197097), the one that received HEADERTEXT6.
                If FormValues.STYLETEXT6 = LookupTables.GetString(393197117) Then
                    PrintReport2.Fields(Lexicon.GetString(393197099)).Font.Bold = True
                    PrintReport2.Fields(LookupTables.GetString(393197110)).Font.Italic = True
                    PrintReport2.Fields(StringTable.GetString(393197097)).Font.Underline = True
                End If
                If FormValues.STYLETEXT6 = Lexicon.GetString(393197110) Then
                    PrintReport2.Fields(StringTables.GetString(1577520936)).Font.Italic = True
                End If
                ' This is the last write in the sub. It only sets underline, and only when
                ' STYLETEXT6 equals StringTable.GetString(393197108).
                If FormValues.STYLETEXT6 = StringTable.GetString(393197108) Then
                    PrintReport2.Fields(LookupTables.GetString(393197110)).Font.Underline = True
                End If
            End If
        End Sub

    End Class
End Namespace
