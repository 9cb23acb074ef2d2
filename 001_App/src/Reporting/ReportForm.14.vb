Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

#Region "  Print Routines  "
    ''' <summary>
    ''' Copies the six caption lines' settings from FormValues onto named fields of DraftReport.
    ''' Each of the six blocks stands alone, so a line whose settings fail its test keeps the text
    ''' and font the report layout already gives its fields. Font flags are only ever set to True
    ''' here and never cleared, so a flag already on, from the layout or an earlier call, stays on.
    ''' </summary>
    Private Sub ApplyFontStates()
        ' This field depends only on the report type. It is set before any caption line and
        ' whatever the line settings hold.
        If FormValues.ReportType = StringTables.GetString(1577521145) Then
            DraftReport.Fields(LookupTables4.GetString(393197109)).Text = LookupTables4.GetString(393197363)
        End If
        ' And in VB does not short-circuit, so all four comparisons run every time. The block runs
        ' only when text, font name and size each differ from their compared values and the report
        ' type matches. String = is case-sensitive under the default Option Compare Binary.
        If Not (FormValues.Line1Text = LookupTables6.GetString(393197354)) And Not (FormValues.Line1FontName = LookupTables2.GetString(393197357)) And Not (FormValues.Line1FontSize = LookupTables4.GetString(393197363)) And FormValues.ReportType = LookupTables7.GetString(393197412) Then
            DraftReport.Fields(Lexicon.GetString(393197091)).Text = FormValues.Line1Text
            DraftReport.Fields(LookupTables6.GetString(393197517)).Font.Name = FormValues.Line1FontName
            ' CSng parses with the current culture and throws InvalidCastException on text it
            ' cannot read, so the stored size must be numeric text. For example, "10.5" gives 10.5
            ' where "." is the decimal separator. The test above does not check this.
            DraftReport.Fields(LookupTables3.GetString(393197110)).Font.Size = CSng(FormValues.Line1FontSize)
            ' The style tests are separate If statements, not ElseIf, so every one runs. A
            ' matching test sets one, two or three flags to True, each on the field named by its
            ' own lookup.
            If FormValues.Line1FontStyle = LookupTables.GetString(393197107) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
            End If
            If FormValues.Line1FontStyle = LookupTables4.GetString(393197112) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Bold = True
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.Line1FontStyle = LookupTables.GetString(393197106) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197097)).Font.Underline = True
            End If
            If FormValues.Line1FontStyle = StringTables.GetString(1577520940) Then
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Italic = True
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Underline = True
            End If
            If FormValues.Line1FontStyle = LookupTables4.GetString(393197118) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Italic = True
            End If
            If FormValues.Line1FontStyle = Lexicon.GetString(393197108) Then
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Underline = True
            End If
        End If
        ' Same rule as the first line: text, font name and size must all differ from their
        ' compared values and the report type must match, or the layout's own settings stay.
        If Not (FormValues.Line2Text = StringTable.GetString(393197363)) And Not (FormValues.Line2FontName = LookupTables4.GetString(393197363)) And Not (FormValues.Line2FontSize = LookupTables7.GetString(393197369)) And FormValues.ReportType = LookupTables.GetString(393197322) Then
            DraftReport.Fields(LookupTables2.GetString(393197104)).Text = FormValues.Line2Text
            DraftReport.Fields(StringTable.GetString(393197089)).Font.Name = FormValues.Line2FontName
            ' Throws InvalidCastException unless Line2FontSize is numeric text in the current
            ' culture.
            DraftReport.Fields(Lexicon.GetString(393197090)).Font.Size = CSng(FormValues.Line2FontSize)
            ' Independent style tests; flags only turn on.
            If FormValues.Line2FontStyle = LookupTables5.GetString(393197520) Then
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Bold = True
            End If
            If FormValues.Line2FontStyle = LookupTables7.GetString(393197082) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Italic = True
            End If
            If FormValues.Line2FontStyle = LookupTables5.GetString(393197527) Then
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197507)).Font.Underline = True
            End If
            If FormValues.Line2FontStyle = LookupTables6.GetString(393197522) Then
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Italic = True
                DraftReport.Fields(LookupTables2.GetString(393197104)).Font.Underline = True
            End If
            If FormValues.Line2FontStyle = LookupTables7.GetString(393197080) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.Line2FontStyle = LookupTables2.GetString(393197113) Then
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Underline = True
            End If
        End If
        If Not (FormValues.Line3Text = LookupTables3.GetString(393197369)) And Not (FormValues.Line3FontName = LookupTables7.GetString(393197369)) And Not (FormValues.Line3FontSize = LookupTables.GetString(393197369)) And FormValues.ReportType = LookupTables5.GetString(393197333) Then
            DraftReport.Fields(LookupTables4.GetString(393197108)).Text = FormValues.Line3Text
            DraftReport.Fields(LookupTables3.GetString(393197108)).Font.Name = FormValues.Line3FontName
            ' Line3FontSize must parse as a number, or CSng throws before any style is applied.
            DraftReport.Fields(LookupTables2.GetString(393197111)).Font.Size = CSng(FormValues.Line3FontSize)
            ' Independent style tests; flags only turn on.
            If FormValues.Line3FontStyle = StringTables.GetString(1577520937) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
            End If
            If FormValues.Line3FontStyle = LookupTables.GetString(393197109) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Italic = True
            End If
            If FormValues.Line3FontStyle = StringTables.GetString(1577520938) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520854)).Font.Underline = True
            End If
            If FormValues.Line3FontStyle = StringTable.GetString(393197101) Then
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Italic = True
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Underline = True
            End If
            If FormValues.Line3FontStyle = LookupTables.GetString(393197108) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Italic = True
            End If
            If FormValues.Line3FontStyle = LookupTables4.GetString(393197105) Then
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Underline = True
            End If
        End If
        If Not (FormValues.Line4Text = Lexicon.GetString(393197374)) And Not (FormValues.Line4FontName = LookupTables.GetString(393197369)) And Not (FormValues.Line4FontSize = LookupTables5.GetString(393197341)) And FormValues.ReportType = StringTables.GetString(1577521144) Then
            DraftReport.Fields(LookupTables7.GetString(393197073)).Text = FormValues.Line4Text
            DraftReport.Fields(Lexicon.GetString(393197088)).Font.Name = FormValues.Line4FontName
            ' Line4FontSize must parse as a number, or CSng throws before any style is applied.
            DraftReport.Fields(LookupTables4.GetString(393197099)).Font.Size = CSng(FormValues.Line4FontSize)
            ' Independent style tests; flags only turn on.
            If FormValues.Line4FontStyle = LookupTables6.GetString(393197520) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
            End If
            If FormValues.Line4FontStyle = LookupTables5.GetString(393197524) Then
                DraftReport.Fields(LookupTables2.GetString(393197110)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Italic = True
            End If
            If FormValues.Line4FontStyle = LookupTables6.GetString(393197527) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197507)).Font.Underline = True
            End If
            If FormValues.Line4FontStyle = LookupTables3.GetString(393197117) Then
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Italic = True
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Underline = True
            End If
            If FormValues.Line4FontStyle = LookupTables5.GetString(393197515) Then
                DraftReport.Fields(LookupTables2.GetString(393197110)).Font.Italic = True
            End If
            If FormValues.Line4FontStyle = LookupTables7.GetString(393197087) Then
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Underline = True
            End If
        End If
        If Not (FormValues.Line5Text = LookupTables2.GetString(393197357)) And Not (FormValues.Line5FontName = LookupTables5.GetString(393197341)) And Not (FormValues.Line5FontSize = StringTables.GetString(1577521140)) And FormValues.ReportType = LookupTables6.GetString(393197430) Then
            DraftReport.Fields(LookupTables.GetString(393197103)).Text = FormValues.Line5Text
            DraftReport.Fields(LookupTables2.GetString(393197109)).Font.Name = FormValues.Line5FontName
            ' Line5FontSize must parse as a number, or CSng throws before any style is applied.
            DraftReport.Fields(LookupTables7.GetString(393197090)).Font.Size = CSng(FormValues.Line5FontSize)
            ' Independent style tests; flags only turn on.
            If FormValues.Line5FontStyle = StringTable.GetString(393197096) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
            End If
            If FormValues.Line5FontStyle = StringTables.GetString(1577520942) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Italic = True
            End If
            If FormValues.Line5FontStyle = StringTable.GetString(393197103) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197106)).Font.Underline = True
            End If
            If FormValues.Line5FontStyle = Lexicon.GetString(393197098) Then
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Bold = True
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Italic = True
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Underline = True
            End If
            If FormValues.Line5FontStyle = StringTables.GetString(1577520943) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Italic = True
            End If
            If FormValues.Line5FontStyle = LookupTables.GetString(393197104) Then
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Underline = True
            End If
        End If
        If Not (FormValues.Line6Text = LookupTables4.GetString(393197363)) And Not (FormValues.Line6FontName = StringTables.GetString(1577521140)) And Not (FormValues.Line6FontSize = LookupTables6.GetString(393197354)) And FormValues.ReportType = StringTable.GetString(393197437) Then
            DraftReport.Fields(LookupTables5.GetString(393197505)).Text = FormValues.Line6Text
            DraftReport.Fields(LookupTables4.GetString(393197098)).Font.Name = FormValues.Line6FontName
            ' Line6FontSize must parse as a number, or CSng throws before any style is applied.
            DraftReport.Fields(LookupTables.GetString(393197102)).Font.Size = CSng(FormValues.Line6FontSize)
            ' Independent style tests; flags only turn on.
            If FormValues.Line6FontStyle = LookupTables3.GetString(393197116) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
            End If
            If FormValues.Line6FontStyle = LookupTables6.GetString(393197526) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Italic = True
            End If
            If FormValues.Line6FontStyle = LookupTables3.GetString(393197107) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197098)).Font.Underline = True
            End If
            If FormValues.Line6FontStyle = LookupTables2.GetString(393197119) Then
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables2.GetString(393197108)).Font.Italic = True
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Underline = True
            End If
            If FormValues.Line6FontStyle = LookupTables6.GetString(393197525) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Italic = True
            End If
            If FormValues.Line6FontStyle = LookupTables5.GetString(393197514) Then
                DraftReport.Fields(LookupTables2.GetString(393197108)).Font.Underline = True
            End If
        End If
    End Sub
#End Region
End Class
End Namespace
