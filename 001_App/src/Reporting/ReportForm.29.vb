Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Works on the fields of OverviewReport using FormValues as already loaded. Nothing changes
    ''' when neither the report type nor any line's values pass their checks.
    ''' </summary>
    Private Sub ApplyFontStyles()
        ' This text depends only on the report type, not on any line settings. It is assigned
        ' before the six line blocks run.
        If FormValues.FormType = Lexicon.GetString(393197321) Then
            OverviewReport.Fields(StringTables.GetString(1577520932)).Text = StringTables.GetString(1577520863)
        End If

        If Not (FormValues.Line1Text = LookupTables2.GetText(393197357)) And Not (FormValues.Line1FontName = LookupTables5.GetString(393197341)) And Not (FormValues.Line1FontSize = StringTables.GetString(1577521140)) And FormValues.FormType = LookupTables6.GetString(393197430) Then
            OverviewReport.Fields(LookupTables.GetString(393197505)).Text = FormValues.Line1Text
            OverviewReport.Fields(LookupTables2.GetText(393197112)).Font.Name = FormValues.Line1FontName
            ' CSng converts the stored size string to a Single, so "12" gives 12 points. A
            ' non-numeric size throws InvalidCastException here, after the text and font name are
            ' already written, which leaves the field partly updated.
            OverviewReport.Fields(LookupTables7.GetString(393197096)).Font.Size = CSng(FormValues.Line1FontSize)
            ' The style checks are separate Ifs rather than ElseIf, so each one is tested in turn.
            ' They only ever set Bold, Italic or Underline to True and never clear them, so a flag
            ' left on a field by an earlier call stays in effect.
            If FormValues.Line1Style = StringTable.GetString(393197096) Then
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
            End If
            If FormValues.Line1Style = StringTables.GetString(1577520942) Then
                OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Italic = True
            End If
            If FormValues.Line1Style = StringTable.GetString(393197103) Then
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                OverviewReport.Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
            ' The combined style sets all three flags, and each flag goes through its own Fields
            ' lookup. A flag lands on whichever field its key names, whether or not that is the
            ' field whose text was set above.
            If FormValues.Line1Style = Lexicon.GetString(393197098) Then
                OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Italic = True
                OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Underline = True
            End If
            If FormValues.Line1Style = StringTables.GetString(1577520943) Then
                OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
            End If
            If FormValues.Line1Style = LookupTables.GetString(393197104) Then
                OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Underline = True
            End If
        End If

        If Not (FormValues.Line2Text = LookupTables4.GetString(393197363)) And Not (FormValues.Line2FontName = StringTables.GetString(1577521140)) And Not (FormValues.Line2FontSize = LookupTables6.GetString(393197354)) And FormValues.FormType = StringTable.GetString(393197437) Then
            OverviewReport.Fields(LookupTables5.GetString(393197532)).Text = FormValues.Line2Text
            OverviewReport.Fields(LookupTables4.GetString(393197117)).Font.Name = FormValues.Line2FontName
            OverviewReport.Fields(LookupTables.GetString(393197118)).Font.Size = CSng(FormValues.Line2FontSize)
            If FormValues.Line2Style = LookupTables3.GetString(393197116) Then
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
            End If
            If FormValues.Line2Style = LookupTables6.GetString(393197526) Then
                OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Italic = True
            End If
            If FormValues.Line2Style = LookupTables3.GetString(393197107) Then
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                OverviewReport.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
            If FormValues.Line2Style = LookupTables2.GetText(393197119) Then
                OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
                OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Underline = True
            End If
            If FormValues.Line2Style = LookupTables6.GetString(393197525) Then
                OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
            End If
            If FormValues.Line2Style = LookupTables5.GetString(393197514) Then
                OverviewReport.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
            End If
        End If

        If Not (FormValues.Line3Text = LookupTables7.GetString(393197369)) And Not (FormValues.Line3FontName = LookupTables6.GetString(393197354)) And Not (FormValues.Line3FontSize = StringTable.GetString(393197363)) And FormValues.FormType = LookupTables3.GetString(393197334) Then
            OverviewReport.Fields(StringTables.GetString(1577520930)).Text = FormValues.Line3Text
            OverviewReport.Fields(LookupTables7.GetString(393197086)).Font.Name = FormValues.Line3FontName
            OverviewReport.Fields(LookupTables5.GetString(393197523)).Font.Size = CSng(FormValues.Line3FontSize)
            If FormValues.Line3Style = Lexicon.GetString(393197107) Then
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
            End If
            If FormValues.Line3Style = StringTable.GetString(393197111) Then
                OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                OverviewReport.Fields(StringTable.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.Line3Style = Lexicon.GetString(393197106) Then
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
            If FormValues.Line3Style = LookupTables4.GetString(393197508) Then
                OverviewReport.Fields(StringTable.GetString(393197109)).Font.Bold = True
                OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
                OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Underline = True
            End If
            If FormValues.Line3Style = StringTable.GetString(393197110) Then
                OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Italic = True
            End If
            If FormValues.Line3Style = StringTables.GetString(1577520928) Then
                OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
            End If
        End If

        If Not (FormValues.Line4Text = LookupTables.GetString(393197369)) And Not (FormValues.Line4FontName = StringTable.GetString(393197363)) And Not (FormValues.Line4FontSize = LookupTables3.GetString(393197369)) And FormValues.FormType = Lexicon.GetString(393197401) Then
            OverviewReport.Fields(LookupTables6.GetString(393197532)).Text = FormValues.Line4Text
            OverviewReport.Fields(LookupTables.GetString(393197111)).Font.Name = FormValues.Line4FontName
            OverviewReport.Fields(StringTables.GetString(1577520931)).Font.Size = CSng(FormValues.Line4FontSize)
            If FormValues.Line4Style = LookupTables2.GetText(393197504) Then
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
            End If
            If FormValues.Line4Style = LookupTables3.GetString(393197508) Then
                OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Italic = True
            End If
            If FormValues.Line4Style = LookupTables2.GetText(393197511) Then
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
            If FormValues.Line4Style = LookupTables7.GetString(393197095) Then
                OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
                OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Underline = True
            End If
            If FormValues.Line4Style = LookupTables3.GetString(393197114) Then
                OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
            End If
            If FormValues.Line4Style = LookupTables6.GetString(393197534) Then
                OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
            End If
        End If

        If Not (FormValues.Line5Text = LookupTables5.GetString(393197341)) And Not (FormValues.Line5FontName = LookupTables3.GetString(393197369)) And Not (FormValues.Line5FontSize = Lexicon.GetString(393197374)) And FormValues.FormType = LookupTables2.GetText(393197337) Then
            OverviewReport.Fields(StringTable.GetString(393197098)).Text = FormValues.Line5Text
            OverviewReport.Fields(LookupTables5.GetString(393197513)).Font.Name = FormValues.Line5FontName
            OverviewReport.Fields(LookupTables6.GetString(393197523)).Font.Size = CSng(FormValues.Line5FontSize)
            If FormValues.Line5Style = LookupTables4.GetString(393197115) Then
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
            End If
            If FormValues.Line5Style = Lexicon.GetString(393197104) Then
                OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Italic = True
            End If
            If FormValues.Line5Style = LookupTables4.GetString(393197114) Then
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
                OverviewReport.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
            If FormValues.Line5Style = LookupTables.GetString(393197117) Then
                OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Italic = True
                OverviewReport.Fields(StringTable.GetString(393197098)).Font.Underline = True
            End If
            If FormValues.Line5Style = Lexicon.GetString(393197110) Then
                OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Italic = True
            End If
            If FormValues.Line5Style = StringTable.GetString(393197108) Then
                OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Underline = True
            End If
        End If

        If Not (FormValues.Line6Text = StringTables.GetString(1577521140)) And Not (FormValues.Line6FontName = Lexicon.GetString(393197374)) And Not (FormValues.Line6FontSize = LookupTables2.GetText(393197357)) And FormValues.FormType = LookupTables4.GetString(393197418) Then
            OverviewReport.Fields(LookupTables3.GetString(393197118)).Text = FormValues.Line6Text
            OverviewReport.Fields(StringTables.GetString(1577520936)).Font.Name = FormValues.Line6FontName
            OverviewReport.Fields(StringTable.GetString(393197097)).Font.Size = CSng(FormValues.Line6FontSize)
            If FormValues.Line6Style = LookupTables7.GetString(393197093) Then
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
            End If
            If FormValues.Line6Style = LookupTables2.GetText(393197509) Then
                OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                OverviewReport.Fields(LookupTables2.GetText(393197114)).Font.Italic = True
            End If
            If FormValues.Line6Style = LookupTables7.GetString(393197092) Then
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                OverviewReport.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
            If FormValues.Line6Style = LookupTables5.GetString(393197522) Then
                OverviewReport.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
                OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Underline = True
            End If
            If FormValues.Line6Style = LookupTables2.GetText(393197115) Then
                OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
            End If
            If FormValues.Line6Style = LookupTables3.GetString(393197112) Then
                OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
            End If
        End If
    End Sub

End Class
End Namespace
