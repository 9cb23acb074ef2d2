Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits Form

        ''' <summary>
        ''' Fills the report's heading and up to six line fields from FormValues. Each block stands
        ''' alone: a line that fails its test leaves its fields as they were, and no later block
        ''' depends on an earlier one.
        ''' </summary>
        Private Sub ApplyReportFieldFormatting()
            ' The heading is filled only for one template. Other templates keep whatever heading
            ' text the report already holds.
            If FormValues.TemplateName = LookupTables4.GetString(393197333) Then
                ' Heading text is built as prefix, header box, separator, then sub-header box.
                ' Either box can be blank and the prefix and separator still appear.
                ExportReport2.Fields(StringTable.GetString(393197115)).Text = StringTable.GetString(393197104) & FormValues.HeaderBox.Text & LookupTables7.GetString(393197099) & FormValues.SubHeaderBox.Text
            End If

            ' A line is applied only when its text, font name and font size each differ from their
            ' looked-up values and the template matches. VB's And evaluates every operand, so all
            ' four lookups run even when the template differs.
            If Not (FormValues.Line1Text = LookupTables7.GetString(393197369)) And Not (FormValues.Line1FontName = LookupTables6.GetString(393197354)) And Not (FormValues.Line1FontSize = StringTable.GetString(393197363)) And FormValues.TemplateName = LookupTables3.GetString(393197334) Then
                ExportReport2.Fields(StringTables.GetString(1577520932)).Text = FormValues.Line1Text
                ExportReport2.Fields(LookupTables7.GetString(393197096)).Font.Name = FormValues.Line1FontName
                ' CSng parses with the current culture, so "10.5" and "10,5" read differently by
                ' locale. Text that is not a number throws InvalidCastException and skips every
                ' later line. Example: "12" gives 12.0F.
                ExportReport2.Fields(LookupTables5.GetString(393197540)).Font.Size = CSng(FormValues.Line1FontSize)
                ' The style tests are separate Ifs, not ElseIf. If two style values compare equal,
                ' both branches run and their flags add up. This method only turns flags on, so a
                ' flag already set on a field stays set.
                If FormValues.Line1Style = Lexicon.GetString(393197107) Then
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                End If
                ' Each flag in a branch is written to the field named by its own lookup. Moving a
                ' line to a different field means updating every lookup in that branch, not just
                ' the text one.
                If FormValues.Line1Style = StringTable.GetString(393197111) Then
                    ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                    ExportReport2.Fields(StringTable.GetString(393197115)).Font.Italic = True
                End If
                If FormValues.Line1Style = Lexicon.GetString(393197106) Then
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                    ExportReport2.Fields(Lexicon.GetString(393197105)).Font.Underline = True
                End If
                ' This branch sets all three flags. The branches above set one or two.
                If FormValues.Line1Style = LookupTables4.GetString(393197508) Then
                    ExportReport2.Fields(StringTable.GetString(393197115)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
                    ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Underline = True
                End If
                If FormValues.Line1Style = StringTable.GetString(393197110) Then
                    ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Italic = True
                End If
                If FormValues.Line1Style = StringTables.GetString(1577520928) Then
                    ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
                End If
            End If

            If Not (FormValues.Line2Text = LookupTables.GetString(393197369)) And Not (FormValues.Line2FontName = StringTable.GetString(393197363)) And Not (FormValues.Line2FontSize = LookupTables3.GetString(393197369)) And FormValues.TemplateName = Lexicon.GetString(393197401) Then
                ExportReport2.Fields(LookupTables6.GetString(393197535)).Text = FormValues.Line2Text
                ExportReport2.Fields(LookupTables.GetString(393197118)).Font.Name = FormValues.Line2FontName
                ExportReport2.Fields(StringTables.GetString(1577520929)).Font.Size = CSng(FormValues.Line2FontSize)
                If FormValues.Line2Style = LookupTables2.GetText(393197504) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                End If
                If FormValues.Line2Style = LookupTables3.GetString(393197508) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                    ExportReport2.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                End If
                If FormValues.Line2Style = LookupTables2.GetText(393197511) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                    ExportReport2.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
                End If
                If FormValues.Line2Style = LookupTables7.GetString(393197095) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
                    ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
                End If
                If FormValues.Line2Style = LookupTables3.GetString(393197114) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
                End If
                If FormValues.Line2Style = LookupTables6.GetString(393197534) Then
                    ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
                End If
            End If

            If Not (FormValues.Line3Text = LookupTables5.GetString(393197341)) And Not (FormValues.Line3FontName = LookupTables3.GetString(393197369)) And Not (FormValues.Line3FontSize = Lexicon.GetString(393197374)) And FormValues.TemplateName = LookupTables2.GetText(393197337) Then
                ExportReport2.Fields(StringTable.GetString(393197109)).Text = FormValues.Line3Text
                ExportReport2.Fields(LookupTables5.GetString(393197523)).Font.Name = FormValues.Line3FontName
                ExportReport2.Fields(LookupTables6.GetString(393197533)).Font.Size = CSng(FormValues.Line3FontSize)
                If FormValues.Line3Style = LookupTables4.GetString(393197115) Then
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Bold = True
                End If
                If FormValues.Line3Style = Lexicon.GetString(393197104) Then
                    ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                    ExportReport2.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                End If
                If FormValues.Line3Style = LookupTables4.GetString(393197114) Then
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
                End If
                If FormValues.Line3Style = LookupTables.GetString(393197117) Then
                    ExportReport2.Fields(Lexicon.GetString(393197111)).Font.Bold = True
                    ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Italic = True
                    ExportReport2.Fields(StringTable.GetString(393197109)).Font.Underline = True
                End If
                If FormValues.Line3Style = Lexicon.GetString(393197110) Then
                    ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Italic = True
                End If
                If FormValues.Line3Style = StringTable.GetString(393197108) Then
                    ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Underline = True
                End If
            End If

            If Not (FormValues.Line4Text = StringTables.GetString(1577521140)) And Not (FormValues.Line4FontName = Lexicon.GetString(393197374)) And Not (FormValues.Line4FontSize = LookupTables2.GetText(393197357)) And FormValues.TemplateName = LookupTables4.GetString(393197418) Then
                ExportReport2.Fields(LookupTables3.GetString(393197113)).Text = FormValues.Line4Text
                ExportReport2.Fields(StringTables.GetString(1577520931)).Font.Name = FormValues.Line4FontName
                ' CSng parse as above. The value reaches Font.Size unchanged, with no range check
                ' in this method.
                ExportReport2.Fields(StringTable.GetString(393197099)).Font.Size = CSng(FormValues.Line4FontSize)
                If FormValues.Line4Style = LookupTables7.GetString(393197093) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                End If
                If FormValues.Line4Style = LookupTables2.GetText(393197509) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                    ExportReport2.Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                End If
                If FormValues.Line4Style = LookupTables7.GetString(393197092) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
                End If
                If FormValues.Line4Style = LookupTables5.GetString(393197522) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197508)).Font.Bold = True
                    ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
                    ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
                End If
                If FormValues.Line4Style = LookupTables2.GetText(393197115) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
                End If
                If FormValues.Line4Style = LookupTables3.GetString(393197112) Then
                    ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
                End If
            End If

            If Not (FormValues.Line5Text = LookupTables6.GetString(393197354)) And Not (FormValues.Line5FontName = LookupTables2.GetText(393197357)) And Not (FormValues.Line5FontSize = LookupTables4.GetString(393197363)) And FormValues.TemplateName = LookupTables7.GetString(393197412) Then
                ExportReport2.Fields(Lexicon.GetString(393197109)).Text = FormValues.Line5Text
                ExportReport2.Fields(LookupTables6.GetString(393197523)).Font.Name = FormValues.Line5FontName
                ExportReport2.Fields(LookupTables3.GetString(393197119)).Font.Size = CSng(FormValues.Line5FontSize)
                If FormValues.Line5Style = LookupTables.GetString(393197107) Then
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                End If
                If FormValues.Line5Style = LookupTables4.GetString(393197112) Then
                    ExportReport2.Fields(StringTable.GetString(393197098)).Font.Bold = True
                    ExportReport2.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                End If
                If FormValues.Line5Style = LookupTables.GetString(393197106) Then
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                    ExportReport2.Fields(LookupTables.GetString(393197105)).Font.Underline = True
                End If
                If FormValues.Line5Style = StringTables.GetString(1577520940) Then
                    ExportReport2.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
                    ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Italic = True
                    ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Underline = True
                End If
                If FormValues.Line5Style = LookupTables4.GetString(393197118) Then
                    ExportReport2.Fields(StringTable.GetString(393197098)).Font.Italic = True
                End If
                If FormValues.Line5Style = Lexicon.GetString(393197108) Then
                    ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Underline = True
                End If
            End If

            If Not (FormValues.Line6Text = StringTable.GetString(393197363)) And Not (FormValues.Line6FontName = LookupTables4.GetString(393197363)) And Not (FormValues.Line6FontSize = LookupTables7.GetString(393197369)) And FormValues.TemplateName = LookupTables.GetString(393197322) Then
                ExportReport2.Fields(LookupTables2.GetText(393197114)).Text = FormValues.Line6Text
                ExportReport2.Fields(StringTable.GetString(393197097)).Font.Name = FormValues.Line6FontName
                ExportReport2.Fields(Lexicon.GetString(393197099)).Font.Size = CSng(FormValues.Line6FontSize)
                If FormValues.Line6Style = LookupTables5.GetString(393197520) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                End If
                If FormValues.Line6Style = LookupTables7.GetString(393197082) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                    ExportReport2.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                End If
                If FormValues.Line6Style = LookupTables5.GetString(393197527) Then
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                    ExportReport2.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
                End If
                If FormValues.Line6Style = LookupTables6.GetString(393197522) Then
                    ExportReport2.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
                    ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
                    ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Underline = True
                End If
                If FormValues.Line6Style = LookupTables7.GetString(393197080) Then
                    ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
                End If
                If FormValues.Line6Style = LookupTables2.GetText(393197113) Then
                    ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
                End If
            End If
        End Sub
    End Class
End Namespace
