' Copies report header settings from FormValues onto named fields of ExportReport2, looking up
' every field key and every comparison value with a numeric GetString or GetText call instead of
' literal text. One step builds a combined caption from PICK1 and PICK2. Six more steps each take
' one numbered group of HEADERTEXT, FONTTEXT, SIZETEXT and STYLETEXT and apply it only when
' REPORTTYPE matches that step's own lookup value. The steps run in a fixed order within one call.
' They only set text, font name and size and switch style flags on, so a flag left on by an
' earlier call stays on.
Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits Form

        ''' <summary>
        ''' Takes no arguments and returns nothing. It reads FormValues and writes
        ''' ExportReport2.Fields, so FormValues must already hold the chosen report type and header
        ''' settings before this runs.
        ''' </summary>
        Private Sub ApplyExportReport2Fields()
            ' The caption is joined as lookup text, PICK1.Text, lookup text, PICK2.Text. For
            ' example, with PICK1.Text "3" and PICK2.Text "7" the result is the first lookup text,
            ' then "3", then the second lookup text, then "7". Nothing changes when REPORTTYPE
            ' does not match.
            If FormValues.REPORTTYPE = LookupTables4.GetString(393197333) Then
                ExportReport2.Fields(StringTable.GetString(393197115)).Text = StringTable.GetString(393197104) & FormValues.PICK1.Text & LookupTables7.GetString(393197099) & FormValues.PICK2.Text
            End If

            ' The guard uses And, not AndAlso, so all four comparisons and their lookups run every
            ' time, even when REPORTTYPE does not match. The group is skipped as a whole, style
            ' included, if any one of the header, font or size texts equals its lookup value.
            If Not (FormValues.HEADERTEXT1 = LookupTables7.GetString(393197369)) And Not (FormValues.FONTTEXT1 = LookupTables6.GetString(393197354)) And Not (FormValues.SIZETEXT1 = StringTable.GetString(393197363)) And FormValues.REPORTTYPE = LookupTables3.GetString(393197334) Then
                ' Text, font name and size each go to a field picked by its own lookup key.
                ' Whether they reach the same field depends only on what those lookups return.
                ExportReport2.Fields(StringTables.GetString(1577520932)).Text = FormValues.HEADERTEXT1
                ExportReport2.Fields(LookupTables7.GetString(393197096)).Font.Name = FormValues.FONTTEXT1
                ' CSng parses SIZETEXT1 with the current culture. Empty or non-numeric text such
                ' as "abc" throws InvalidCastException and ends the method. The header text and
                ' font name set just above stay applied, and later groups are not reached.
                ExportReport2.Fields(LookupTables5.GetString(393197540)).Font.Size = CSng(FormValues.SIZETEXT1)
                ' The six style tests are separate Ifs, not ElseIf, so every test runs. If two
                ' lookups return the same text as STYLETEXT1, both blocks apply and their flags
                ' add up. If STYLETEXT1 matches none, only text, font and size change.
                If FormValues.STYLETEXT1 = Lexicon.GetString(393197107) Then
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                End If
                ' This combination sets two flags, each on a field named by its own key rather
                ' than one shared field.
                If FormValues.STYLETEXT1 = StringTable.GetString(393197111) Then
                    ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                    ExportReport2.Fields(StringTable.GetString(393197115)).Font.Italic = True
                End If
                If FormValues.STYLETEXT1 = Lexicon.GetString(393197106) Then
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                    ExportReport2.Fields(Lexicon.GetString(393197105)).Font.Underline = True
                End If
                ' This combination sets three flags, each on a field named by a separate key.
                If FormValues.STYLETEXT1 = LookupTables4.GetString(393197508) Then
                    ExportReport2.Fields(StringTable.GetString(393197115)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Underline = True
                End If
                ' The single-flag blocks below add one flag and clear none. A bold flag set
                ' earlier on the same field stays set.
                If FormValues.STYLETEXT1 = StringTable.GetString(393197110) Then
                    ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Italic = True
                End If
                If FormValues.STYLETEXT1 = StringTables.GetString(1577520928) Then
                    ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
                End If
            End If

            ' The second group repeats the first group's pattern with the HEADERTEXT2 group of
            ' values and its own REPORTTYPE lookup. Whether more than one group can run in one
            ' call depends only on whether these REPORTTYPE lookups return equal text.
            If Not (FormValues.HEADERTEXT2 = LookupTables.GetString(393197369)) And Not (FormValues.FONTTEXT2 = StringTable.GetString(393197363)) And Not (FormValues.SIZETEXT2 = LookupTables3.GetString(393197369)) And FormValues.REPORTTYPE = Lexicon.GetString(393197401) Then
                ExportReport2.Fields(LookupTables6.GetString(393197535)).Text = FormValues.HEADERTEXT2
                ExportReport2.Fields(LookupTables.GetString(393197118)).Font.Name = FormValues.FONTTEXT2
                ' As in the first group, SIZETEXT2 must parse as a number or CSng throws and the
                ' remaining groups are not applied.
                ExportReport2.Fields(StringTables.GetString(1577520929)).Font.Size = CSng(FormValues.SIZETEXT2)
                ' LookupTables2 is read through GetText, not GetString. The comparison is still a
                ' plain string equality against STYLETEXT2.
                If FormValues.STYLETEXT2 = LookupTables2.GetText(393197504) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                End If
                If FormValues.STYLETEXT2 = LookupTables3.GetString(393197508) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                    ExportReport2.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                End If
                If FormValues.STYLETEXT2 = LookupTables2.GetText(393197511) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                    ExportReport2.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
                End If
                ' Three flags are set here, with underline going to the same key that receives
                ' HEADERTEXT2 above.
                If FormValues.STYLETEXT2 = LookupTables7.GetString(393197095) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
                End If
                If FormValues.STYLETEXT2 = LookupTables3.GetString(393197114) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
                End If
                If FormValues.STYLETEXT2 = LookupTables6.GetString(393197534) Then
                    ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
                End If
            End If

            ' The third group follows the same shape, keyed by HEADERTEXT3, FONTTEXT3, SIZETEXT3
            ' and STYLETEXT3. All four guard comparisons still run because of And.
            If Not (FormValues.HEADERTEXT3 = LookupTables5.GetString(393197341)) And Not (FormValues.FONTTEXT3 = LookupTables3.GetString(393197369)) And Not (FormValues.SIZETEXT3 = Lexicon.GetString(393197374)) And FormValues.REPORTTYPE = LookupTables2.GetText(393197337) Then
                ExportReport2.Fields(StringTable.GetString(393197109)).Text = FormValues.HEADERTEXT3
                ExportReport2.Fields(LookupTables5.GetString(393197523)).Font.Name = FormValues.FONTTEXT3
                ' An empty or non-numeric SIZETEXT3 throws here. By then the first two groups have
                ' already been written to ExportReport2.
                ExportReport2.Fields(LookupTables6.GetString(393197533)).Font.Size = CSng(FormValues.SIZETEXT3)
                If FormValues.STYLETEXT3 = LookupTables4.GetString(393197115) Then
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Bold = True
                End If
                ' This two-flag block targets keys from StringTables and Lexicon rather than the
                ' header key used by the bold-only block.
                If FormValues.STYLETEXT3 = Lexicon.GetString(393197104) Then
                    ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                    ExportReport2.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                End If
                If FormValues.STYLETEXT3 = LookupTables4.GetString(393197114) Then
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
                End If
                If FormValues.STYLETEXT3 = LookupTables.GetString(393197117) Then
                    ExportReport2.Fields(Lexicon.GetString(393197111)).Font.Bold = True
                    ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Italic = True
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Underline = True
                End If
                If FormValues.STYLETEXT3 = Lexicon.GetString(393197110) Then
                    ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Italic = True
                End If
                If FormValues.STYLETEXT3 = StringTable.GetString(393197108) Then
                    ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Underline = True
                End If
            End If

            ' The fourth group applies the HEADERTEXT4 group of values. The method holds no state
            ' of its own between groups, so earlier groups do not affect this guard.
            If Not (FormValues.HEADERTEXT4 = StringTables.GetString(1577521140)) And Not (FormValues.FONTTEXT4 = Lexicon.GetString(393197374)) And Not (FormValues.SIZETEXT4 = LookupTables2.GetText(393197357)) And FormValues.REPORTTYPE = LookupTables4.GetString(393197418) Then
                ExportReport2.Fields(LookupTables3.GetString(393197113)).Text = FormValues.HEADERTEXT4
                ExportReport2.Fields(StringTables.GetString(1577520931)).Font.Name = FormValues.FONTTEXT4
                ' CSng converts SIZETEXT4. The size field key comes from StringTable while the
                ' name field key comes from StringTables, so they may address different fields.
                ExportReport2.Fields(StringTable.GetString(393197099)).Font.Size = CSng(FormValues.SIZETEXT4)
                If FormValues.STYLETEXT4 = LookupTables7.GetString(393197093) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                End If
                If FormValues.STYLETEXT4 = LookupTables2.GetText(393197509) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                    ExportReport2.Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                End If
                If FormValues.STYLETEXT4 = LookupTables7.GetString(393197092) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
                End If
                ' This is the three-flag combination for group four. Italic and underline go to
                ' keys that may differ from the header text key.
                If FormValues.STYLETEXT4 = LookupTables5.GetString(393197522) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197508)).Font.Bold = True
                    ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
                End If
                If FormValues.STYLETEXT4 = LookupTables2.GetText(393197115) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
                End If
                If FormValues.STYLETEXT4 = LookupTables3.GetString(393197112) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
                End If
            End If

            ' The fifth group uses HEADERTEXT5 through STYLETEXT5 and its own REPORTTYPE lookup.
            ' Each header, font and size text must differ from its own lookup value.
            If Not (FormValues.HEADERTEXT5 = LookupTables6.GetString(393197354)) And Not (FormValues.FONTTEXT5 = LookupTables2.GetText(393197357)) And Not (FormValues.SIZETEXT5 = LookupTables4.GetString(393197363)) And FormValues.REPORTTYPE = LookupTables7.GetString(393197412) Then
                ExportReport2.Fields(Lexicon.GetString(393197109)).Text = FormValues.HEADERTEXT5
                ExportReport2.Fields(LookupTables6.GetString(393197523)).Font.Name = FormValues.FONTTEXT5
                ' A failed CSng here leaves groups one to four applied and stops before group six.
                ExportReport2.Fields(LookupTables3.GetString(393197119)).Font.Size = CSng(FormValues.SIZETEXT5)
                If FormValues.STYLETEXT5 = LookupTables.GetString(393197107) Then
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                End If
                If FormValues.STYLETEXT5 = LookupTables4.GetString(393197112) Then
                    ExportReport2.Fields(StringTable.GetString(393197098)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                End If
                If FormValues.STYLETEXT5 = LookupTables.GetString(393197106) Then
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                    ExportReport2.Fields(LookupTables.GetString(393197105)).Font.Underline = True
                End If
                ' Both keys in this block come from StringTables. Underline lands on the field
                ' that received HEADERTEXT5.
                If FormValues.STYLETEXT5 = StringTables.GetString(1577520940) Then
                    ExportReport2.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
                    ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Italic = True
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Underline = True
                End If
                If FormValues.STYLETEXT5 = LookupTables4.GetString(393197118) Then
                    ExportReport2.Fields(StringTable.GetString(393197098)).Font.Italic = True
                End If
                If FormValues.STYLETEXT5 = Lexicon.GetString(393197108) Then
                    ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Underline = True
                End If
            End If

            ' The sixth and last group applies HEADERTEXT6 through STYLETEXT6. After it the method
            ' ends with no further checks or reset of fields.
            If Not (FormValues.HEADERTEXT6 = StringTable.GetString(393197363)) And Not (FormValues.FONTTEXT6 = LookupTables4.GetString(393197363)) And Not (FormValues.SIZETEXT6 = LookupTables7.GetString(393197369)) And FormValues.REPORTTYPE = LookupTables.GetString(393197322) Then
                ExportReport2.Fields(LookupTables2.GetText(393197114)).Text = FormValues.HEADERTEXT6
                ExportReport2.Fields(StringTable.GetString(393197097)).Font.Name = FormValues.FONTTEXT6
                ' SIZETEXT6 must parse as a Single. Otherwise the exception leaves every earlier
                ' group already applied.
                ExportReport2.Fields(Lexicon.GetString(393197099)).Font.Size = CSng(FormValues.SIZETEXT6)
                If FormValues.STYLETEXT6 = LookupTables5.GetString(393197520) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                End If
                If FormValues.STYLETEXT6 = LookupTables7.GetString(393197082) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                End If
                If FormValues.STYLETEXT6 = LookupTables5.GetString(393197527) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                    ExportReport2.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
                End If
                ' This three-flag block sets bold, italic and underline on three separately
                ' looked-up keys. Underline goes to the field holding HEADERTEXT6.
                If FormValues.STYLETEXT6 = LookupTables6.GetString(393197522) Then
                    ExportReport2.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
                    ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Underline = True
                End If
                If FormValues.STYLETEXT6 = LookupTables7.GetString(393197080) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
                End If
                ' This last test can still match even if an earlier style block matched, because
                ' each style test is independent.
                If FormValues.STYLETEXT6 = LookupTables2.GetText(393197113) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
                End If
            End If
        End Sub
    End Class
End Namespace
