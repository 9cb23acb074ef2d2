' Copies the header settings held in FormValues onto named fields of OverviewReport. The one
' method, ApplyOverviewReportFields, first may replace one field's text. It then walks six header
' slots in order. A slot is applied only when FormValues.REPORTTYPE matches that slot's looked-up
' report type and its header, font and size values all differ from looked-up strings. For an
' applied slot it writes the header text, font name and size, then turns on bold, italic or
' underline on fields chosen by the slot's STYLETEXT value. Every field name and compared value
' comes from numeric-keyed GetString or GetText calls, so behavior depends on what those lookups
' return at run time.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads only FormValues and writes only OverviewReport.Fields, so FormValues must be filled
    ''' before the call. Font flags here are only ever set to True, never False, so a flag that was
    ''' on before the call stays on, and calling the method twice never clears earlier styling.
    ''' </summary>
    Private Sub ApplyOverviewReportFields()
        ' Runs before the header slots, so if a later slot writes text to the same field name,
        ' that later write replaces this text.
        If FormValues.REPORTTYPE = Lexicon.GetString(393197321) Then
            OverviewReport.Fields(StringTables.GetString(1577520932)).Text = StringTables.GetString(1577520863)
        End If

        ' VB's And does not short-circuit, so all four comparisons and their lookups run even when
        ' REPORTTYPE does not match. A header, font or size equal to its looked-up comparison
        ' string skips the whole slot, leaving the text, font and style of its fields untouched.
        If Not (FormValues.HEADERTEXT1 = LookupTables2.GetText(393197357)) And Not (FormValues.FONTTEXT1 = LookupTables5.GetString(393197341)) And Not (FormValues.SIZETEXT1 = StringTables.GetString(1577521140)) And FormValues.REPORTTYPE = LookupTables6.GetString(393197430) Then
            OverviewReport.Fields(LookupTables.GetString(393197505)).Text = FormValues.HEADERTEXT1
            OverviewReport.Fields(LookupTables2.GetText(393197112)).Font.Name = FormValues.FONTTEXT1
            ' CSng converts using the current culture, so "12" gives 12.0 and "10.5" gives 10.5
            ' where the period is the decimal separator. Non-numeric text makes CSng throw
            ' InvalidCastException, which is not caught here, so the style steps below and all
            ' later slots are skipped.
            OverviewReport.Fields(LookupTables7.GetString(393197096)).Font.Size = CSng(FormValues.SIZETEXT1)
            ' The six style tests are separate If statements, not ElseIf, so a STYLETEXT1 value
            ' equal to more than one looked-up string applies each match's flags in turn. Each
            ' test may also target a different field than the text line above, since every field
            ' is named by its own lookup call.
            If FormValues.STYLETEXT1 = StringTable.GetString(393197096) Then
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
            End If
            ' Bold and italic name their fields through different lookup calls, so this branch
            ' styles two fields, or one field twice, depending on what those calls return.
            If FormValues.STYLETEXT1 = StringTables.GetString(1577520942) Then
                OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = StringTable.GetString(393197103) Then
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                OverviewReport.Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
            ' The only kind of branch in a slot that sets all three flags, bold, italic and
            ' underline, each on a field named by its own lookup.
            If FormValues.STYLETEXT1 = Lexicon.GetString(393197098) Then
                OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Italic = True
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Underline = True
            End If
            If FormValues.STYLETEXT1 = StringTables.GetString(1577520943) Then
                OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables.GetString(393197104) Then
                OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Underline = True
            End If
        End If

        ' Slot 2 follows the slot 1 pattern with the ...2 values and its own lookup keys,
        ' including its own REPORTTYPE match. Whether more than one slot runs in a call depends
        ' only on whether those looked-up report types are equal strings.
        If Not (FormValues.HEADERTEXT2 = LookupTables4.GetString(393197363)) And Not (FormValues.FONTTEXT2 = StringTables.GetString(1577521140)) And Not (FormValues.SIZETEXT2 = LookupTables6.GetString(393197354)) And FormValues.REPORTTYPE = StringTable.GetString(393197437) Then
            OverviewReport.Fields(LookupTables5.GetString(393197532)).Text = FormValues.HEADERTEXT2
            OverviewReport.Fields(LookupTables4.GetString(393197117)).Font.Name = FormValues.FONTTEXT2
            ' A non-numeric SIZETEXT2 throws here after this slot's text and font name are already
            ' written, leaving the report partly updated.
            OverviewReport.Fields(LookupTables.GetString(393197118)).Font.Size = CSng(FormValues.SIZETEXT2)
            If FormValues.STYLETEXT2 = LookupTables3.GetString(393197116) Then
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = LookupTables6.GetString(393197526) Then
                OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables3.GetString(393197107) Then
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                OverviewReport.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables2.GetText(393197119) Then
                OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables6.GetString(393197525) Then
                OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables5.GetString(393197514) Then
                OverviewReport.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
            End If
        End If

        ' Slot 3 reads HEADERTEXT3, FONTTEXT3, SIZETEXT3 and STYLETEXT3. Its comparison strings
        ' come from different lookup calls than the other slots, so a value that skips one slot
        ' may still pass this one.
        If Not (FormValues.HEADERTEXT3 = LookupTables7.GetString(393197369)) And Not (FormValues.FONTTEXT3 = LookupTables6.GetString(393197354)) And Not (FormValues.SIZETEXT3 = StringTable.GetString(393197363)) And FormValues.REPORTTYPE = LookupTables3.GetString(393197334) Then
            OverviewReport.Fields(StringTables.GetString(1577520930)).Text = FormValues.HEADERTEXT3
            OverviewReport.Fields(LookupTables7.GetString(393197086)).Font.Name = FormValues.FONTTEXT3
            OverviewReport.Fields(LookupTables5.GetString(393197523)).Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = Lexicon.GetString(393197107) Then
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = StringTable.GetString(393197111) Then
                OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                OverviewReport.Fields(StringTable.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = Lexicon.GetString(393197106) Then
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = LookupTables4.GetString(393197508) Then
                OverviewReport.Fields(StringTable.GetString(393197109)).Font.Bold = True
                OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = StringTable.GetString(393197110) Then
                OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = StringTables.GetString(1577520928) Then
                OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
            End If
        End If

        ' Slot 4 keeps the same order inside the slot: text, then font name, then size, then style
        ' flags. So a size conversion failure never leaves style flags set for this slot.
        If Not (FormValues.HEADERTEXT4 = LookupTables.GetString(393197369)) And Not (FormValues.FONTTEXT4 = StringTable.GetString(393197363)) And Not (FormValues.SIZETEXT4 = LookupTables3.GetString(393197369)) And FormValues.REPORTTYPE = Lexicon.GetString(393197401) Then
            OverviewReport.Fields(LookupTables6.GetString(393197532)).Text = FormValues.HEADERTEXT4
            OverviewReport.Fields(LookupTables.GetString(393197111)).Font.Name = FormValues.FONTTEXT4
            OverviewReport.Fields(StringTables.GetString(1577520931)).Font.Size = CSng(FormValues.SIZETEXT4)
            ' Only this first style test styles the same field that received HEADERTEXT4 by the
            ' same lookup call; the other tests name their fields through other calls.
            If FormValues.STYLETEXT4 = LookupTables2.GetText(393197504) Then
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = LookupTables3.GetString(393197508) Then
                OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables2.GetText(393197511) Then
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables7.GetString(393197095) Then
                OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables3.GetString(393197114) Then
                OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables6.GetString(393197534) Then
                OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
            End If
        End If

        ' Slot 5 is gated by its own REPORTTYPE lookup. If it and an earlier slot both run and
        ' write the same field name, this slot's text, font name and size replace the earlier
        ' ones.
        If Not (FormValues.HEADERTEXT5 = LookupTables5.GetString(393197341)) And Not (FormValues.FONTTEXT5 = LookupTables3.GetString(393197369)) And Not (FormValues.SIZETEXT5 = Lexicon.GetString(393197374)) And FormValues.REPORTTYPE = LookupTables2.GetText(393197337) Then
            OverviewReport.Fields(StringTable.GetString(393197098)).Text = FormValues.HEADERTEXT5
            OverviewReport.Fields(LookupTables5.GetString(393197513)).Font.Name = FormValues.FONTTEXT5
            OverviewReport.Fields(LookupTables6.GetString(393197523)).Font.Size = CSng(FormValues.SIZETEXT5)
            If FormValues.STYLETEXT5 = LookupTables4.GetString(393197115) Then
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = Lexicon.GetString(393197104) Then
                OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables4.GetString(393197114) Then
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
                OverviewReport.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
            ' When this match applies, three fields named by three lookups get one flag each,
            ' added to any flags earlier slots already set on them.
            If FormValues.STYLETEXT5 = LookupTables.GetString(393197117) Then
                OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Italic = True
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = Lexicon.GetString(393197110) Then
                OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = StringTable.GetString(393197108) Then
                OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Underline = True
            End If
        End If

        ' Slot 6 is the last slot. Because slots run in order 1 to 6, a field written by several
        ' running slots ends with this slot's text, font and size. Style flags from every running
        ' slot remain, since flags are only set to True.
        If Not (FormValues.HEADERTEXT6 = StringTables.GetString(1577521140)) And Not (FormValues.FONTTEXT6 = Lexicon.GetString(393197374)) And Not (FormValues.SIZETEXT6 = LookupTables2.GetText(393197357)) And FormValues.REPORTTYPE = LookupTables4.GetString(393197418) Then
            OverviewReport.Fields(LookupTables3.GetString(393197118)).Text = FormValues.HEADERTEXT6
            OverviewReport.Fields(StringTables.GetString(1577520936)).Font.Name = FormValues.FONTTEXT6
            ' The same culture-dependent CSng rule applies: "14" becomes 14.0, while empty or
            ' non-numeric SIZETEXT6 throws after the text and font name are set.
            OverviewReport.Fields(StringTable.GetString(393197097)).Font.Size = CSng(FormValues.SIZETEXT6)
            If FormValues.STYLETEXT6 = LookupTables7.GetString(393197093) Then
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables2.GetText(393197509) Then
                OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197114)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = LookupTables7.GetString(393197092) Then
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                OverviewReport.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables5.GetString(393197522) Then
                OverviewReport.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables2.GetText(393197115) Then
                OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
            End If
            ' Last step of the method. No refresh or redraw of OverviewReport happens in this
            ' method after the slots are applied.
            If FormValues.STYLETEXT6 = LookupTables3.GetString(393197112) Then
                OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
            End If
        End If
    End Sub

End Class
End Namespace
