' Copies up to six groups of header settings from FormValues onto fields of DraftReport.
' FormValues supplies the report type, plus a header text, font name, size and style choice for
' each slot numbered 1 to 6. Every field name and every comparison value is fetched at run time
' through GetString on several lookup classes, so the outcome depends entirely on those tables.
' Each slot is its own guarded block. It applies only when its three inputs differ from their
' looked-up values and the report type matches that slot's looked-up type. It then sets text, font
' name and size, and finally style flags.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

#Region "  Print Routines  "
    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are writes to DraftReport.Fields,
    ''' so DraftReport must already be built and FormValues filled before it runs. Style flags are
    ''' only ever set to True here, never cleared, so any flag left on from an earlier call stays
    ''' on.
    ''' </summary>
    Private Sub ApplyDraftReportFields()
        ' Runs before the six slot blocks, so if a later block writes Text on the same field, the
        ' later write is the one that remains.
        If FormValues.ReportType = StringTables.GetString(1577521145) Then
            DraftReport.Fields(LookupTables4.GetString(393197109)).Text = LookupTables4.GetString(393197363)
        End If
        ' VB's And does not short-circuit, so all four comparisons and their GetString calls run
        ' even when an earlier one is already False. The block needs all four to be true: matching
        ' text, font and size with a mismatched report type still skips the whole slot.
        If Not (FormValues.HEADERTEXT1 = LookupTables6.GetString(393197354)) And Not (FormValues.FONTTEXT1 = LookupTables2.GetString(393197357)) And Not (FormValues.SIZETEXT1 = LookupTables4.GetString(393197363)) And FormValues.ReportType = LookupTables7.GetString(393197412) Then
            ' Text is set from the slot's header input, then font name and size follow, and only
            ' then are style flags added, so each flag lands on a font that is already named and
            ' sized.
            DraftReport.Fields(Lexicon.GetString(393197091)).Text = FormValues.HEADERTEXT1
            DraftReport.Fields(LookupTables6.GetString(393197517)).Font.Name = FormValues.FONTTEXT1
            ' CSng converts the size string using the current culture, so "12" becomes 12.0. Text
            ' that cannot be read as a number throws an InvalidCastException and stops the method,
            ' with the earlier writes already in place.
            DraftReport.Fields(LookupTables3.GetString(393197110)).Font.Size = CSng(FormValues.SIZETEXT1)
            ' The style checks are independent Ifs rather than ElseIf, so each one is evaluated
            ' and every comparison that matches applies its flags. The flag targets are resolved
            ' by their own lookup ids, which need not name the field that received the header text
            ' above.
            If FormValues.STYLETEXT1 = LookupTables.GetString(393197107) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
            End If
            ' Two-flag combination: one lookup-named field gets Bold and another gets Italic.
            If FormValues.STYLETEXT1 = LookupTables4.GetString(393197112) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Bold = True
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables.GetString(393197106) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197097)).Font.Underline = True
            End If
            ' Three-flag combination: Bold, Italic and Underline each go to a field named by its
            ' own lookup.
            If FormValues.STYLETEXT1 = StringTables.GetString(1577520940) Then
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Italic = True
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Underline = True
            End If
            If FormValues.STYLETEXT1 = LookupTables4.GetString(393197118) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = Lexicon.GetString(393197108) Then
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Underline = True
            End If
        End If
        ' Slot 2 repeats slot 1's pattern with HEADERTEXT2, FONTTEXT2, SIZETEXT2 and STYLETEXT2.
        ' It uses its own lookup ids for the guard values, the report type and the target fields.
        If Not (FormValues.HEADERTEXT2 = StringTable.GetString(393197363)) And Not (FormValues.FONTTEXT2 = LookupTables4.GetString(393197363)) And Not (FormValues.SIZETEXT2 = LookupTables7.GetString(393197369)) And FormValues.ReportType = LookupTables.GetString(393197322) Then
            DraftReport.Fields(LookupTables2.GetString(393197104)).Text = FormValues.HEADERTEXT2
            DraftReport.Fields(StringTable.GetString(393197089)).Font.Name = FormValues.FONTTEXT2
            ' Same CSng conversion as slot 1; a non-numeric SIZETEXT2 throws here after Text and
            ' Font.Name have already been written for this slot.
            DraftReport.Fields(Lexicon.GetString(393197090)).Font.Size = CSng(FormValues.SIZETEXT2)
            ' Six style branches mirror slot 1: single Bold, Bold plus Italic, Bold plus
            ' Underline, all three, single Italic, single Underline.
            If FormValues.STYLETEXT2 = LookupTables5.GetString(393197520) Then
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = LookupTables7.GetString(393197082) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables5.GetString(393197527) Then
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197507)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables6.GetString(393197522) Then
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Italic = True
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables7.GetString(393197080) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables2.GetString(393197113) Then
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Underline = True
            End If
        End If
        ' Slot 3 has the same structure, driven by the third set of FormValues inputs.
        If Not (FormValues.HEADERTEXT3 = LookupTables3.GetString(393197369)) And Not (FormValues.FONTTEXT3 = LookupTables7.GetString(393197369)) And Not (FormValues.SIZETEXT3 = LookupTables.GetString(393197369)) And FormValues.ReportType = LookupTables5.GetString(393197333) Then
            DraftReport.Fields(LookupTables4.GetString(393197108)).Text = FormValues.HEADERTEXT3
            DraftReport.Fields(LookupTables3.GetString(393197108)).Font.Name = FormValues.FONTTEXT3
            ' A non-numeric SIZETEXT3 throws here, leaving slots 1 and 2 applied and slots 4 to 6
            ' untouched.
            DraftReport.Fields(LookupTables2.GetString(393197111)).Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = StringTables.GetString(1577520937) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = LookupTables.GetString(393197109) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = StringTables.GetString(1577520938) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520854)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = StringTable.GetString(393197101) Then
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Italic = True
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = LookupTables.GetString(393197108) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables4.GetString(393197105) Then
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Underline = True
            End If
        End If
        ' Slot 4 has the same structure. Its report-type value and guard values are separate
        ' lookups, so which slots fire for a given ReportType depends only on those table entries.
        If Not (FormValues.HEADERTEXT4 = Lexicon.GetString(393197374)) And Not (FormValues.FONTTEXT4 = LookupTables.GetString(393197369)) And Not (FormValues.SIZETEXT4 = LookupTables5.GetString(393197341)) And FormValues.ReportType = StringTables.GetString(1577521144) Then
            DraftReport.Fields(LookupTables7.GetString(393197073)).Text = FormValues.HEADERTEXT4
            DraftReport.Fields(Lexicon.GetString(393197088)).Font.Name = FormValues.FONTTEXT4
            DraftReport.Fields(LookupTables4.GetString(393197099)).Font.Size = CSng(FormValues.SIZETEXT4)
            If FormValues.STYLETEXT4 = LookupTables6.GetString(393197520) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = LookupTables5.GetString(393197524) Then
                DraftReport.Fields(LookupTables2.GetString(393197110)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables6.GetString(393197527) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197507)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables3.GetString(393197117) Then
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Italic = True
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables5.GetString(393197515) Then
                DraftReport.Fields(LookupTables2.GetString(393197110)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables7.GetString(393197087) Then
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Underline = True
            End If
        End If
        ' Slot 5 has the same structure, using the fifth set of inputs.
        If Not (FormValues.HEADERTEXT5 = LookupTables2.GetString(393197357)) And Not (FormValues.FONTTEXT5 = LookupTables5.GetString(393197341)) And Not (FormValues.SIZETEXT5 = StringTables.GetString(1577521140)) And FormValues.ReportType = LookupTables6.GetString(393197430) Then
            DraftReport.Fields(LookupTables.GetString(393197103)).Text = FormValues.HEADERTEXT5
            DraftReport.Fields(LookupTables2.GetString(393197109)).Font.Name = FormValues.FONTTEXT5
            DraftReport.Fields(LookupTables7.GetString(393197090)).Font.Size = CSng(FormValues.SIZETEXT5)
            If FormValues.STYLETEXT5 = StringTable.GetString(393197096) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = StringTables.GetString(1577520942) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = StringTable.GetString(393197103) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197106)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = Lexicon.GetString(393197098) Then
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Bold = True
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Italic = True
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = StringTables.GetString(1577520943) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables.GetString(393197104) Then
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Underline = True
            End If
        End If
        ' Slot 6 is the last slot. After it the method simply returns, and no refresh of
        ' DraftReport happens here.
        If Not (FormValues.HEADERTEXT6 = LookupTables4.GetString(393197363)) And Not (FormValues.FONTTEXT6 = StringTables.GetString(1577521140)) And Not (FormValues.SIZETEXT6 = LookupTables6.GetString(393197354)) And FormValues.ReportType = StringTable.GetString(393197437) Then
            DraftReport.Fields(LookupTables5.GetString(393197505)).Text = FormValues.HEADERTEXT6
            DraftReport.Fields(LookupTables4.GetString(393197098)).Font.Name = FormValues.FONTTEXT6
            DraftReport.Fields(LookupTables.GetString(393197102)).Font.Size = CSng(FormValues.SIZETEXT6)
            If FormValues.STYLETEXT6 = LookupTables3.GetString(393197116) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables6.GetString(393197526) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = LookupTables3.GetString(393197107) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197098)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables2.GetString(393197119) Then
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables2.GetString(393197108)).Font.Italic = True
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables6.GetString(393197525) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Italic = True
            End If
            ' This is the method's last style branch. If no STYLETEXT6 comparison matches, the
            ' slot keeps its text, font name and size but gains no style flags.
            If FormValues.STYLETEXT6 = LookupTables5.GetString(393197514) Then
                DraftReport.Fields(LookupTables2.GetString(393197108)).Font.Underline = True
            End If
        End If
    End Sub
#End Region
End Class
End Namespace
