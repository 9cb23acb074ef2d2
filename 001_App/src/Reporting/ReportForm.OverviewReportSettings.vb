' Copies text, font and style choices from ReportSettings onto fields of OverviewReport, one
' report section at a time. The single method runs six independent blocks in a fixed order:
' header, subtitle, body, footer, note and signature. Each block is guarded the same way: the
' section's text, font name and font size must all differ from looked-up values, and SectionKey
' must equal a looked-up value. A block that passes sets the field text, font name and size, then
' tests the style against six looked-up strings and turns on bold, italic or underline on fields
' chosen by looked-up keys. Every field key and comparison value comes from a GetString call on
' one of the imported tables, so which branches match is decided by those tables rather than by
' this code.
Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits Form

#Region "Custom Field Property Sub"
        ''' <summary>
        ''' Runs top to bottom with no early exit. Every section block is tested even after an
        ''' earlier one has applied, so if the lookups let SectionKey match several blocks, all of
        ''' them apply in order.
        ''' </summary>
        Private Sub ApplyOverviewReportSettings()
            ' And does not short-circuit, so all four comparisons and their GetString calls run
            ' even when the first already fails. The block runs only when all four hold. If the
            ' text, font name or size equals its looked-up value, none of the header's text, font
            ' or style is changed.
            If ReportSettings.HeaderText <> LookupTables6.GetString(393197354) And ReportSettings.HeaderFontName <> LookupTables2.GetString(393197357) And ReportSettings.HeaderFontSize <> LookupTables4.GetString(393197363) And ReportSettings.SectionKey = LookupTables7.GetString(393197412) Then
                ' Each of the text, name and size lines picks its field with its own key, so
                ' whether they reach one field or several depends on what the lookups return.
                OverviewReport.Fields(Lexicon.GetString(393197105)).Text = ReportSettings.HeaderText
                OverviewReport.Fields(LookupTables6.GetString(393197546)).Font.Name = ReportSettings.HeaderFontName
                ' CSng converts the stored size to Single, so text such as "14" becomes 14.0. Text
                ' that is not a number, including an empty string, makes CSng throw
                ' InvalidCastException. That leaves the method partway, keeping the assignments
                ' already made and skipping every later section.
                OverviewReport.Fields(LookupTables3.GetString(393197507)).Font.Size = CSng(ReportSettings.HeaderFontSize)
                ' The six style tests are separate If statements, not ElseIf, so each one is
                ' checked. If two looked-up style values are equal, both branches run. Flags are
                ' only ever set to True here, so a flag that is already on stays on whatever the
                ' style.
                If ReportSettings.HeaderStyle = LookupTables.GetString(393197107) Then
                    OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Bold = True
                End If
                ' A combined style sets each flag on a field chosen by its own key, which need not
                ' be the field whose text was set above.
                If ReportSettings.HeaderStyle = LookupTables4.GetString(393197112) Then
                    OverviewReport.Fields(StringTable.GetString(393197115)).Font.Bold = True
                    OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
                End If
                If ReportSettings.HeaderStyle = LookupTables.GetString(393197106) Then
                    OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Bold = True
                    OverviewReport.Fields(LookupTables.GetString(393197505)).Font.Underline = True
                End If
                ' This is the only header branch that sets all three flags, each through a
                ' different lookup table and key.
                If ReportSettings.HeaderStyle = StringTables.GetString(1577520940) Then
                    OverviewReport.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                    OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Italic = True
                    OverviewReport.Fields(Lexicon.GetString(393197105)).Font.Underline = True
                End If
                ' The single-flag branches for italic alone and underline alone also target fields
                ' by their own keys.
                If ReportSettings.HeaderStyle = LookupTables4.GetString(393197118) Then
                    OverviewReport.Fields(StringTable.GetString(393197115)).Font.Italic = True
                End If
                If ReportSettings.HeaderStyle = Lexicon.GetString(393197108) Then
                    OverviewReport.Fields(StringTables.GetString(1577520932)).Font.Underline = True
                End If
            End If

            ' The subtitle block uses the same four-part guard and the same order (text, font
            ' name, size, then style) against its own looked-up values. It runs whether or not the
            ' header block ran.
            If ReportSettings.SubtitleText <> StringTable.GetString(393197363) And ReportSettings.SubtitleFontName <> LookupTables4.GetString(393197363) And ReportSettings.SubtitleFontSize <> LookupTables7.GetString(393197369) And ReportSettings.SectionKey = LookupTables.GetString(393197322) Then
                OverviewReport.Fields(LookupTables2.GetString(393197510)).Text = ReportSettings.SubtitleText
                OverviewReport.Fields(StringTable.GetString(393197102)).Font.Name = ReportSettings.SubtitleFontName
                ' The same CSng rule holds: a non-numeric subtitle size throws here, after the
                ' subtitle text and font name have already been set.
                OverviewReport.Fields(Lexicon.GetString(393197097)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
                ' Subtitle styles mirror the header's six cases: bold, two-flag pairs, all three
                ' flags, and single italic or underline.
                If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197520) Then
                    OverviewReport.Fields(LookupTables2.GetString(393197510)).Font.Bold = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197082) Then
                    OverviewReport.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
                    OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197527) Then
                    OverviewReport.Fields(LookupTables2.GetString(393197510)).Font.Bold = True
                    OverviewReport.Fields(LookupTables5.GetString(393197532)).Font.Underline = True
                End If
                ' This branch turns on bold, italic and underline on three fields keyed
                ' separately.
                If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197522) Then
                    OverviewReport.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                    OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Italic = True
                    OverviewReport.Fields(LookupTables2.GetString(393197510)).Font.Underline = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197080) Then
                    OverviewReport.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables2.GetString(393197113) Then
                    OverviewReport.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
                End If
            End If

            ' The body block is guarded like the others. Its text, name and size targets each have
            ' their own key.
            If ReportSettings.BodyText <> LookupTables3.GetString(393197369) And ReportSettings.BodyFontName <> LookupTables7.GetString(393197369) And ReportSettings.BodyFontSize <> LookupTables.GetString(393197369) And ReportSettings.SectionKey = LookupTables5.GetString(393197333) Then
                OverviewReport.Fields(LookupTables4.GetString(393197113)).Text = ReportSettings.BodyText
                OverviewReport.Fields(LookupTables3.GetString(393197106)).Font.Name = ReportSettings.BodyFontName
                ' A non-numeric body size stops the method here, so footer, note and signature are
                ' left unchanged.
                OverviewReport.Fields(LookupTables2.GetString(393197118)).Font.Size = CSng(ReportSettings.BodyFontSize)
                ' Body style tests follow the same independent-If pattern, so more than one branch
                ' can apply if the lookups coincide.
                If ReportSettings.BodyStyle = StringTables.GetString(1577520937) Then
                    OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                End If
                If ReportSettings.BodyStyle = LookupTables.GetString(393197109) Then
                    OverviewReport.Fields(Lexicon.GetString(393197111)).Font.Bold = True
                    OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = StringTables.GetString(1577520938) Then
                    OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                    OverviewReport.Fields(StringTables.GetString(1577520930)).Font.Underline = True
                End If
                ' This body branch sets all three flags.
                If ReportSettings.BodyStyle = StringTable.GetString(393197101) Then
                    OverviewReport.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                    OverviewReport.Fields(StringTable.GetString(393197109)).Font.Italic = True
                    OverviewReport.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
                End If
                If ReportSettings.BodyStyle = LookupTables.GetString(393197108) Then
                    OverviewReport.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = LookupTables4.GetString(393197105) Then
                    OverviewReport.Fields(StringTable.GetString(393197109)).Font.Underline = True
                End If
            End If

            ' The footer block runs only when its three values differ from their lookups and
            ' SectionKey equals the footer's looked-up value.
            If ReportSettings.FooterText <> Lexicon.GetString(393197374) And ReportSettings.FooterFontName <> LookupTables.GetString(393197369) And ReportSettings.FooterFontSize <> LookupTables5.GetString(393197341) And ReportSettings.SectionKey = StringTables.GetString(1577521144) Then
                OverviewReport.Fields(LookupTables7.GetString(393197083)).Text = ReportSettings.FooterText
                OverviewReport.Fields(Lexicon.GetString(393197096)).Font.Name = ReportSettings.FooterFontName
                ' Size goes through CSng as in the other blocks, with the same exception on text
                ' that is not a number.
                OverviewReport.Fields(LookupTables4.GetString(393197116)).Font.Size = CSng(ReportSettings.FooterFontSize)
                ' The footer's six style cases only switch flags on and never clear one set
                ' earlier.
                If ReportSettings.FooterStyle = LookupTables6.GetString(393197520) Then
                    OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                End If
                If ReportSettings.FooterStyle = LookupTables5.GetString(393197524) Then
                    OverviewReport.Fields(LookupTables2.GetString(393197508)).Font.Bold = True
                    OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables6.GetString(393197527) Then
                    OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                    OverviewReport.Fields(LookupTables6.GetString(393197532)).Font.Underline = True
                End If
                ' This footer branch turns on bold, italic and underline across three keyed
                ' fields.
                If ReportSettings.FooterStyle = LookupTables3.GetString(393197117) Then
                    OverviewReport.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                    OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Italic = True
                    OverviewReport.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
                End If
                If ReportSettings.FooterStyle = LookupTables5.GetString(393197515) Then
                    OverviewReport.Fields(LookupTables2.GetString(393197508)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables7.GetString(393197087) Then
                    OverviewReport.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
                End If
            End If

            ' The note block uses the same four-part guard. Its size comparison draws its value
            ' from StringTables, unlike most other guards.
            If ReportSettings.NoteText <> LookupTables2.GetString(393197357) And ReportSettings.NoteFontName <> LookupTables5.GetString(393197341) And ReportSettings.NoteFontSize <> StringTables.GetString(1577521140) And ReportSettings.SectionKey = LookupTables6.GetString(393197430) Then
                OverviewReport.Fields(LookupTables.GetString(393197105)).Text = ReportSettings.NoteText
                OverviewReport.Fields(LookupTables2.GetString(393197117)).Font.Name = ReportSettings.NoteFontName
                ' A note size such as "9" becomes 9.0. Non-numeric text throws and leaves the
                ' signature section unapplied.
                OverviewReport.Fields(LookupTables7.GetString(393197085)).Font.Size = CSng(ReportSettings.NoteFontSize)
                ' Note style branches are checked one after another, and each match adds flags to
                ' what earlier branches set.
                If ReportSettings.NoteStyle = StringTable.GetString(393197096) Then
                    OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Bold = True
                End If
                If ReportSettings.NoteStyle = StringTables.GetString(1577520942) Then
                    OverviewReport.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
                    OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = StringTable.GetString(393197103) Then
                    OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Bold = True
                    OverviewReport.Fields(StringTable.GetString(393197098)).Font.Underline = True
                End If
                ' This note branch sets all three flags.
                If ReportSettings.NoteStyle = Lexicon.GetString(393197098) Then
                    OverviewReport.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                    OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Italic = True
                    OverviewReport.Fields(LookupTables.GetString(393197105)).Font.Underline = True
                End If
                If ReportSettings.NoteStyle = StringTables.GetString(1577520943) Then
                    OverviewReport.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = LookupTables.GetString(393197104) Then
                    OverviewReport.Fields(Lexicon.GetString(393197109)).Font.Underline = True
                End If
            End If

            ' The signature block is the last guard. When it fails, the method returns with only
            ' the earlier sections applied.
            If ReportSettings.SignatureText <> LookupTables4.GetString(393197363) And ReportSettings.SignatureFontName <> StringTables.GetString(1577521140) And ReportSettings.SignatureFontSize <> LookupTables6.GetString(393197354) And ReportSettings.SectionKey = StringTable.GetString(393197437) Then
                OverviewReport.Fields(LookupTables5.GetString(393197526)).Text = ReportSettings.SignatureText
                OverviewReport.Fields(LookupTables4.GetString(393197107)).Font.Name = ReportSettings.SignatureFontName
                ' CSng applies here too. A failed conversion leaves the signature text and font
                ' name set but its size and style unchanged.
                OverviewReport.Fields(LookupTables.GetString(393197110)).Font.Size = CSng(ReportSettings.SignatureFontSize)
                ' The six signature style tests finish the method, each adding flags on keyed
                ' fields.
                If ReportSettings.SignatureStyle = LookupTables3.GetString(393197116) Then
                    OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                End If
                If ReportSettings.SignatureStyle = LookupTables6.GetString(393197526) Then
                    OverviewReport.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
                    OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
                End If
                If ReportSettings.SignatureStyle = LookupTables3.GetString(393197107) Then
                    OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                    OverviewReport.Fields(LookupTables3.GetString(393197118)).Font.Underline = True
                End If
                ' This signature branch sets all three flags, on fields chosen by three different
                ' keys.
                If ReportSettings.SignatureStyle = LookupTables2.GetString(393197119) Then
                    OverviewReport.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                    OverviewReport.Fields(LookupTables2.GetString(393197114)).Font.Italic = True
                    OverviewReport.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
                End If
                If ReportSettings.SignatureStyle = LookupTables6.GetString(393197525) Then
                    OverviewReport.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                End If
                ' This is the last test in the method. When no style value matches, the signature
                ' keeps only the text, font name and size set above.
                If ReportSettings.SignatureStyle = LookupTables5.GetString(393197514) Then
                    OverviewReport.Fields(LookupTables2.GetString(393197114)).Font.Underline = True
                End If
            End If
        End Sub
#End Region

    End Class
End Namespace
