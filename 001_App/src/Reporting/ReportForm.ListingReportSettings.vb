' Copies text, font name, font size and emphasis flags from ReportSettings onto named fields of
' ListingReport, and hides the form when a button is clicked. ApplyListingReportSettings runs six
' guarded blocks in a fixed order. Each block compares three of its section's settings against
' strings fetched by numeric id, and also requires SectionKey to equal a further fetched string,
' before it writes anything. Inside a block, the text and font are written first, then a run of
' independent style tests turns on Bold, Italic or Underline for one or more fields. Flags are
' only ever set to True, so emphasis left over from an earlier call stays in place.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' All six blocks test the same SectionKey value, so which blocks write depends only on which
    ''' fetched key string it equals; if two blocks' key strings were equal, both would run, in this
    ''' order. Nothing is returned, and the whole effect lands on ListingReport's fields.
    ''' </summary>
    Private Sub ApplyListingReportSettings()
        ' And evaluates every operand, so all four lookups and comparisons run even when the first
        ' already fails. The block is entered only when all three header settings differ from
        ' their fetched strings and SectionKey matches; any one failing leaves the header fields
        ' untouched.
        If ReportSettings.HeaderText <> LookupTables5.GetString(393197341) And ReportSettings.HeaderFontName <> LookupTables3.GetString(393197369) And ReportSettings.HeaderFontSize <> Lexicon.GetString(393197374) And ReportSettings.SectionKey = LookupTables2.GetText(393197337) Then
            ' The text goes into the field keyed by this lookup, which several of the style
            ' branches below also target, so some of the emphasis lands on the field that shows
            ' the text.
            ListingReport.Fields(StringTable.GetString(393197115)).Text = ReportSettings.HeaderText
            ' Font name and font size are written to fields fetched by their own lookups, so they
            ' need not be the same field that received the text.
            ListingReport.Fields(LookupTables5.GetString(393197540)).Font.Name = ReportSettings.HeaderFontName
            ' CSng turns the size setting into a Single, so "12" becomes 12.0. Text that cannot be
            ' read as a number makes CSng throw InvalidCastException and ends the method here,
            ' after the text and font name were already written.
            ListingReport.Fields(LookupTables6.GetString(393197546)).Font.Size = CSng(ReportSettings.HeaderFontSize)
            ' Each style test is a separate If rather than ElseIf, so HeaderStyle is compared
            ' against all six fetched values. Several branches fire only if those values coincide,
            ' and each one that fires adds flags without clearing any.
            If ReportSettings.HeaderStyle = LookupTables4.GetString(393197115) Then
                ListingReport.Fields(StringTable.GetString(393197115)).Font.Bold = True
            End If
            ' Bold and Italic are set on fields picked by different lookups, so the two flags can
            ' end up on different fields of the report.
            If ReportSettings.HeaderStyle = Lexicon.GetString(393197104) Then
                ListingReport.Fields(StringTables.GetString(1577520932)).Font.Bold = True
                ListingReport.Fields(Lexicon.GetString(393197105)).Font.Italic = True
            End If
            ' Example: if HeaderStyle equals this value, the field that received the text becomes
            ' Bold and the field from the next lookup gets Underline; Italic is left as it was.
            If ReportSettings.HeaderStyle = LookupTables4.GetString(393197114) Then
                ListingReport.Fields(StringTable.GetString(393197115)).Font.Bold = True
                ListingReport.Fields(LookupTables4.GetString(393197516)).Font.Underline = True
            End If
            ' Three flags go onto three separately looked-up fields, with Underline on the same
            ' field that holds the header text.
            If ReportSettings.HeaderStyle = LookupTables.GetString(393197117) Then
                ListingReport.Fields(Lexicon.GetString(393197105)).Font.Bold = True
                ListingReport.Fields(LookupTables.GetString(393197505)).Font.Italic = True
                ListingReport.Fields(StringTable.GetString(393197115)).Font.Underline = True
            End If
            ' Only Italic is set here; a Bold or Underline already True from an earlier call stays
            ' True.
            If ReportSettings.HeaderStyle = Lexicon.GetString(393197110) Then
                ListingReport.Fields(StringTables.GetString(1577520932)).Font.Italic = True
            End If
            If ReportSettings.HeaderStyle = StringTable.GetString(393197108) Then
                ListingReport.Fields(LookupTables.GetString(393197505)).Font.Underline = True
            End If
        End If

        ' The subtitle block follows the header block's guard, using the Subtitle settings and its
        ' own SectionKey value. It is tested whether or not the header block ran.
        If ReportSettings.SubtitleText <> StringTables.GetString(1577521140) And ReportSettings.SubtitleFontName <> Lexicon.GetString(393197374) And ReportSettings.SubtitleFontSize <> LookupTables2.GetText(393197357) And ReportSettings.SectionKey = LookupTables4.GetString(393197418) Then
            ListingReport.Fields(LookupTables3.GetString(393197115)).Text = ReportSettings.SubtitleText
            ListingReport.Fields(StringTables.GetString(1577520929)).Font.Name = ReportSettings.SubtitleFontName
            ' As with the header, a non-numeric SubtitleFontSize throws at this conversion after
            ' the subtitle text and font name are already set.
            ListingReport.Fields(StringTable.GetString(393197102)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
            ' The six subtitle styles have the same shape as the header's: Bold; Bold plus Italic;
            ' Bold plus Underline; all three; Italic alone; Underline alone. Each branch uses its
            ' own field keys and comparison strings.
            If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197093) Then
                ListingReport.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197509) Then
                ListingReport.Fields(LookupTables6.GetString(393197535)).Font.Bold = True
                ListingReport.Fields(LookupTables2.GetText(393197510)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197092) Then
                ListingReport.Fields(LookupTables3.GetString(393197115)).Font.Bold = True
                ListingReport.Fields(LookupTables7.GetString(393197094)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197522) Then
                ListingReport.Fields(LookupTables2.GetText(393197510)).Font.Bold = True
                ListingReport.Fields(LookupTables5.GetString(393197532)).Font.Italic = True
                ListingReport.Fields(LookupTables3.GetString(393197115)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197115) Then
                ListingReport.Fields(LookupTables6.GetString(393197535)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables3.GetString(393197112) Then
                ListingReport.Fields(LookupTables5.GetString(393197532)).Font.Underline = True
            End If
        End If

        ' The body block uses the same guard shape, with the Body settings and its own SectionKey
        ' value.
        If ReportSettings.BodyText <> LookupTables6.GetString(393197354) And ReportSettings.BodyFontName <> LookupTables2.GetText(393197357) And ReportSettings.BodyFontSize <> LookupTables4.GetString(393197363) And ReportSettings.SectionKey = LookupTables7.GetString(393197412) Then
            ListingReport.Fields(Lexicon.GetString(393197111)).Text = ReportSettings.BodyText
            ListingReport.Fields(LookupTables6.GetString(393197533)).Font.Name = ReportSettings.BodyFontName
            ' If BodyFontSize cannot be converted, the body text and font name stay written and
            ' the footer, note and signature blocks never run.
            ListingReport.Fields(LookupTables3.GetString(393197106)).Font.Size = CSng(ReportSettings.BodyFontSize)
            If ReportSettings.BodyStyle = LookupTables.GetString(393197107) Then
                ListingReport.Fields(Lexicon.GetString(393197111)).Font.Bold = True
            End If
            If ReportSettings.BodyStyle = LookupTables4.GetString(393197112) Then
                ListingReport.Fields(StringTable.GetString(393197109)).Font.Bold = True
                ListingReport.Fields(LookupTables4.GetString(393197113)).Font.Italic = True
            End If
            ' Example: a BodyStyle equal to this value makes the body text field Bold and
            ' underlines the field from the next lookup.
            If ReportSettings.BodyStyle = LookupTables.GetString(393197106) Then
                ListingReport.Fields(Lexicon.GetString(393197111)).Font.Bold = True
                ListingReport.Fields(LookupTables.GetString(393197116)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = StringTables.GetString(1577520940) Then
                ListingReport.Fields(LookupTables4.GetString(393197113)).Font.Bold = True
                ListingReport.Fields(StringTables.GetString(1577520930)).Font.Italic = True
                ListingReport.Fields(Lexicon.GetString(393197111)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = LookupTables4.GetString(393197118) Then
                ListingReport.Fields(StringTable.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.BodyStyle = Lexicon.GetString(393197108) Then
                ListingReport.Fields(StringTables.GetString(1577520930)).Font.Underline = True
            End If
        End If

        ' The footer block is fourth in order. It is skipped entirely unless all three footer
        ' settings differ from their fetched values and SectionKey matches its own fetched value.
        If ReportSettings.FooterText <> StringTable.GetString(393197363) And ReportSettings.FooterFontName <> LookupTables4.GetString(393197363) And ReportSettings.FooterFontSize <> LookupTables7.GetString(393197369) And ReportSettings.SectionKey = LookupTables.GetString(393197322) Then
            ListingReport.Fields(LookupTables2.GetText(393197508)).Text = ReportSettings.FooterText
            ListingReport.Fields(StringTable.GetString(393197099)).Font.Name = ReportSettings.FooterFontName
            ' This uses the same CSng conversion and has the same failure point as in the blocks
            ' above.
            ListingReport.Fields(Lexicon.GetString(393197096)).Font.Size = CSng(ReportSettings.FooterFontSize)
            If ReportSettings.FooterStyle = LookupTables5.GetString(393197520) Then
                ListingReport.Fields(LookupTables2.GetText(393197508)).Font.Bold = True
            End If
            If ReportSettings.FooterStyle = LookupTables7.GetString(393197082) Then
                ListingReport.Fields(LookupTables3.GetString(393197113)).Font.Bold = True
                ListingReport.Fields(LookupTables7.GetString(393197083)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables5.GetString(393197527) Then
                ListingReport.Fields(LookupTables2.GetText(393197508)).Font.Bold = True
                ListingReport.Fields(LookupTables5.GetString(393197521)).Font.Underline = True
            End If
            ' Example: if FooterStyle matches this value, three separately keyed fields get Bold,
            ' Italic and Underline, with Underline on the field that received FooterText.
            If ReportSettings.FooterStyle = LookupTables6.GetString(393197522) Then
                ListingReport.Fields(LookupTables7.GetString(393197083)).Font.Bold = True
                ListingReport.Fields(LookupTables6.GetString(393197532)).Font.Italic = True
                ListingReport.Fields(LookupTables2.GetText(393197508)).Font.Underline = True
            End If
            If ReportSettings.FooterStyle = LookupTables7.GetString(393197080) Then
                ListingReport.Fields(LookupTables3.GetString(393197113)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables2.GetText(393197113) Then
                ListingReport.Fields(LookupTables6.GetString(393197532)).Font.Underline = True
            End If
        End If

        ' The note block keeps the same four-part guard: three Note settings must differ from
        ' their fetched strings and SectionKey must match.
        If ReportSettings.NoteText <> LookupTables3.GetString(393197369) And ReportSettings.NoteFontName <> LookupTables7.GetString(393197369) And ReportSettings.NoteFontSize <> LookupTables.GetString(393197369) And ReportSettings.SectionKey = LookupTables5.GetString(393197333) Then
            ListingReport.Fields(LookupTables4.GetString(393197119)).Text = ReportSettings.NoteText
            ListingReport.Fields(LookupTables3.GetString(393197119)).Font.Name = ReportSettings.NoteFontName
            ListingReport.Fields(LookupTables2.GetText(393197117)).Font.Size = CSng(ReportSettings.NoteFontSize)
            ' A NoteStyle that matches none of the six values leaves the note fields with whatever
            ' emphasis they already had.
            If ReportSettings.NoteStyle = StringTables.GetString(1577520937) Then
                ListingReport.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
            End If
            If ReportSettings.NoteStyle = LookupTables.GetString(393197109) Then
                ListingReport.Fields(Lexicon.GetString(393197109)).Font.Bold = True
                ListingReport.Fields(LookupTables.GetString(393197105)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = StringTables.GetString(1577520938) Then
                ListingReport.Fields(LookupTables4.GetString(393197119)).Font.Bold = True
                ListingReport.Fields(StringTables.GetString(1577520941)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = StringTable.GetString(393197101) Then
                ListingReport.Fields(LookupTables.GetString(393197105)).Font.Bold = True
                ListingReport.Fields(StringTable.GetString(393197098)).Font.Italic = True
                ListingReport.Fields(LookupTables4.GetString(393197119)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = LookupTables.GetString(393197108) Then
                ListingReport.Fields(Lexicon.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = LookupTables4.GetString(393197105) Then
                ListingReport.Fields(StringTable.GetString(393197098)).Font.Underline = True
            End If
        End If

        ' The signature block is last, so a failed conversion in any earlier block stops the
        ' method before this guard is evaluated.
        If ReportSettings.SignatureText <> Lexicon.GetString(393197374) And ReportSettings.SignatureFontName <> LookupTables.GetString(393197369) And ReportSettings.SignatureFontSize <> LookupTables5.GetString(393197341) And ReportSettings.SectionKey = StringTables.GetString(1577521144) Then
            ListingReport.Fields(LookupTables7.GetString(393197081)).Text = ReportSettings.SignatureText
            ListingReport.Fields(Lexicon.GetString(393197099)).Font.Name = ReportSettings.SignatureFontName
            ' A non-numeric SignatureFontSize throws here, leaving the signature text and font
            ' name already applied.
            ListingReport.Fields(LookupTables4.GetString(393197107)).Font.Size = CSng(ReportSettings.SignatureFontSize)
            If ReportSettings.SignatureStyle = LookupTables6.GetString(393197520) Then
                ListingReport.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
            End If
            If ReportSettings.SignatureStyle = LookupTables5.GetString(393197524) Then
                ListingReport.Fields(LookupTables2.GetText(393197114)).Font.Bold = True
                ListingReport.Fields(LookupTables5.GetString(393197526)).Font.Italic = True
            End If
            If ReportSettings.SignatureStyle = LookupTables6.GetString(393197527) Then
                ListingReport.Fields(LookupTables7.GetString(393197081)).Font.Bold = True
                ListingReport.Fields(LookupTables6.GetString(393197521)).Font.Underline = True
            End If
            ' Example: on this match, Bold, Italic and Underline are spread over three looked-up
            ' fields, and the field holding SignatureText gets Underline.
            If ReportSettings.SignatureStyle = LookupTables3.GetString(393197117) Then
                ListingReport.Fields(LookupTables5.GetString(393197526)).Font.Bold = True
                ListingReport.Fields(LookupTables3.GetString(393197118)).Font.Italic = True
                ListingReport.Fields(LookupTables7.GetString(393197081)).Font.Underline = True
            End If
            If ReportSettings.SignatureStyle = LookupTables5.GetString(393197515) Then
                ListingReport.Fields(LookupTables2.GetText(393197114)).Font.Italic = True
            End If
            If ReportSettings.SignatureStyle = LookupTables7.GetString(393197087) Then
                ListingReport.Fields(LookupTables3.GetString(393197118)).Font.Underline = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Handles wires this method to ImageButton2.Click. VB's relaxed delegate conversion allows the
    ''' empty parameter list, so the sender and event arguments are dropped.
    ''' </summary>
    Private Sub DismissForm() Handles ImageButton2.Click
        ' Hide only sets the form invisible and does not dispose it, so the form instance and its
        ' report fields, with any settings already applied, stay alive for a later Show.
        Me.Hide()
    End Sub
End Class
End Namespace
