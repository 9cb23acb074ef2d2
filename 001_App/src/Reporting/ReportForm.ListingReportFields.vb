' Applies the user's report settings from FormValues to the fields of the report returned by
' ListingReport(). It does this for six numbered header slots, each with its own text, font, size
' and style values. Every key and comparison value comes from a lookup call on a numeric id rather
' than a literal, so which field a step touches depends on what those lookups return. A slot is
' applied only when its three inputs differ from their lookup values and REPORTTYPE matches that
' slot's lookup value. Settings are written directly into the shared report field objects.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs as one pass over six nearly identical blocks, in slot order from 1 to 6. Each block
    ''' tests REPORTTYPE again on its own, so a later slot can overwrite text or font properties
    ''' that an earlier slot set whenever the looked-up field keys resolve to the same field.
    ''' Nothing is returned, and this method never sets a flag back to False. A field therefore
    ''' keeps any Bold, Italic or Underline setting it already had.
    ''' </summary>
    Private Sub ApplyListingReportFields()
        ' This step is independent of the six slots and runs before them. It writes a fixed
        ' looked-up text into one field whenever REPORTTYPE equals the first lookup value.
        If FormValues.REPORTTYPE = StringTable.GetString(393197321) Then
            ListingReport().Fields(LookupTables.GetString(393197505)).Text = LookupTables.GetString(393197089)
        End If

        ' Gate for slot 1. VB's And is not short-circuiting, so every lookup on this line runs
        ' even when an earlier comparison is already False. Each sentinel comes from a different
        ' lookup table, although the ids match, so the three values need not be equal.
        If FormValues.HEADERTEXT1 <> LookupTables3.GetString(393197369) And FormValues.FONTTEXT1 <> LookupTables7.GetString(393197369) And FormValues.SIZETEXT1 <> LookupTables.GetString(393197369) And FormValues.REPORTTYPE = LookupTables5.GetString(393197333) Then
            ' The header text is copied verbatim from FormValues, with no trimming or validation.
            ListingReport().Fields(LookupTables4.GetString(393197516)).Text = FormValues.HEADERTEXT1
            ListingReport().Fields(LookupTables3.GetString(393197507)).Font.Name = FormValues.FONTTEXT1
            ' CSng parses the size text with the current culture. For example, "10.5" becomes
            ' 10.5F where the decimal separator is a period. Text that cannot be converted raises
            ' InvalidCastException and stops the whole method, leaving earlier slots applied and
            ' later ones untouched.
            ListingReport().Fields(LookupTables2.GetText(393197112)).Font.Size = CSng(FormValues.SIZETEXT1)
            ' The six style tests are separate If statements, not ElseIf. Each is checked against
            ' STYLETEXT1 on its own, so if two lookups return the same string, both branches apply
            ' their flags.
            If FormValues.STYLETEXT1 = StringTables.GetString(1577520937) Then
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Bold = True
            End If
            If FormValues.STYLETEXT1 = LookupTables.GetString(393197109) Then
                ListingReport().Fields(Lexicon.GetString(393197105)).Font.Bold = True
                ListingReport().Fields(LookupTables.GetString(393197505)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = StringTables.GetString(1577520938) Then
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                ListingReport().Fields(StringTables.GetString(1577520932)).Font.Underline = True
            End If
            If FormValues.STYLETEXT1 = StringTable.GetString(393197101) Then
                ListingReport().Fields(LookupTables.GetString(393197505)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197115)).Font.Italic = True
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Underline = True
            End If
            ' The single-flag branches set one property and leave the field's other style flags as
            ' they were.
            If FormValues.STYLETEXT1 = LookupTables.GetString(393197108) Then
                ListingReport().Fields(Lexicon.GetString(393197105)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables4.GetString(393197105) Then
                ListingReport().Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
        End If

        ' Slot 2 uses the same gate pattern, with its own sentinel ids and its own REPORTTYPE
        ' value. It runs whether or not slot 1 matched.
        If FormValues.HEADERTEXT2 <> Lexicon.GetString(393197374) And FormValues.FONTTEXT2 <> LookupTables.GetString(393197369) And FormValues.SIZETEXT2 <> LookupTables5.GetString(393197341) And FormValues.REPORTTYPE = StringTables.GetString(1577521144) Then
            ListingReport().Fields(LookupTables7.GetString(393197094)).Text = FormValues.HEADERTEXT2
            ListingReport().Fields(Lexicon.GetString(393197097)).Font.Name = FormValues.FONTTEXT2
            ' The same CSng conversion and failure behaviour as slot 1 applies, here to SIZETEXT2.
            ListingReport().Fields(LookupTables4.GetString(393197117)).Font.Size = CSng(FormValues.SIZETEXT2)
            ' The slot 2 style tests follow the slot 1 layout: one flag on the header field, then
            ' combined styles spread over several looked-up keys.
            If FormValues.STYLETEXT2 = LookupTables6.GetString(393197520) Then
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = LookupTables5.GetString(393197524) Then
                ListingReport().Fields(LookupTables2.GetText(393197510)).Font.Bold = True
                ListingReport().Fields(LookupTables5.GetString(393197532)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables6.GetString(393197527) Then
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                ListingReport().Fields(LookupTables6.GetString(393197535)).Font.Underline = True
            End If
            ' Three flags are set on three separately looked-up keys. The underline goes to the
            ' key that received HEADERTEXT2.
            If FormValues.STYLETEXT2 = LookupTables3.GetString(393197117) Then
                ListingReport().Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables5.GetString(393197515) Then
                ListingReport().Fields(LookupTables2.GetText(393197510)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables7.GetString(393197087) Then
                ListingReport().Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
        End If

        ' Slot 3 gate. All four comparisons must hold, so a slot whose header, font or size equals
        ' its sentinel is skipped entirely, including its style.
        If FormValues.HEADERTEXT3 <> LookupTables2.GetText(393197357) And FormValues.FONTTEXT3 <> LookupTables5.GetString(393197341) And FormValues.SIZETEXT3 <> StringTables.GetString(1577521140) And FormValues.REPORTTYPE = LookupTables6.GetString(393197430) Then
            ListingReport().Fields(LookupTables.GetString(393197116)).Text = FormValues.HEADERTEXT3
            ListingReport().Fields(LookupTables2.GetText(393197118)).Font.Name = FormValues.FONTTEXT3
            ' Conversion of SIZETEXT3 follows the same culture-dependent CSng rules, and
            ' unconvertible text throws here.
            ListingReport().Fields(LookupTables7.GetString(393197086)).Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = StringTable.GetString(393197096) Then
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = StringTables.GetString(1577520942) Then
                ListingReport().Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                ListingReport().Fields(StringTables.GetString(1577520930)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = StringTable.GetString(393197103) Then
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197109)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = Lexicon.GetString(393197098) Then
                ListingReport().Fields(StringTables.GetString(1577520930)).Font.Bold = True
                ListingReport().Fields(Lexicon.GetString(393197111)).Font.Italic = True
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = StringTables.GetString(1577520943) Then
                ListingReport().Fields(LookupTables4.GetString(393197113)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables.GetString(393197104) Then
                ListingReport().Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
        End If

        ' Slot 4 gate, using its own sentinel and report-type lookups. The same And evaluation of
        ' every operand applies.
        If FormValues.HEADERTEXT4 <> LookupTables4.GetString(393197363) And FormValues.FONTTEXT4 <> StringTables.GetString(1577521140) And FormValues.SIZETEXT4 <> LookupTables6.GetString(393197354) And FormValues.REPORTTYPE = StringTable.GetString(393197437) Then
            ListingReport().Fields(LookupTables5.GetString(393197521)).Text = FormValues.HEADERTEXT4
            ListingReport().Fields(LookupTables4.GetString(393197116)).Font.Name = FormValues.FONTTEXT4
            ListingReport().Fields(LookupTables.GetString(393197111)).Font.Size = CSng(FormValues.SIZETEXT4)
            If FormValues.STYLETEXT4 = LookupTables3.GetString(393197116) Then
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = LookupTables6.GetString(393197526) Then
                ListingReport().Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                ListingReport().Fields(LookupTables6.GetString(393197532)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables3.GetString(393197107) Then
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197113)).Font.Underline = True
            End If
            ' The combined three-flag style for slot 4 ends with underline on the field that
            ' received HEADERTEXT4.
            If FormValues.STYLETEXT4 = LookupTables2.GetText(393197119) Then
                ListingReport().Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                ListingReport().Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables6.GetString(393197525) Then
                ListingReport().Fields(LookupTables7.GetString(393197083)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables5.GetString(393197514) Then
                ListingReport().Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
        End If

        ' Slot 5 gate. Like every slot, it is checked in sequence and never stops the later slots
        ' from running.
        If FormValues.HEADERTEXT5 <> LookupTables7.GetString(393197369) And FormValues.FONTTEXT5 <> LookupTables6.GetString(393197354) And FormValues.SIZETEXT5 <> StringTable.GetString(393197363) And FormValues.REPORTTYPE = LookupTables3.GetString(393197334) Then
            ListingReport().Fields(StringTables.GetString(1577520941)).Text = FormValues.HEADERTEXT5
            ListingReport().Fields(LookupTables7.GetString(393197085)).Font.Name = FormValues.FONTTEXT5
            ' CSng on SIZETEXT5 throws for non-numeric text, which would also skip slot 6.
            ListingReport().Fields(LookupTables5.GetString(393197513)).Font.Size = CSng(FormValues.SIZETEXT5)
            If FormValues.STYLETEXT5 = Lexicon.GetString(393197107) Then
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = StringTable.GetString(393197111) Then
                ListingReport().Fields(LookupTables.GetString(393197105)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197098)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = Lexicon.GetString(393197106) Then
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Bold = True
                ListingReport().Fields(Lexicon.GetString(393197109)).Font.Underline = True
            End If
            ' Three flags are applied across three separately looked-up keys, and underline goes
            ' to the slot 5 header field.
            If FormValues.STYLETEXT5 = LookupTables4.GetString(393197508) Then
                ListingReport().Fields(StringTable.GetString(393197098)).Font.Bold = True
                ListingReport().Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = StringTable.GetString(393197110) Then
                ListingReport().Fields(LookupTables.GetString(393197105)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = StringTables.GetString(1577520928) Then
                ListingReport().Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
        End If

        ' Slot 6 is the last block. Its settings are the final writes to any field keys it shares
        ' with earlier slots.
        If FormValues.HEADERTEXT6 <> LookupTables.GetString(393197369) And FormValues.FONTTEXT6 <> StringTable.GetString(393197363) And FormValues.SIZETEXT6 <> LookupTables3.GetString(393197369) And FormValues.REPORTTYPE = Lexicon.GetString(393197401) Then
            ListingReport().Fields(LookupTables6.GetString(393197521)).Text = FormValues.HEADERTEXT6
            ListingReport().Fields(LookupTables.GetString(393197110)).Font.Name = FormValues.FONTTEXT6
            ' The size conversion is culture-dependent like the other slots, and failure here
            ' aborts only this final slot's remaining steps.
            ListingReport().Fields(StringTables.GetString(1577520936)).Font.Size = CSng(FormValues.SIZETEXT6)
            If FormValues.STYLETEXT6 = LookupTables2.GetText(393197504) Then
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables3.GetString(393197508) Then
                ListingReport().Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197118)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = LookupTables2.GetText(393197511) Then
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                ListingReport().Fields(LookupTables2.GetText(393197114)).Font.Underline = True
            End If
            ' Bold, italic and underline go to three separately looked-up keys, with underline on
            ' the field that received HEADERTEXT6.
            If FormValues.STYLETEXT6 = LookupTables7.GetString(393197095) Then
                ListingReport().Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                ListingReport().Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables3.GetString(393197114) Then
                ListingReport().Fields(LookupTables5.GetString(393197526)).Font.Italic = True
            End If
            ' This last style test sets only underline. After it, the method returns, having run
            ' all six slot checks whether or not any of them matched.
            If FormValues.STYLETEXT6 = LookupTables6.GetString(393197534) Then
                ListingReport().Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
        End If
    End Sub

End Class
End Namespace
