' Copies six groups of report settings (header, subtitle, body, footer, note and signature) into
' fields of ExportReport2. Every field name and every comparison value comes from a numbered
' lookup on the shared lookup classes. The one method reads the form's ReportSettings and checks
' each group's text, font name, font size and SectionKey. When a group passes, it writes the text,
' font name and size, then compares the group's style setting against six looked-up values to
' switch on bold, italic or underline. Nothing is ever switched off, so formatting the fields
' already carry is kept.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the groups in a fixed order, header first and signature last. Each group is its own
    ''' If, so the result of one never skips another. The method reads ReportSettings and writes
    ''' ExportReport2 directly, so both must be populated before it is called.
    ''' </summary>
    Private Sub ApplyExportReport2Settings()
        ' The header group applies only when all four tests hold: the text, font name and size
        ' each differ from a looked-up value, and SectionKey equals the header's looked-up key.
        ' Because And does not short-circuit, every lookup and property read in this condition
        ' runs even when an earlier test already fails.
        If ReportSettings.HeaderText <> LookupTables2.GetText(393197357) And ReportSettings.HeaderFontName <> LookupTables5.GetString(393197341) And ReportSettings.HeaderFontSize <> StringTables.GetString(1577521140) And ReportSettings.SectionKey = LookupTables6.GetString(393197430) Then
            ' Text, font name and size are written before any style flag. Each goes to the field
            ' its own lookup names, and the keys differ between these three lines, so they need
            ' not address the same field.
            Me.ExportReport2.Fields(LookupTables.GetString(393197505)).Text = ReportSettings.HeaderText
            Me.ExportReport2.Fields(LookupTables2.GetText(393197112)).Font.Name = ReportSettings.HeaderFontName
            ' CSng turns the stored size into a Single; a setting of "12" becomes 12.0. A value
            ' CSng cannot convert raises an exception, and the groups after this one are then not
            ' applied.
            Me.ExportReport2.Fields(LookupTables7.GetString(393197096)).Font.Size = CSng(ReportSettings.HeaderFontSize)
            ' The six style tests are separate Ifs, not an ElseIf chain, so every comparison runs.
            ' Flags are only ever set to True, so a field keeps any bold, italic or underline it
            ' already had.
            If ReportSettings.HeaderStyle = StringTable.GetString(393197096) Then
                Me.ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Bold = True
            End If
            ' As an example, when HeaderStyle equals this looked-up value, the field named by key
            ' 393197516 turns bold and the field named by key 1577520932 turns italic. The header
            ' text written above is not changed.
            If ReportSettings.HeaderStyle = StringTables.GetString(1577520942) Then
                Me.ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                Me.ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Italic = True
            End If
            If ReportSettings.HeaderStyle = StringTable.GetString(393197103) Then
                Me.ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                Me.ExportReport2.Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
            ' This is the only header style that touches three fields, setting bold on one, italic
            ' on another and underline on a third.
            If ReportSettings.HeaderStyle = Lexicon.GetString(393197098) Then
                Me.ExportReport2.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                Me.ExportReport2.Fields(Lexicon.GetString(393197105)).Font.Italic = True
                Me.ExportReport2.Fields(LookupTables.GetString(393197505)).Font.Underline = True
            End If
            If ReportSettings.HeaderStyle = StringTables.GetString(1577520943) Then
                Me.ExportReport2.Fields(LookupTables4.GetString(393197516)).Font.Italic = True
            End If
            ' Last header style test; if HeaderStyle matches none of the six values, the fields
            ' keep only the text, font name and size set above.
            If ReportSettings.HeaderStyle = LookupTables.GetString(393197104) Then
                Me.ExportReport2.Fields(Lexicon.GetString(393197105)).Font.Underline = True
            End If
        End If

        ' The subtitle group has the same shape as the header group, with its own three inequality
        ' tests and the subtitle section key. It is evaluated whether or not the header group ran.
        If ReportSettings.SubtitleText <> LookupTables4.GetString(393197363) And ReportSettings.SubtitleFontName <> StringTables.GetString(1577521140) And ReportSettings.SubtitleFontSize <> LookupTables6.GetString(393197354) And ReportSettings.SectionKey = StringTable.GetString(393197437) Then
            Me.ExportReport2.Fields(LookupTables5.GetString(393197532)).Text = ReportSettings.SubtitleText
            Me.ExportReport2.Fields(LookupTables4.GetString(393197117)).Font.Name = ReportSettings.SubtitleFontName
            ' The same CSng conversion rule applies: a non-numeric subtitle size stops the method
            ' before the body, footer, note and signature groups.
            Me.ExportReport2.Fields(LookupTables.GetString(393197118)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
            ' The subtitle style is compared against its own six looked-up values, in the same
            ' bold, bold-italic, bold-underline, three-field, italic and underline pattern used
            ' for the header.
            If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197116) Then
                Me.ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197526) Then
                Me.ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197107) Then
                Me.ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197119) Then
                Me.ExportReport2.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
                Me.ExportReport2.Fields(LookupTables5.GetString(393197532)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197525) Then
                Me.ExportReport2.Fields(LookupTables7.GetString(393197094)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197514) Then
                Me.ExportReport2.Fields(LookupTables2.GetText(393197510)).Font.Underline = True
            End If
        End If

        ' The body group applies only when SectionKey equals the body's looked-up key and all
        ' three body values differ from their looked-up comparison strings.
        If ReportSettings.BodyText <> LookupTables7.GetString(393197369) And ReportSettings.BodyFontName <> LookupTables6.GetString(393197354) And ReportSettings.BodyFontSize <> StringTable.GetString(393197363) And ReportSettings.SectionKey = LookupTables3.GetString(393197334) Then
            Me.ExportReport2.Fields(StringTables.GetString(1577520930)).Text = ReportSettings.BodyText
            Me.ExportReport2.Fields(LookupTables7.GetString(393197086)).Font.Name = ReportSettings.BodyFontName
            Me.ExportReport2.Fields(LookupTables5.GetString(393197523)).Font.Size = CSng(ReportSettings.BodyFontSize)
            ' The body style tests follow the same six-way pattern. Because they are independent
            ' Ifs, a style string equal to two of the looked-up values would apply both sets of
            ' flags.
            If ReportSettings.BodyStyle = Lexicon.GetString(393197107) Then
                Me.ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Bold = True
            End If
            If ReportSettings.BodyStyle = StringTable.GetString(393197111) Then
                Me.ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                Me.ExportReport2.Fields(StringTable.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.BodyStyle = Lexicon.GetString(393197106) Then
                Me.ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                Me.ExportReport2.Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = LookupTables4.GetString(393197508) Then
                Me.ExportReport2.Fields(StringTable.GetString(393197109)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
                Me.ExportReport2.Fields(StringTables.GetString(1577520930)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = StringTable.GetString(393197110) Then
                Me.ExportReport2.Fields(LookupTables.GetString(393197116)).Font.Italic = True
            End If
            If ReportSettings.BodyStyle = StringTables.GetString(1577520928) Then
                Me.ExportReport2.Fields(LookupTables4.GetString(393197113)).Font.Underline = True
            End If
        End If

        ' The footer group is guarded like the others. Its text field key shares a number with the
        ' subtitle's, but it is read through a different lookup class.
        If ReportSettings.FooterText <> LookupTables.GetString(393197369) And ReportSettings.FooterFontName <> StringTable.GetString(393197363) And ReportSettings.FooterFontSize <> LookupTables3.GetString(393197369) And ReportSettings.SectionKey = Lexicon.GetString(393197401) Then
            Me.ExportReport2.Fields(LookupTables6.GetString(393197532)).Text = ReportSettings.FooterText
            Me.ExportReport2.Fields(LookupTables.GetString(393197111)).Font.Name = ReportSettings.FooterFontName
            Me.ExportReport2.Fields(StringTables.GetString(1577520931)).Font.Size = CSng(ReportSettings.FooterFontSize)
            ' The footer style only adds bold, italic or underline to fields named by lookups; the
            ' footer text, font name and size set above are left as written.
            If ReportSettings.FooterStyle = LookupTables2.GetText(393197504) Then
                Me.ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
            End If
            If ReportSettings.FooterStyle = LookupTables3.GetString(393197508) Then
                Me.ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables2.GetText(393197511) Then
                Me.ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
            If ReportSettings.FooterStyle = LookupTables7.GetString(393197095) Then
                Me.ExportReport2.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
                Me.ExportReport2.Fields(LookupTables6.GetString(393197532)).Font.Underline = True
            End If
            If ReportSettings.FooterStyle = LookupTables3.GetString(393197114) Then
                Me.ExportReport2.Fields(LookupTables5.GetString(393197521)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables6.GetString(393197534) Then
                Me.ExportReport2.Fields(LookupTables7.GetString(393197083)).Font.Underline = True
            End If
        End If

        ' The note group is the fifth block, checked with the note text, font name and size
        ' against looked-up values and the note section key.
        If ReportSettings.NoteText <> LookupTables5.GetString(393197341) And ReportSettings.NoteFontName <> LookupTables3.GetString(393197369) And ReportSettings.NoteFontSize <> Lexicon.GetString(393197374) And ReportSettings.SectionKey = LookupTables2.GetText(393197337) Then
            Me.ExportReport2.Fields(StringTable.GetString(393197098)).Text = ReportSettings.NoteText
            Me.ExportReport2.Fields(LookupTables5.GetString(393197513)).Font.Name = ReportSettings.NoteFontName
            Me.ExportReport2.Fields(LookupTables6.GetString(393197523)).Font.Size = CSng(ReportSettings.NoteFontSize)
            If ReportSettings.NoteStyle = LookupTables4.GetString(393197115) Then
                Me.ExportReport2.Fields(StringTable.GetString(393197098)).Font.Bold = True
            End If
            ' When NoteStyle matches this value, the field named by key 1577520941 turns bold and
            ' the field named by key 393197109 turns italic.
            If ReportSettings.NoteStyle = Lexicon.GetString(393197104) Then
                Me.ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                Me.ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = LookupTables4.GetString(393197114) Then
                Me.ExportReport2.Fields(StringTable.GetString(393197098)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = LookupTables.GetString(393197117) Then
                Me.ExportReport2.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables.GetString(393197105)).Font.Italic = True
                Me.ExportReport2.Fields(StringTable.GetString(393197098)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = Lexicon.GetString(393197110) Then
                Me.ExportReport2.Fields(StringTables.GetString(1577520941)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = StringTable.GetString(393197108) Then
                Me.ExportReport2.Fields(LookupTables.GetString(393197105)).Font.Underline = True
            End If
        End If

        ' The signature group is the last block; once it is skipped or applied, the method returns
        ' without any further writes to ExportReport2.
        If ReportSettings.SignatureText <> StringTables.GetString(1577521140) And ReportSettings.SignatureFontName <> Lexicon.GetString(393197374) And ReportSettings.SignatureFontSize <> LookupTables2.GetText(393197357) And ReportSettings.SectionKey = LookupTables4.GetString(393197418) Then
            Me.ExportReport2.Fields(LookupTables3.GetString(393197118)).Text = ReportSettings.SignatureText
            Me.ExportReport2.Fields(StringTables.GetString(1577520936)).Font.Name = ReportSettings.SignatureFontName
            ' The signature size goes through the same CSng conversion, so a failure here leaves
            ' the earlier groups applied and only this group incomplete.
            Me.ExportReport2.Fields(StringTable.GetString(393197097)).Font.Size = CSng(ReportSettings.SignatureFontSize)
            If ReportSettings.SignatureStyle = LookupTables7.GetString(393197093) Then
                Me.ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
            End If
            If ReportSettings.SignatureStyle = LookupTables2.GetText(393197509) Then
                Me.ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Italic = True
            End If
            If ReportSettings.SignatureStyle = LookupTables7.GetString(393197092) Then
                Me.ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
            If ReportSettings.SignatureStyle = LookupTables5.GetString(393197522) Then
                Me.ExportReport2.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                Me.ExportReport2.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
                Me.ExportReport2.Fields(LookupTables3.GetString(393197118)).Font.Underline = True
            End If
            If ReportSettings.SignatureStyle = LookupTables2.GetText(393197115) Then
                Me.ExportReport2.Fields(LookupTables6.GetString(393197521)).Font.Italic = True
            End If
            ' Last signature style test; it sets underline on the field named by key 393197526 and
            ' nothing else.
            If ReportSettings.SignatureStyle = LookupTables3.GetString(393197112) Then
                Me.ExportReport2.Fields(LookupTables5.GetString(393197526)).Font.Underline = True
            End If
        End If
    End Sub

End Class
End Namespace
