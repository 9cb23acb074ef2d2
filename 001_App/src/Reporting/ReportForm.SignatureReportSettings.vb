' Copies per-section text, font name, font size and style choices from ReportSettings onto named
' fields of SignatureReport. There is one block for each section: header, subtitle, body, footer,
' note and signature. Each block follows the same path. A guard compares that section's three
' values and the shared SectionKey against strings fetched by numeric id from the lookup classes.
' If the guard passes, the block sets text, font name and size, then turns on bold, italic or
' underline according to which looked-up style string matches. Field keys and comparison strings
' all come from those lookups at run time, so which fields change depends entirely on what the
' lookups return.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs the six blocks in a fixed order, and each block is independent of the others. A block
    ''' whose guard fails leaves its fields as they were, so formatting already on the report stays
    ''' in place. No style flag is ever set back to False here, so a second call can only add bold,
    ''' italic or underline.
    ''' </summary>
    Private Sub ApplySignatureReportSettings()
        ' The block runs only when all of these hold: the text, font name and font size each
        ' differ from their looked-up value, and SectionKey equals the header's looked-up value.
        ' VB's And does not short-circuit, so every comparison and every lookup call in the guard
        ' is evaluated, even after one of them is False.
        If (Not (ReportSettings.HeaderText = LookupTables3.GetString(393197369)) And Not (ReportSettings.HeaderFontName = LookupTables7.GetString(393197369)) And Not (ReportSettings.HeaderFontSize = LookupTables.GetString(393197369)) And ReportSettings.SectionKey = LookupTables5.GetString(393197333)) Then
            ' The text goes to this field's key, while the font name and size go to fields whose
            ' keys come from separate lookups.
            SignatureReport.Fields(LookupTables4.GetString(393197516)).Text = ReportSettings.HeaderText
            SignatureReport.Fields(LookupTables3.GetString(393197507)).Font.Name = ReportSettings.HeaderFontName
            ' CSng converts the stored size text using the current culture. For example, "12"
            ' gives 12.0, and "10.5" gives 10.5 where the period is the decimal mark. Text that is
            ' not numeric makes CSng throw InvalidCastException, with the header text and font
            ' name already written.
            SignatureReport.Fields(LookupTables2.GetText(393197112)).Font.Size = CSng(ReportSettings.HeaderFontSize)
            ' The six style checks are separate If statements, not ElseIf, so every one is
            ' compared. A matching branch sets only the flags it names and leaves the other flags
            ' as they were.
            If (ReportSettings.HeaderStyle = StringTables.GetString(1577520937)) Then
                SignatureReport.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
            End If
            ' In this branch bold and italic are set through keys from different lookups, so they
            ' may land on different fields depending on what those keys resolve to.
            If (ReportSettings.HeaderStyle = LookupTables.GetString(393197109)) Then
                SignatureReport.Fields(Lexicon.GetString(393197105)).Font.Bold = True
                SignatureReport.Fields(LookupTables.GetString(393197505)).Font.Italic = True
            End If
            If (ReportSettings.HeaderStyle = StringTables.GetString(1577520938)) Then
                SignatureReport.Fields(LookupTables4.GetString(393197516)).Font.Bold = True
                SignatureReport.Fields(StringTables.GetString(1577520932)).Font.Underline = True
            End If
            ' The three-flag branch sets bold, italic and underline, each on the field that its
            ' own key selects.
            If (ReportSettings.HeaderStyle = StringTable.GetString(393197101)) Then
                SignatureReport.Fields(LookupTables.GetString(393197505)).Font.Bold = True
                SignatureReport.Fields(StringTable.GetString(393197115)).Font.Italic = True
                SignatureReport.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
            End If
            If (ReportSettings.HeaderStyle = LookupTables.GetString(393197108)) Then
                SignatureReport.Fields(Lexicon.GetString(393197105)).Font.Italic = True
            End If
            If (ReportSettings.HeaderStyle = LookupTables4.GetString(393197105)) Then
                SignatureReport.Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
        End If

        ' The subtitle block has the same shape as the header block. It is gated on the subtitle
        ' values and its own SectionKey match, so whether it runs does not depend on the header
        ' block.
        If (Not (ReportSettings.SubtitleText = Lexicon.GetString(393197374)) And Not (ReportSettings.SubtitleFontName = LookupTables.GetString(393197369)) And Not (ReportSettings.SubtitleFontSize = LookupTables5.GetString(393197341)) And ReportSettings.SectionKey = StringTables.GetString(1577521144)) Then
            SignatureReport.Fields(LookupTables7.GetString(393197094)).Text = ReportSettings.SubtitleText
            SignatureReport.Fields(Lexicon.GetString(393197097)).Font.Name = ReportSettings.SubtitleFontName
            ' This uses the same culture-dependent CSng conversion as the header size. A
            ' non-numeric subtitle size throws before any subtitle style is applied.
            SignatureReport.Fields(LookupTables4.GetString(393197117)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
            ' SubtitleStyle is matched against its own set of looked-up strings, separate from the
            ' ones used for HeaderStyle.
            If (ReportSettings.SubtitleStyle = LookupTables6.GetString(393197520)) Then
                SignatureReport.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
            End If
            If (ReportSettings.SubtitleStyle = LookupTables5.GetString(393197524)) Then
                SignatureReport.Fields(LookupTables2.GetText(393197510)).Font.Bold = True
                SignatureReport.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
            End If
            If (ReportSettings.SubtitleStyle = LookupTables6.GetString(393197527)) Then
                SignatureReport.Fields(LookupTables7.GetString(393197094)).Font.Bold = True
                SignatureReport.Fields(LookupTables6.GetString(393197535)).Font.Underline = True
            End If
            If (ReportSettings.SubtitleStyle = LookupTables3.GetString(393197117)) Then
                SignatureReport.Fields(LookupTables5.GetString(393197532)).Font.Bold = True
                SignatureReport.Fields(LookupTables3.GetString(393197115)).Font.Italic = True
                SignatureReport.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
            End If
            If (ReportSettings.SubtitleStyle = LookupTables5.GetString(393197515)) Then
                SignatureReport.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
            End If
            If (ReportSettings.SubtitleStyle = LookupTables7.GetString(393197087)) Then
                SignatureReport.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
        End If

        ' The body block is gated on BodyText, BodyFontName and BodyFontSize each differing from
        ' their lookups, and on SectionKey matching the body's lookup. As with every guard, all
        ' four comparisons are evaluated.
        If (Not (ReportSettings.BodyText = LookupTables2.GetText(393197357)) And Not (ReportSettings.BodyFontName = LookupTables5.GetString(393197341)) And Not (ReportSettings.BodyFontSize = StringTables.GetString(1577521140)) And ReportSettings.SectionKey = LookupTables6.GetString(393197430)) Then
            SignatureReport.Fields(LookupTables.GetString(393197116)).Text = ReportSettings.BodyText
            SignatureReport.Fields(LookupTables2.GetText(393197118)).Font.Name = ReportSettings.BodyFontName
            ' BodyFontSize must be numeric text for CSng. Otherwise the call throws after the body
            ' text and font name have been set.
            SignatureReport.Fields(LookupTables7.GetString(393197086)).Font.Size = CSng(ReportSettings.BodyFontSize)
            ' BodyStyle is compared six times. A value matching none of the looked-up strings
            ' leaves every style flag unchanged while the text, font and size still apply.
            If (ReportSettings.BodyStyle = StringTable.GetString(393197096)) Then
                SignatureReport.Fields(LookupTables.GetString(393197116)).Font.Bold = True
            End If
            If (ReportSettings.BodyStyle = StringTables.GetString(1577520942)) Then
                SignatureReport.Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                SignatureReport.Fields(StringTables.GetString(1577520930)).Font.Italic = True
            End If
            If (ReportSettings.BodyStyle = StringTable.GetString(393197103)) Then
                SignatureReport.Fields(LookupTables.GetString(393197116)).Font.Bold = True
                SignatureReport.Fields(StringTable.GetString(393197109)).Font.Underline = True
            End If
            If (ReportSettings.BodyStyle = Lexicon.GetString(393197098)) Then
                SignatureReport.Fields(StringTables.GetString(1577520930)).Font.Bold = True
                SignatureReport.Fields(Lexicon.GetString(393197111)).Font.Italic = True
                SignatureReport.Fields(LookupTables.GetString(393197116)).Font.Underline = True
            End If
            If (ReportSettings.BodyStyle = StringTables.GetString(1577520943)) Then
                SignatureReport.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
            End If
            If (ReportSettings.BodyStyle = LookupTables.GetString(393197104)) Then
                SignatureReport.Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
        End If

        ' The footer block follows the same pattern. Its text, font name, size and style go to
        ' fields whose keys come from their own lookups.
        If (Not (ReportSettings.FooterText = LookupTables4.GetString(393197363)) And Not (ReportSettings.FooterFontName = StringTables.GetString(1577521140)) And Not (ReportSettings.FooterFontSize = LookupTables6.GetString(393197354)) And ReportSettings.SectionKey = StringTable.GetString(393197437)) Then
            SignatureReport.Fields(LookupTables5.GetString(393197521)).Text = ReportSettings.FooterText
            SignatureReport.Fields(LookupTables4.GetString(393197116)).Font.Name = ReportSettings.FooterFontName
            ' FooterFontSize goes through the same CSng conversion, so "9" becomes 9.0, and
            ' non-numeric text throws here.
            SignatureReport.Fields(LookupTables.GetString(393197111)).Font.Size = CSng(ReportSettings.FooterFontSize)
            If (ReportSettings.FooterStyle = LookupTables3.GetString(393197116)) Then
                SignatureReport.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
            End If
            If (ReportSettings.FooterStyle = LookupTables6.GetString(393197526)) Then
                SignatureReport.Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                SignatureReport.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
            End If
            If (ReportSettings.FooterStyle = LookupTables3.GetString(393197107)) Then
                SignatureReport.Fields(LookupTables5.GetString(393197521)).Font.Bold = True
                SignatureReport.Fields(LookupTables3.GetString(393197113)).Font.Underline = True
            End If
            ' This is the footer's three-flag branch. Underline goes back on the same key that
            ' received the footer text, while bold and italic use other keys.
            If (ReportSettings.FooterStyle = LookupTables2.GetText(393197119)) Then
                SignatureReport.Fields(LookupTables6.GetString(393197532)).Font.Bold = True
                SignatureReport.Fields(LookupTables2.GetText(393197508)).Font.Italic = True
                SignatureReport.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
            End If
            If (ReportSettings.FooterStyle = LookupTables6.GetString(393197525)) Then
                SignatureReport.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
            End If
            If (ReportSettings.FooterStyle = LookupTables5.GetString(393197514)) Then
                SignatureReport.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
        End If

        ' The note block is gated like the others, with SectionKey compared against the note's own
        ' looked-up value.
        If (Not (ReportSettings.NoteText = LookupTables7.GetString(393197369)) And Not (ReportSettings.NoteFontName = LookupTables6.GetString(393197354)) And Not (ReportSettings.NoteFontSize = StringTable.GetString(393197363)) And ReportSettings.SectionKey = LookupTables3.GetString(393197334)) Then
            SignatureReport.Fields(StringTables.GetString(1577520941)).Text = ReportSettings.NoteText
            SignatureReport.Fields(LookupTables7.GetString(393197085)).Font.Name = ReportSettings.NoteFontName
            ' NoteFontSize is converted by CSng. If the conversion fails, the note style branches
            ' below never run.
            SignatureReport.Fields(LookupTables5.GetString(393197513)).Font.Size = CSng(ReportSettings.NoteFontSize)
            If (ReportSettings.NoteStyle = Lexicon.GetString(393197107)) Then
                SignatureReport.Fields(StringTables.GetString(1577520941)).Font.Bold = True
            End If
            If (ReportSettings.NoteStyle = StringTable.GetString(393197111)) Then
                SignatureReport.Fields(LookupTables.GetString(393197105)).Font.Bold = True
                SignatureReport.Fields(StringTable.GetString(393197098)).Font.Italic = True
            End If
            If (ReportSettings.NoteStyle = Lexicon.GetString(393197106)) Then
                SignatureReport.Fields(StringTables.GetString(1577520941)).Font.Bold = True
                SignatureReport.Fields(Lexicon.GetString(393197109)).Font.Underline = True
            End If
            ' This is the note's three-flag branch. Bold, italic and underline are each set
            ' through a separately looked-up key.
            If (ReportSettings.NoteStyle = LookupTables4.GetString(393197508)) Then
                SignatureReport.Fields(StringTable.GetString(393197098)).Font.Bold = True
                SignatureReport.Fields(LookupTables4.GetString(393197119)).Font.Italic = True
                SignatureReport.Fields(StringTables.GetString(1577520941)).Font.Underline = True
            End If
            If (ReportSettings.NoteStyle = StringTable.GetString(393197110)) Then
                SignatureReport.Fields(LookupTables.GetString(393197105)).Font.Italic = True
            End If
            If (ReportSettings.NoteStyle = StringTables.GetString(1577520928)) Then
                SignatureReport.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
        End If

        ' The signature block runs last. If any earlier block wrote the same field key, the values
        ' left on that field are the ones from whichever block ran later.
        If (Not (ReportSettings.SignatureText = LookupTables.GetString(393197369)) And Not (ReportSettings.SignatureFontName = StringTable.GetString(393197363)) And Not (ReportSettings.SignatureFontSize = LookupTables3.GetString(393197369)) And ReportSettings.SectionKey = Lexicon.GetString(393197401)) Then
            SignatureReport.Fields(LookupTables6.GetString(393197521)).Text = ReportSettings.SignatureText
            SignatureReport.Fields(LookupTables.GetString(393197110)).Font.Name = ReportSettings.SignatureFontName
            ' SignatureFontSize is converted with CSng like the other sizes. A failure here stops
            ' the method after the signature text and font name are set.
            SignatureReport.Fields(StringTables.GetString(1577520936)).Font.Size = CSng(ReportSettings.SignatureFontSize)
            If (ReportSettings.SignatureStyle = LookupTables2.GetText(393197504)) Then
                SignatureReport.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
            End If
            If (ReportSettings.SignatureStyle = LookupTables3.GetString(393197508)) Then
                SignatureReport.Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                SignatureReport.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
            End If
            If (ReportSettings.SignatureStyle = LookupTables2.GetText(393197511)) Then
                SignatureReport.Fields(LookupTables6.GetString(393197521)).Font.Bold = True
                SignatureReport.Fields(LookupTables2.GetText(393197114)).Font.Underline = True
            End If
            ' This is the signature's three-flag branch. Underline is set on the key that also
            ' received the signature text.
            If (ReportSettings.SignatureStyle = LookupTables7.GetString(393197095)) Then
                SignatureReport.Fields(LookupTables3.GetString(393197118)).Font.Bold = True
                SignatureReport.Fields(LookupTables7.GetString(393197081)).Font.Italic = True
                SignatureReport.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
            End If
            If (ReportSettings.SignatureStyle = LookupTables3.GetString(393197114)) Then
                SignatureReport.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
            End If
            ' This is the last single-flag branch. Only underline is set, on the field its key
            ' selects, and any bold or italic already on that field stays on.
            If (ReportSettings.SignatureStyle = LookupTables6.GetString(393197534)) Then
                SignatureReport.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
        End If
    End Sub
End Class
End Namespace
