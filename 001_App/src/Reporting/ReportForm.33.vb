Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the heading settings in FormValues onto fields of ListingReport(). Each of the six
    ''' lines has its own block with the same shape: guard, text, font name, font size, then style
    ''' flags. A line whose guard fails leaves its fields exactly as they were.
    ''' </summary>
    Private Sub ApplyFieldStates()
        ' This runs before the heading blocks, so a heading block that later writes the same
        ' field's text replaces this value.
        If FormValues.ReportName = StringTable.GetString(393197321) Then
            ListingReport().Fields(LookupTables.GetString(393197505)).Text = LookupTables.GetString(393197089)
        End If

        ' All four tests must hold: text, font and size must each differ from a lookup value, and
        ' the report name must equal this line's value. VB's And does not short-circuit, so every
        ' lookup on this line runs even after one test has failed. Each line checks its own report
        ' name, so one report can receive several heading lines or none.
        If FormValues.Line1Text <> LookupTables3.GetString(393197369) And FormValues.Line1Font <> LookupTables7.GetString(393197369) And FormValues.Line1Size <> LookupTables.GetString(393197369) And FormValues.ReportName = LookupTables5.GetString(393197333) Then
            ListingReport().Fields(LookupTables4.GetString(393197516)).Text = FormValues.Line1Text
            ListingReport().Fields(LookupTables3.GetString(393197507)).Font.Name = FormValues.Line1Font
            ' Line1Size must be numeric text readable in the current culture, or CSng throws
            ' InvalidCastException. By then the text and font name above have already been
            ' changed. The guard excludes only one lookup value, so other non-numeric text still
            ' reaches this conversion.
            ListingReport().Fields(LookupTables2.GetText(393197112)).Font.Size = CSng(FormValues.Line1Size)
            ' The style tests are separate Ifs rather than ElseIf, so every one is checked. They
            ' only ever set flags to True and nothing here clears them, so bold, italic or
            ' underline already on a field stays on. Each statement looks up its field name on its
            ' own, so one style can put flags on more than one field.
            If FormValues.Line1Style = StringTables.GetString(1577520937) Then
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Bold = True
            End If
            If FormValues.Line1Style = LookupTables.GetString(393197109) Then
                ListingReport().Fields(Lexicon.GetString(393197105)).Font.Bold = True
                ListingReport().Fields(LookupTables.GetString(393197505)).Font.Italic = True
            End If
            If FormValues.Line1Style = StringTables.GetString(1577520938) Then
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                ListingReport().Fields(StringTables.GetString(1577520932)).Font.Underline = True
            End If
            If FormValues.Line1Style = StringTable.GetString(393197101) Then
                ListingReport().Fields(LookupTables.GetString(393197505)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197115)).Font.Italic = True
                ListingReport().Fields(LookupTables4.GetString(393197516)).Font.Underline = True
            End If
            If FormValues.Line1Style = LookupTables.GetString(393197108) Then
                ListingReport().Fields(Lexicon.GetString(393197105)).Font.Italic = True
            End If
            If FormValues.Line1Style = LookupTables4.GetString(393197105) Then
                ListingReport().Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
        End If

        If FormValues.Line2Text <> Lexicon.GetString(393197374) And FormValues.Line2Font <> LookupTables.GetString(393197369) And FormValues.Line2Size <> LookupTables5.GetString(393197341) And FormValues.ReportName = StringTables.GetString(1577521144) Then
            ListingReport().Fields(LookupTables7.GetString(393197094)).Text = FormValues.Line2Text
            ListingReport().Fields(Lexicon.GetString(393197097)).Font.Name = FormValues.Line2Font
            ListingReport().Fields(LookupTables4.GetString(393197117)).Font.Size = CSng(FormValues.Line2Size)
            If FormValues.Line2Style = LookupTables6.GetString(393197520) Then
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Bold = True
            End If
            If FormValues.Line2Style = LookupTables5.GetString(393197524) Then
                ListingReport().Fields(LookupTables2.GetText(393197510)).Font.Bold = True
                ListingReport().Fields(LookupTables5.GetString(393197532)).Font.Italic = True
            End If
            If FormValues.Line2Style = LookupTables6.GetString(393197527) Then
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                ListingReport().Fields(LookupTables6.GetString(393197535)).Font.Underline = True
            End If
            If FormValues.Line2Style = LookupTables3.GetString(393197117) Then
                ListingReport().Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                ListingReport().Fields(LookupTables7.GetString(393197094)).Font.Underline = True
            End If
            If FormValues.Line2Style = LookupTables5.GetString(393197515) Then
                ListingReport().Fields(LookupTables2.GetText(393197510)).Font.Italic = True
            End If
            If FormValues.Line2Style = LookupTables7.GetString(393197087) Then
                ListingReport().Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
        End If

        If FormValues.Line3Text <> LookupTables2.GetText(393197357) And FormValues.Line3Font <> LookupTables5.GetString(393197341) And FormValues.Line3Size <> StringTables.GetString(1577521140) And FormValues.ReportName = LookupTables6.GetString(393197430) Then
            ListingReport().Fields(LookupTables.GetString(393197116)).Text = FormValues.Line3Text
            ListingReport().Fields(LookupTables2.GetText(393197118)).Font.Name = FormValues.Line3Font
            ListingReport().Fields(LookupTables7.GetString(393197086)).Font.Size = CSng(FormValues.Line3Size)
            If FormValues.Line3Style = StringTable.GetString(393197096) Then
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Bold = True
            End If
            If FormValues.Line3Style = StringTables.GetString(1577520942) Then
                ListingReport().Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                ListingReport().Fields(StringTables.GetString(1577520930)).Font.Italic = True
            End If
            If FormValues.Line3Style = StringTable.GetString(393197103) Then
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197109)).Font.Underline = True
            End If
            If FormValues.Line3Style = Lexicon.GetString(393197098) Then
                ListingReport().Fields(StringTables.GetString(1577520930)).Font.Bold = True
                ListingReport().Fields(Lexicon.GetString(393197111)).Font.Italic = True
                ListingReport().Fields(LookupTables.GetString(393197116)).Font.Underline = True
            End If
            If FormValues.Line3Style = StringTables.GetString(1577520943) Then
                ListingReport().Fields(LookupTables4.GetString(393197113)).Font.Italic = True
            End If
            If FormValues.Line3Style = LookupTables.GetString(393197104) Then
                ListingReport().Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
        End If

        If FormValues.Line4Text <> LookupTables4.GetString(393197363) And FormValues.Line4Font <> StringTables.GetString(1577521140) And FormValues.Line4Size <> LookupTables6.GetString(393197354) And FormValues.ReportName = StringTable.GetString(393197437) Then
            ListingReport().Fields(LookupTables5.GetString(393197521)).Text = FormValues.Line4Text
            ListingReport().Fields(LookupTables4.GetString(393197116)).Font.Name = FormValues.Line4Font
            ListingReport().Fields(LookupTables.GetString(393197111)).Font.Size = CSng(FormValues.Line4Size)
            If FormValues.Line4Style = LookupTables3.GetString(393197116) Then
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Bold = True
            End If
            If FormValues.Line4Style = LookupTables6.GetString(393197526) Then
                ListingReport().Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                ListingReport().Fields(LookupTables6.GetString(393197532)).Font.Italic = True
            End If
            If FormValues.Line4Style = LookupTables3.GetString(393197107) Then
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197113)).Font.Underline = True
            End If
            If FormValues.Line4Style = LookupTables2.GetText(393197119) Then
                ListingReport().Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                ListingReport().Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                ListingReport().Fields(LookupTables5.GetString(393197521)).Font.Underline = True
            End If
            If FormValues.Line4Style = LookupTables6.GetString(393197525) Then
                ListingReport().Fields(LookupTables7.GetString(393197083)).Font.Italic = True
            End If
            If FormValues.Line4Style = LookupTables5.GetString(393197514) Then
                ListingReport().Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
        End If

        If FormValues.Line5Text <> LookupTables7.GetString(393197369) And FormValues.Line5Font <> LookupTables6.GetString(393197354) And FormValues.Line5Size <> StringTable.GetString(393197363) And FormValues.ReportName = LookupTables3.GetString(393197334) Then
            ListingReport().Fields(StringTables.GetString(1577520941)).Text = FormValues.Line5Text
            ListingReport().Fields(LookupTables7.GetString(393197085)).Font.Name = FormValues.Line5Font
            ListingReport().Fields(LookupTables5.GetString(393197513)).Font.Size = CSng(FormValues.Line5Size)
            If FormValues.Line5Style = Lexicon.GetString(393197107) Then
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Bold = True
            End If
            If FormValues.Line5Style = StringTable.GetString(393197111) Then
                ListingReport().Fields(LookupTables.GetString(393197105)).Font.Bold = True
                ListingReport().Fields(StringTable.GetString(393197098)).Font.Italic = True
            End If
            If FormValues.Line5Style = Lexicon.GetString(393197106) Then
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Bold = True
                ListingReport().Fields(Lexicon.GetString(393197109)).Font.Underline = True
            End If
            If FormValues.Line5Style = LookupTables4.GetString(393197508) Then
                ListingReport().Fields(StringTable.GetString(393197098)).Font.Bold = True
                ListingReport().Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                ListingReport().Fields(StringTables.GetString(1577520941)).Font.Underline = True
            End If
            If FormValues.Line5Style = StringTable.GetString(393197110) Then
                ListingReport().Fields(LookupTables.GetString(393197105)).Font.Italic = True
            End If
            If FormValues.Line5Style = StringTables.GetString(1577520928) Then
                ListingReport().Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
        End If

        If FormValues.Line6Text <> LookupTables.GetString(393197369) And FormValues.Line6Font <> StringTable.GetString(393197363) And FormValues.Line6Size <> LookupTables3.GetString(393197369) And FormValues.ReportName = Lexicon.GetString(393197401) Then
            ListingReport().Fields(LookupTables6.GetString(393197521)).Text = FormValues.Line6Text
            ListingReport().Fields(LookupTables.GetString(393197110)).Font.Name = FormValues.Line6Font
            ListingReport().Fields(StringTables.GetString(1577520936)).Font.Size = CSng(FormValues.Line6Size)
            If FormValues.Line6Style = LookupTables2.GetText(393197504) Then
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Bold = True
            End If
            If FormValues.Line6Style = LookupTables3.GetString(393197508) Then
                ListingReport().Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                ListingReport().Fields(LookupTables3.GetString(393197118)).Font.Italic = True
            End If
            If FormValues.Line6Style = LookupTables2.GetText(393197511) Then
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                ListingReport().Fields(LookupTables2.GetText(393197114)).Font.Underline = True
            End If
            If FormValues.Line6Style = LookupTables7.GetString(393197095) Then
                ListingReport().Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                ListingReport().Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                ListingReport().Fields(LookupTables6.GetString(393197521)).Font.Underline = True
            End If
            If FormValues.Line6Style = LookupTables3.GetString(393197114) Then
                ListingReport().Fields(LookupTables5.GetString(393197526)).Font.Italic = True
            End If
            If FormValues.Line6Style = LookupTables6.GetString(393197534) Then
                ListingReport().Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
        End If
    End Sub

End Class
End Namespace
