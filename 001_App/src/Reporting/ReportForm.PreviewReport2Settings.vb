' Copies the header, subtitle, body, footer, note and signature settings from ReportSettings onto
' named fields of PreviewReport2, and also steps the RecordTable binding forward and runs a report
' batch when RefreshTimer ticks. Each of the six section blocks in ApplyPreviewReport2Settings
' runs only when its text, font name and font size all differ from looked-up values and SectionKey
' equals that block's own looked-up key. Every field name and style value is fetched by numeric
' key from the lookup classes at call time. Style flags are only ever set to True here, so
' formatting applied by an earlier call stays on a field. The timer handler stops RefreshTimer
' before calling RunReportBatch, so each start of the timer leads to one batch run.
Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits Form

        ''' <summary>
        ''' Reads ReportSettings and writes into PreviewReport2.Fields, choosing each field by a
        ''' string returned from a lookup call. The blocks run in a fixed order (header, subtitle,
        ''' body, footer, note, signature), and each block is tested on its own. If an early block
        ''' throws, the later blocks are not applied.
        ''' </summary>
        Private Sub ApplyPreviewReport2Settings()
            ' VB's And does not short-circuit, so all four lookups and comparisons run even when
            ' the first test already fails. The block is entered only when text, font name and
            ' size each differ from their looked-up values and SectionKey equals the looked-up
            ' key.
            If ReportSettings.HeaderText <> LookupTables3.GetString(393197369) And ReportSettings.HeaderFontName <> LookupTables7.GetString(393197369) And ReportSettings.HeaderFontSize <> LookupTables.GetString(393197369) And ReportSettings.SectionKey = LookupTables5.GetString(393197333) Then
                ' The text goes into the field chosen by this key. The font name and size lines
                ' after it choose their fields with other keys, so the text, name and size may
                ' land on different fields.
                PreviewReport2.Fields(LookupTables4.GetString(393197516)).Text = ReportSettings.HeaderText
                PreviewReport2.Fields(LookupTables3.GetString(393197507)).Font.Name = ReportSettings.HeaderFontName
                ' CSng converts the stored size using the current culture. For example, "12" gives
                ' 12.0, and "10.5" gives 10.5 where the decimal separator is a dot. Text that is
                ' not a number throws InvalidCastException, and nothing in this method catches it.
                PreviewReport2.Fields(LookupTables2.GetText(393197112)).Font.Size = CSng(ReportSettings.HeaderFontSize)
                ' The six style checks are separate If statements, not ElseIf, so every check
                ' whose looked-up value equals HeaderStyle runs and its flags add up. In order,
                ' they set bold; bold and italic; bold and underline; all three; italic only; and
                ' underline only.
                If ReportSettings.HeaderStyle = StringTables.GetString(1577520937) Then
                    PreviewReport2.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                End If
                ' Here bold and italic are set on two fields chosen by two different lookup keys,
                ' not necessarily on the field whose text was set above.
                If ReportSettings.HeaderStyle = LookupTables.GetString(393197109) Then
                    PreviewReport2.Fields(Lexicon.GetString(393197105)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables.GetString(393197505)).Font.Italic = True
                End If
                If ReportSettings.HeaderStyle = StringTables.GetString(1577520938) Then
                    PreviewReport2.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                    PreviewReport2.Fields(StringTables.GetString(1577520932)).Font.Underline = True
                End If
                ' As a worked case, if HeaderStyle equals this value, three flags are turned on:
                ' Bold on one looked-up field, Italic on a second and Underline on a third.
                ' Nothing here clears a flag that an earlier call set.
                If ReportSettings.HeaderStyle = StringTable.GetString(393197101) Then
                    PreviewReport2.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                    PreviewReport2.Fields(StringTable.GetString(393197115)).Font.Italic = True
                    PreviewReport2.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
                End If
                ' Only Italic is set here. Bold is left as it was, which may still be True from a
                ' previous call.
                If ReportSettings.HeaderStyle = LookupTables.GetString(393197108) Then
                    PreviewReport2.Fields(Lexicon.GetString(393197105)).Font.Italic = True
                End If
                If ReportSettings.HeaderStyle = LookupTables4.GetString(393197105) Then
                    PreviewReport2.Fields(StringTable.GetString(393197115)).Font.Underline = True
                End If
            End If

            ' The subtitle block uses the same gate and style pattern as the header block. It is
            ' entered only when SectionKey matches this block's own looked-up key, and whether it
            ' can run in the same call as the header block depends on what the lookups return.
            If ReportSettings.SubtitleText <> Lexicon.GetString(393197374) And ReportSettings.SubtitleFontName <> LookupTables.GetString(393197369) And ReportSettings.SubtitleFontSize <> LookupTables5.GetString(393197341) And ReportSettings.SectionKey = StringTables.GetString(1577521144) Then
                PreviewReport2.Fields(LookupTables7.GetString(393197094)).Text = ReportSettings.SubtitleText
                PreviewReport2.Fields(Lexicon.GetString(393197097)).Font.Name = ReportSettings.SubtitleFontName
                ' The same CSng rules apply as for the header size: parsing follows the current
                ' culture, and non-numeric text throws before the style checks below run.
                PreviewReport2.Fields(LookupTables4.GetString(393197117)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
                ' The subtitle style checks follow the same six-way pattern as the header: bold,
                ' bold and italic, bold and underline, all three, italic, and underline. Each
                ' check runs independently against SubtitleStyle.
                If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197520) Then
                    PreviewReport2.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197524) Then
                    PreviewReport2.Fields(LookupTables2.GetText(393197510)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197527) Then
                    PreviewReport2.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
                End If
                ' Bold, italic and underline are spread across three fields picked by three
                ' separate lookup keys.
                If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197117) Then
                    PreviewReport2.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                    PreviewReport2.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197515) Then
                    PreviewReport2.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
                End If
                If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197087) Then
                    PreviewReport2.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
                End If
            End If

            ' The body block copies BodyText, BodyFontName and BodyFontSize when all three differ
            ' from their looked-up values and SectionKey matches this block's key.
            If ReportSettings.BodyText <> LookupTables2.GetText(393197357) And ReportSettings.BodyFontName <> LookupTables5.GetString(393197341) And ReportSettings.BodyFontSize <> StringTables.GetString(1577521140) And ReportSettings.SectionKey = LookupTables6.GetString(393197430) Then
                PreviewReport2.Fields(LookupTables.GetString(393197116)).Text = ReportSettings.BodyText
                PreviewReport2.Fields(LookupTables2.GetText(393197118)).Font.Name = ReportSettings.BodyFontName
                PreviewReport2.Fields(LookupTables7.GetString(393197086)).Font.Size = CSng(ReportSettings.BodyFontSize)
                ' The body style checks follow the same additive pattern. Each matching value
                ' turns flags on and never off, so the resulting font state also depends on
                ' earlier calls.
                If ReportSettings.BodyStyle = StringTable.GetString(393197096) Then
                    PreviewReport2.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                End If
                If ReportSettings.BodyStyle = StringTables.GetString(1577520942) Then
                    PreviewReport2.Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                    PreviewReport2.Fields(StringTables.GetString(1577520930)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = StringTable.GetString(393197103) Then
                    PreviewReport2.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                    PreviewReport2.Fields(StringTable.GetString(393197109)).Font.Underline = True
                End If
                If ReportSettings.BodyStyle = Lexicon.GetString(393197098) Then
                    PreviewReport2.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                    PreviewReport2.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                    PreviewReport2.Fields(LookupTables.GetString(393197116)).Font.Underline = True
                End If
                If ReportSettings.BodyStyle = StringTables.GetString(1577520943) Then
                    PreviewReport2.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
                End If
                If ReportSettings.BodyStyle = LookupTables.GetString(393197104) Then
                    PreviewReport2.Fields(Lexicon.GetString(393197111)).Font.Underline = True
                End If
            End If

            ' The footer block uses the same gate as the others. Its text, font name and size are
            ' written to fields chosen by three separate keys.
            If ReportSettings.FooterText <> LookupTables4.GetString(393197363) And ReportSettings.FooterFontName <> StringTables.GetString(1577521140) And ReportSettings.FooterFontSize <> LookupTables6.GetString(393197354) And ReportSettings.SectionKey = StringTable.GetString(393197437) Then
                PreviewReport2.Fields(LookupTables5.GetString(393197521)).Text = ReportSettings.FooterText
                PreviewReport2.Fields(LookupTables4.GetString(393197116)).Font.Name = ReportSettings.FooterFontName
                PreviewReport2.Fields(LookupTables.GetString(393197111)).Font.Size = CSng(ReportSettings.FooterFontSize)
                ' For FooterStyle, the first and third checks both set Bold on the footer text
                ' field, and the third also sets Underline on another looked-up field.
                If ReportSettings.FooterStyle = LookupTables3.GetString(393197116) Then
                    PreviewReport2.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                End If
                If ReportSettings.FooterStyle = LookupTables6.GetString(393197526) Then
                    PreviewReport2.Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables3.GetString(393197107) Then
                    PreviewReport2.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
                End If
                ' This is the all-three case for the footer. If FooterStyle matches, bold, italic
                ' and underline are each set on a different looked-up field.
                If ReportSettings.FooterStyle = LookupTables2.GetText(393197119) Then
                    PreviewReport2.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                    PreviewReport2.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
                End If
                If ReportSettings.FooterStyle = LookupTables6.GetString(393197525) Then
                    PreviewReport2.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
                End If
                If ReportSettings.FooterStyle = LookupTables5.GetString(393197514) Then
                    PreviewReport2.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
                End If
            End If

            ' The note block is entered only when NoteText, NoteFontName and NoteFontSize all
            ' differ from their looked-up values and SectionKey matches this block's key.
            If ReportSettings.NoteText <> LookupTables7.GetString(393197369) And ReportSettings.NoteFontName <> LookupTables6.GetString(393197354) And ReportSettings.NoteFontSize <> StringTable.GetString(393197363) And ReportSettings.SectionKey = LookupTables3.GetString(393197334) Then
                PreviewReport2.Fields(StringTables.GetString(1577520941)).Text = ReportSettings.NoteText
                PreviewReport2.Fields(LookupTables7.GetString(393197085)).Font.Name = ReportSettings.NoteFontName
                ' CSng applies here too. A NoteFontSize that cannot be parsed throws and stops the
                ' signature block from being applied.
                PreviewReport2.Fields(LookupTables5.GetString(393197513)).Font.Size = CSng(ReportSettings.NoteFontSize)
                If ReportSettings.NoteStyle = Lexicon.GetString(393197107) Then
                    PreviewReport2.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                End If
                If ReportSettings.NoteStyle = StringTable.GetString(393197111) Then
                    PreviewReport2.Fields(LookupTables.GetString(393197105)).Font.Bold = True
                    PreviewReport2.Fields(StringTable.GetString(393197098)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = Lexicon.GetString(393197106) Then
                    PreviewReport2.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                    PreviewReport2.Fields(Lexicon.GetString(393197109)).Font.Underline = True
                End If
                ' This is the note's all-three case. Only the underline flag goes on the field
                ' that received NoteText; bold and italic go to fields picked by two other keys.
                If ReportSettings.NoteStyle = LookupTables4.GetString(393197508) Then
                    PreviewReport2.Fields(StringTable.GetString(393197098)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                    PreviewReport2.Fields(StringTables.GetString(1577520941)).Font.Underline = True
                End If
                If ReportSettings.NoteStyle = StringTable.GetString(393197110) Then
                    PreviewReport2.Fields(LookupTables.GetString(393197105)).Font.Italic = True
                End If
                If ReportSettings.NoteStyle = StringTables.GetString(1577520928) Then
                    PreviewReport2.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
                End If
            End If

            ' The signature block is the last one. Like the others, it sets formatting flags only
            ' to True, so the caller cannot use this method to remove formatting from a signature
            ' field.
            If ReportSettings.SignatureText <> LookupTables.GetString(393197369) And ReportSettings.SignatureFontName <> StringTable.GetString(393197363) And ReportSettings.SignatureFontSize <> LookupTables3.GetString(393197369) And ReportSettings.SectionKey = Lexicon.GetString(393197401) Then
                PreviewReport2.Fields(LookupTables6.GetString(393197521)).Text = ReportSettings.SignatureText
                PreviewReport2.Fields(LookupTables.GetString(393197110)).Font.Name = ReportSettings.SignatureFontName
                PreviewReport2.Fields(StringTables.GetString(1577520936)).Font.Size = CSng(ReportSettings.SignatureFontSize)
                ' The signature style checks repeat the six-way pattern; every matching check
                ' runs, and its flags combine with any already set.
                If ReportSettings.SignatureStyle = LookupTables2.GetText(393197504) Then
                    PreviewReport2.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                End If
                If ReportSettings.SignatureStyle = LookupTables3.GetString(393197508) Then
                    PreviewReport2.Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
                End If
                If ReportSettings.SignatureStyle = LookupTables2.GetText(393197511) Then
                    PreviewReport2.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables2.GetText(393197114)).Font.Underline = True
                End If
                ' If SignatureStyle matches this value, bold, italic and underline are spread over
                ' three fields chosen by separate keys.
                If ReportSettings.SignatureStyle = LookupTables7.GetString(393197095) Then
                    PreviewReport2.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                    PreviewReport2.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                    PreviewReport2.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
                End If
                If ReportSettings.SignatureStyle = LookupTables3.GetString(393197114) Then
                    PreviewReport2.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
                End If
                If ReportSettings.SignatureStyle = LookupTables6.GetString(393197534) Then
                    PreviewReport2.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
                End If
            End If
        End Sub

        ''' <summary>
        ''' Advances the current row of RecordTable for every control on this form bound through the
        ''' same BindingContext entry.
        ''' </summary>
        Private Sub MoveToNextRecord()
            ' The binding manager's Position setter clamps its value. With 5 rows and Position 4,
            ' adding 1 leaves Position at 4, and an empty list stays at -1, so calling this at the
            ' end is harmless.
            Me.BindingContext(RecordTable).Position += 1
        End Sub

        ''' <summary>
        ''' Handles RefreshTimer.Tick by running one report batch.
        ''' </summary>
        Private Sub OnRefreshTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
            ' The timer is stopped before the batch runs, so it works as a one-shot trigger. It
            ' ticks again only if something calls Start after this handler.
            RefreshTimer.Stop()
            RunReportBatch()
        End Sub
    End Class
End Namespace
