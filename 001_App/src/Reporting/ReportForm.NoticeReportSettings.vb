' Copies six groups of section settings (header, subtitle, body, footer, note, signature) from
' ReportSettings onto fields of NoticeReport. Each group has the same shape: a guard compares
' three of its settings and the shared SectionKey with strings fetched by numeric key from the
' lookup tables. If the guard passes, the group writes the text, font name and font size, then
' tests its style setting against six looked-up values. Each matching test turns on bold, italic
' or underline for one to three fields. ReportSettings and NoticeReport must both be populated
' before ApplyNoticeReportSettings runs, since every step reads or writes them directly.
Imports App.Lookup
Imports Messages

Namespace Reporting

    Partial Public NotInheritable Class ReportForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Works only by side effect on NoticeReport.Fields. Every field key and every comparison
        ''' value comes from a GetString or GetText call at the moment it is needed, so what each
        ''' step touches depends entirely on the string that call returns. The method sets font
        ''' flags to True and never to False, so a flag already on a field stays on after this runs.
        ''' </summary>
        Private Sub ApplyNoticeReportSettings()

            ' The operator is And, not AndAlso, so all four comparisons are evaluated even after
            ' one fails. The block runs only when the text, font name and size each differ from
            ' their looked-up strings and SectionKey equals its looked-up string. SectionKey is
            ' tested against a different lookup in each of the six blocks, so it selects which
            ' group or groups apply.
            If ReportSettings.HeaderText <> LookupTables7.GetString(393197369) And ReportSettings.HeaderFontName <> LookupTables6.GetString(393197354) And ReportSettings.HeaderFontSize <> StringTable.GetString(393197363) And ReportSettings.SectionKey = LookupTables3.GetString(393197334) Then
                ' The text, font name and font size lines each fetch their field key through a
                ' separate lookup call, so they reach the same field only if those calls return
                ' the same string.
                NoticeReport.Fields(StringTables.GetString(1577520932)).Text = ReportSettings.HeaderText
                NoticeReport.Fields(LookupTables7.GetString(393197096)).Font.Name = ReportSettings.HeaderFontName
                ' The size is kept as a string in the settings and converted here with CSng. Under
                ' a culture that uses a period as the decimal separator, "12" becomes 12.0 and
                ' "10.5" becomes 10.5. A value CSng cannot parse throws InvalidCastException and
                ' stops the method before any later group is applied.
                NoticeReport.Fields(LookupTables5.GetString(393197540)).Font.Size = CSng(ReportSettings.HeaderFontSize)
                ' The six style tests are separate If statements rather than ElseIf. If two
                ' looked-up values were equal, both branches would run, and their flags would add
                ' up rather than replace each other.
                If ReportSettings.HeaderStyle = Lexicon.GetString(393197107) Then
                    NoticeReport.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                End If
                ' This style value affects two fields: one gets bold and a second gets italic. The
                ' second key comes from a different lookup than the bold key.
                If ReportSettings.HeaderStyle = StringTable.GetString(393197111) Then
                    NoticeReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                    NoticeReport.Fields(StringTable.GetString(393197115)).Font.Italic = True
                End If
                If ReportSettings.HeaderStyle = Lexicon.GetString(393197106) Then
                    NoticeReport.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                    NoticeReport.Fields(Lexicon.GetString(393197105)).Font.Underline = True
                End If
                ' The three-flag case: one field gets bold, another italic and a third underline.
                ' If the lookups return one key for all three, that single field ends up bold,
                ' italic and underlined together.
                If ReportSettings.HeaderStyle = LookupTables4.GetString(393197508) Then
                    NoticeReport.Fields(StringTable.GetString(393197115)).Font.Bold = True
                    NoticeReport.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
                    NoticeReport.Fields(StringTables.GetString(1577520932)).Font.Underline = True
                End If
                If ReportSettings.HeaderStyle = StringTable.GetString(393197110) Then
                    NoticeReport.Fields(LookupTables.GetString(393197505)).Font.Italic = True
                End If
                ' A single-flag case that only sets underline; any bold or italic already on that
                ' field from earlier is left in place.
                If ReportSettings.HeaderStyle = StringTables.GetString(1577520928) Then
                    NoticeReport.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
                End If
            End If

            ' The subtitle group uses the same guard shape as the header: three inequality checks
            ' plus a SectionKey equality. Each comparison string comes from its own table call, so
            ' the values that count as unset here may differ from the header's.
            If ReportSettings.SubtitleText <> LookupTables.GetString(393197369) And ReportSettings.SubtitleFontName <> StringTable.GetString(393197363) And ReportSettings.SubtitleFontSize <> LookupTables3.GetString(393197369) And ReportSettings.SectionKey = Lexicon.GetString(393197401) Then
                NoticeReport.Fields(LookupTables6.GetString(393197535)).Text = ReportSettings.SubtitleText
                NoticeReport.Fields(LookupTables.GetString(393197118)).Font.Name = ReportSettings.SubtitleFontName
                ' The same CSng conversion and parse failure apply as for the header size, using
                ' SubtitleFontSize.
                NoticeReport.Fields(StringTables.GetString(1577520929)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
                ' Subtitle styles mix GetText calls on LookupTables2 with GetString calls on other
                ' tables. The order of tests matches the header: bold, bold plus italic, bold plus
                ' underline, all three, italic, and underline.
                If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197504) Then
                    NoticeReport.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197508) Then
                    NoticeReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                    NoticeReport.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                End If
                ' Sets bold on the subtitle text field's key and underline on a key from a
                ' separate GetText call.
                If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197511) Then
                    NoticeReport.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                    NoticeReport.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197095) Then
                    NoticeReport.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
                    NoticeReport.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
                    NoticeReport.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197114) Then
                    NoticeReport.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197534) Then
                    NoticeReport.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
                End If
            End If

            ' The body group applies only when SectionKey equals the value returned by
            ' LookupTables2.GetText, and its three body settings differ from their looked-up
            ' strings.
            If ReportSettings.BodyText <> LookupTables5.GetString(393197341) And ReportSettings.BodyFontName <> LookupTables3.GetString(393197369) And ReportSettings.BodyFontSize <> Lexicon.GetString(393197374) And ReportSettings.SectionKey = LookupTables2.GetText(393197337) Then
                NoticeReport.Fields(StringTable.GetString(393197109)).Text = ReportSettings.BodyText
                NoticeReport.Fields(LookupTables5.GetString(393197523)).Font.Name = ReportSettings.BodyFontName
                ' BodyFontSize is converted with CSng like the other sizes. For example, "9" gives
                ' 9.0, which is then assigned as the field's Font.Size.
                NoticeReport.Fields(LookupTables6.GetString(393197533)).Font.Size = CSng(ReportSettings.BodyFontSize)
                ' The body's first style test uses the same field key as the text assignment. Bold
                ' therefore lands on the field whose Text was just set, as long as that key
                ' resolves to a field.
                If ReportSettings.BodyStyle = LookupTables4.GetString(393197115) Then
                    NoticeReport.Fields(StringTable.GetString(393197109)).Font.Bold = True
                End If
                If ReportSettings.BodyStyle = Lexicon.GetString(393197104) Then
                    NoticeReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                    NoticeReport.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = LookupTables4.GetString(393197114) Then
                    NoticeReport.Fields(StringTable.GetString(393197109)).Font.Bold = True
                    NoticeReport.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
                End If
                ' Three flags on three separately looked-up keys, one of which is the body text
                ' key; that one receives the underline.
                If ReportSettings.BodyStyle = LookupTables.GetString(393197117) Then
                    NoticeReport.Fields(Lexicon.GetString(393197111)).Font.Bold = True
                    NoticeReport.Fields(LookupTables.GetString(393197116)).Font.Italic = True
                    NoticeReport.Fields(StringTable.GetString(393197109)).Font.Underline = True
                End If
                If ReportSettings.BodyStyle = Lexicon.GetString(393197110) Then
                    NoticeReport.Fields(StringTables.GetString(1577520930)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = StringTable.GetString(393197108) Then
                    NoticeReport.Fields(LookupTables.GetString(393197116)).Font.Underline = True
                End If
            End If

            ' The footer guard follows the same pattern. Its comparison strings come from
            ' StringTables, Lexicon and LookupTables2, and its SectionKey match comes from
            ' LookupTables4.
            If ReportSettings.FooterText <> StringTables.GetString(1577521140) And ReportSettings.FooterFontName <> Lexicon.GetString(393197374) And ReportSettings.FooterFontSize <> LookupTables2.GetText(393197357) And ReportSettings.SectionKey = LookupTables4.GetString(393197418) Then
                NoticeReport.Fields(LookupTables3.GetString(393197113)).Text = ReportSettings.FooterText
                NoticeReport.Fields(StringTables.GetString(1577520931)).Font.Name = ReportSettings.FooterFontName
                ' The footer size is converted with CSng, and a non-numeric string raises before
                ' the note and signature groups are reached.
                NoticeReport.Fields(StringTable.GetString(393197099)).Font.Size = CSng(ReportSettings.FooterFontSize)
                ' Footer style tests run in the same six-case order; each case only ever sets
                ' flags to True.
                If ReportSettings.FooterStyle = LookupTables7.GetString(393197093) Then
                    NoticeReport.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                End If
                If ReportSettings.FooterStyle = LookupTables2.GetText(393197509) Then
                    NoticeReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                    NoticeReport.Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables7.GetString(393197092) Then
                    NoticeReport.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                    NoticeReport.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
                End If
                ' Sets bold, italic and underline on three keys. The underline goes to the same
                ' key that received the footer text.
                If ReportSettings.FooterStyle = LookupTables5.GetString(393197522) Then
                    NoticeReport.Fields(LookupTables2.GetText(393197508)).Font.Bold = True
                    NoticeReport.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
                    NoticeReport.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
                End If
                If ReportSettings.FooterStyle = LookupTables2.GetText(393197115) Then
                    NoticeReport.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables3.GetString(393197112) Then
                    NoticeReport.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
                End If
            End If

            ' The note group requires SectionKey to equal the value from LookupTables7 plus three
            ' inequality checks on the note text, font name and font size settings.
            If ReportSettings.NoteText <> LookupTables6.GetString(393197354) And ReportSettings.NoteFontName <> LookupTables2.GetText(393197357) And ReportSettings.NoteFontSize <> LookupTables4.GetString(393197363) And ReportSettings.SectionKey = LookupTables7.GetString(393197412) Then
                NoticeReport.Fields(Lexicon.GetString(393197109)).Text = ReportSettings.NoteText
                NoticeReport.Fields(LookupTables6.GetString(393197523)).Font.Name = ReportSettings.NoteFontName
                ' The note font size passes through CSng. A size like "8.5" becomes 8.5 under a
                ' period-decimal culture but can parse differently under a culture that uses a
                ' comma.
                NoticeReport.Fields(LookupTables3.GetString(393197119)).Font.Size = CSng(ReportSettings.NoteFontSize)
                ' The note's style branches have the same structure as the other groups, testing
                ' NoteStyle against six separately fetched values.
                If ReportSettings.NoteStyle = LookupTables.GetString(393197107) Then
                    NoticeReport.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                End If
                If ReportSettings.NoteStyle = LookupTables4.GetString(393197112) Then
                    NoticeReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
                    NoticeReport.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = LookupTables.GetString(393197106) Then
                    NoticeReport.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                    NoticeReport.Fields(LookupTables.GetString(393197105)).Font.Underline = True
                End If
                ' Sets three flags on keys from LookupTables4, StringTables and Lexicon. Underline
                ' is placed on the key used for the note text.
                If ReportSettings.NoteStyle = StringTables.GetString(1577520940) Then
                    NoticeReport.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
                    NoticeReport.Fields(StringTables.GetString(1577520941)).Font.Italic = True
                    NoticeReport.Fields(Lexicon.GetString(393197109)).Font.Underline = True
                End If
                If ReportSettings.NoteStyle = LookupTables4.GetString(393197118) Then
                    NoticeReport.Fields(StringTable.GetString(393197098)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = Lexicon.GetString(393197108) Then
                    NoticeReport.Fields(StringTables.GetString(1577520941)).Font.Underline = True
                End If
            End If

            ' The signature group is the last block; it runs only when SectionKey matches the
            ' LookupTables value and the three signature settings differ from their looked-up
            ' strings.
            If ReportSettings.SignatureText <> StringTable.GetString(393197363) And ReportSettings.SignatureFontName <> LookupTables4.GetString(393197363) And ReportSettings.SignatureFontSize <> LookupTables7.GetString(393197369) And ReportSettings.SectionKey = LookupTables.GetString(393197322) Then
                NoticeReport.Fields(LookupTables2.GetText(393197114)).Text = ReportSettings.SignatureText
                NoticeReport.Fields(StringTable.GetString(393197097)).Font.Name = ReportSettings.SignatureFontName
                ' CSng converts SignatureFontSize. A parse failure here leaves all earlier groups
                ' already applied, because nothing is rolled back.
                NoticeReport.Fields(Lexicon.GetString(393197099)).Font.Size = CSng(ReportSettings.SignatureFontSize)
                ' Signature styles use the same six-case structure, and the bold-only case targets
                ' the signature text key.
                If ReportSettings.SignatureStyle = LookupTables5.GetString(393197520) Then
                    NoticeReport.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                End If
                If ReportSettings.SignatureStyle = LookupTables7.GetString(393197082) Then
                    NoticeReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                    NoticeReport.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                End If
                If ReportSettings.SignatureStyle = LookupTables5.GetString(393197527) Then
                    NoticeReport.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                    NoticeReport.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
                End If
                ' The all-three-flags case for the signature. Its text key from
                ' LookupTables2.GetText receives the underline, while bold and italic go to keys
                ' from LookupTables7 and LookupTables6.
                If ReportSettings.SignatureStyle = LookupTables6.GetString(393197522) Then
                    NoticeReport.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
                    NoticeReport.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
                    NoticeReport.Fields(LookupTables2.GetText(393197114)).Font.Underline = True
                End If
                If ReportSettings.SignatureStyle = LookupTables7.GetString(393197080) Then
                    NoticeReport.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
                End If
                ' The last test sets underline on the LookupTables6 key shared with the italic in
                ' the previous three-flag case.
                If ReportSettings.SignatureStyle = LookupTables2.GetText(393197113) Then
                    NoticeReport.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
                End If
            End If

        End Sub

    End Class

End Namespace
