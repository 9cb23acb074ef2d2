' Copies per-section report settings onto the fields of DraftReport, one section at a time in a
' fixed order: header, subtitle, body, footer, note, signature. Each section has a guard. Its
' text, font name and font size must differ from looked-up strings, and ReportSettings.SectionKey
' must equal a looked-up value for that section. When the guard holds, the section's text, font
' name and size are written, and then its style string turns on bold, italic or underline flags.
' ReportSettings and DraftReport are form state shared with the rest of the class, and every field
' key and comparison value comes from a GetString or GetText lookup call.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form


    ''' <summary>
    ''' Reads ReportSettings and changes DraftReport in place, with no return value and no state of
    ''' its own. Which sections get written depends on SectionKey at the moment of the call, so
    ''' later changes to ReportSettings reach DraftReport only when this runs again. Font flags are
    ''' only ever set to True here, so a flag already on in a field stays on even when the chosen
    ''' style would not set it.
    ''' </summary>
    Private Sub ApplyDraftReportSettings()
        ' VB And does not short-circuit, so all four comparisons and the lookup calls behind them
        ' are evaluated every time, even when the first one already fails. The header is written
        ' only when all three values differ from their looked-up strings and SectionKey matches
        ' this section's own value.
        If ReportSettings.HeaderText <> LookupTables6.GetString(393197354) And ReportSettings.HeaderFontName <> LookupTables2.GetText(393197357) And ReportSettings.HeaderFontSize <> LookupTables4.GetString(393197363) And ReportSettings.SectionKey = LookupTables7.GetString(393197412) Then
            ' Once the guard passes, text, font name and size are written unconditionally. The
            ' keys in one block come from different lookup calls, so whether these writes land on
            ' the same field depends on what those calls return.
            DraftReport.Fields(Lexicon.GetString(393197091)).Text = ReportSettings.HeaderText
            DraftReport.Fields(LookupTables6.GetString(393197517)).Font.Name = ReportSettings.HeaderFontName
            ' CSng converts the size setting to Single: "12" becomes 12.0F. A value that is not
            ' numeric raises InvalidCastException here, after the text and font name are already
            ' written, which leaves the header partly updated and skips every later section.
            DraftReport.Fields(LookupTables3.GetString(393197110)).Font.Size = CSng(ReportSettings.HeaderFontSize)
            ' The six style tests are separate If blocks, not ElseIf, so each one is checked. If
            ' two lookups return the same string, both blocks apply and their flags combine.
            If ReportSettings.HeaderStyle = LookupTables.GetString(393197107) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
            End If
            If ReportSettings.HeaderStyle = LookupTables4.GetString(393197112) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Bold = True
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.HeaderStyle = LookupTables.GetString(393197106) Then
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197097)).Font.Underline = True
            End If
            ' This header style sets all three flags (bold, italic and underline), spread over
            ' three field keys.
            If ReportSettings.HeaderStyle = StringTables.GetString(1577520940) Then
                DraftReport.Fields(LookupTables4.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Italic = True
                DraftReport.Fields(Lexicon.GetString(393197091)).Font.Underline = True
            End If
            If ReportSettings.HeaderStyle = LookupTables4.GetString(393197118) Then
                DraftReport.Fields(StringTable.GetString(393197090)).Font.Italic = True
            End If
            If ReportSettings.HeaderStyle = Lexicon.GetString(393197108) Then
                DraftReport.Fields(StringTables.GetString(1577520853)).Font.Underline = True
            End If
        End If
        ' This follows the same pattern as the header. If SectionKey matches none of the six
        ' section values, every guard fails and DraftReport is not changed at all.
        If ReportSettings.SubtitleText <> StringTable.GetString(393197363) And ReportSettings.SubtitleFontName <> LookupTables4.GetString(393197363) And ReportSettings.SubtitleFontSize <> LookupTables7.GetString(393197369) And ReportSettings.SectionKey = LookupTables.GetString(393197322) Then
            DraftReport.Fields(LookupTables2.GetText(393197104)).Text = ReportSettings.SubtitleText
            DraftReport.Fields(StringTable.GetString(393197089)).Font.Name = ReportSettings.SubtitleFontName
            ' As with the header, a non-numeric SubtitleFontSize makes CSng throw after the
            ' subtitle text and font name are set, so the body, footer, note and signature blocks
            ' are not reached in this call.
            DraftReport.Fields(Lexicon.GetString(393197090)).Font.Size = CSng(ReportSettings.SubtitleFontSize)
            ' Styles are compared as whole strings. A value that matches none of the six lookups
            ' leaves every subtitle font flag as it was.
            If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197520) Then
                DraftReport.Fields(LookupTables2.GetText(393197104)).Font.Bold = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197082) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Bold = True
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables5.GetString(393197527) Then
                DraftReport.Fields(LookupTables2.GetText(393197104)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197507)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables6.GetString(393197522) Then
                DraftReport.Fields(LookupTables7.GetString(393197074)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Italic = True
                DraftReport.Fields(LookupTables2.GetText(393197104)).Font.Underline = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables7.GetString(393197080) Then
                DraftReport.Fields(LookupTables3.GetString(393197109)).Font.Italic = True
            End If
            If ReportSettings.SubtitleStyle = LookupTables2.GetText(393197113) Then
                DraftReport.Fields(LookupTables6.GetString(393197516)).Font.Underline = True
            End If
        End If
        ' Each block re-reads SectionKey instead of stopping after a match, so a later block also
        ' runs if its looked-up section value equals the same SectionKey.
        If ReportSettings.BodyText <> LookupTables3.GetString(393197369) And ReportSettings.BodyFontName <> LookupTables7.GetString(393197369) And ReportSettings.BodyFontSize <> LookupTables.GetString(393197369) And ReportSettings.SectionKey = LookupTables5.GetString(393197333) Then
            DraftReport.Fields(LookupTables4.GetString(393197108)).Text = ReportSettings.BodyText
            DraftReport.Fields(LookupTables3.GetString(393197108)).Font.Name = ReportSettings.BodyFontName
            ' A BodyFontSize of "11" is applied here as 11.0F to the field named by this key.
            DraftReport.Fields(LookupTables2.GetText(393197111)).Font.Size = CSng(ReportSettings.BodyFontSize)
            If ReportSettings.BodyStyle = StringTables.GetString(1577520937) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
            End If
            If ReportSettings.BodyStyle = LookupTables.GetString(393197109) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Bold = True
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Italic = True
            End If
            If ReportSettings.BodyStyle = StringTables.GetString(1577520938) Then
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520854)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = StringTable.GetString(393197101) Then
                DraftReport.Fields(LookupTables.GetString(393197096)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Italic = True
                DraftReport.Fields(LookupTables4.GetString(393197108)).Font.Underline = True
            End If
            If ReportSettings.BodyStyle = LookupTables.GetString(393197108) Then
                DraftReport.Fields(Lexicon.GetString(393197089)).Font.Italic = True
            End If
            If ReportSettings.BodyStyle = LookupTables4.GetString(393197105) Then
                DraftReport.Fields(StringTable.GetString(393197088)).Font.Underline = True
            End If
        End If


        If ReportSettings.FooterText <> Lexicon.GetString(393197374) And ReportSettings.FooterFontName <> LookupTables.GetString(393197369) And ReportSettings.FooterFontSize <> LookupTables5.GetString(393197341) And ReportSettings.SectionKey = StringTables.GetString(1577521144) Then
            DraftReport.Fields(LookupTables7.GetString(393197073)).Text = ReportSettings.FooterText
            DraftReport.Fields(Lexicon.GetString(393197088)).Font.Name = ReportSettings.FooterFontName
            ' FooterFontSize goes through CSng like the others, so it must be a string the current
            ' culture can parse as a number.
            DraftReport.Fields(LookupTables4.GetString(393197099)).Font.Size = CSng(ReportSettings.FooterFontSize)
            If ReportSettings.FooterStyle = LookupTables6.GetString(393197520) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
            End If
            If ReportSettings.FooterStyle = LookupTables5.GetString(393197524) Then
                DraftReport.Fields(LookupTables2.GetText(393197110)).Font.Bold = True
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables6.GetString(393197527) Then
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197507)).Font.Underline = True
            End If
            If ReportSettings.FooterStyle = LookupTables3.GetString(393197117) Then
                DraftReport.Fields(LookupTables5.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Italic = True
                DraftReport.Fields(LookupTables7.GetString(393197073)).Font.Underline = True
            End If
            If ReportSettings.FooterStyle = LookupTables5.GetString(393197515) Then
                DraftReport.Fields(LookupTables2.GetText(393197110)).Font.Italic = True
            End If
            If ReportSettings.FooterStyle = LookupTables7.GetString(393197087) Then
                DraftReport.Fields(LookupTables3.GetString(393197099)).Font.Underline = True
            End If
        End If


        ' The note guard also compares NoteFontSize against a looked-up string. A note whose size
        ' equals that string is skipped entirely, even when its text and font name are set.
        If ReportSettings.NoteText <> LookupTables2.GetText(393197357) And ReportSettings.NoteFontName <> LookupTables5.GetString(393197341) And ReportSettings.NoteFontSize <> StringTables.GetString(1577521140) And ReportSettings.SectionKey = LookupTables6.GetString(393197430) Then
            DraftReport.Fields(LookupTables.GetString(393197103)).Text = ReportSettings.NoteText
            DraftReport.Fields(LookupTables2.GetText(393197109)).Font.Name = ReportSettings.NoteFontName
            DraftReport.Fields(LookupTables7.GetString(393197090)).Font.Size = CSng(ReportSettings.NoteFontSize)
            If ReportSettings.NoteStyle = StringTable.GetString(393197096) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
            End If
            If ReportSettings.NoteStyle = StringTables.GetString(1577520942) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Bold = True
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = StringTable.GetString(393197103) Then
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Bold = True
                DraftReport.Fields(StringTable.GetString(393197106)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = Lexicon.GetString(393197098) Then
                DraftReport.Fields(StringTables.GetString(1577520855)).Font.Bold = True
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Italic = True
                DraftReport.Fields(LookupTables.GetString(393197103)).Font.Underline = True
            End If
            If ReportSettings.NoteStyle = StringTables.GetString(1577520943) Then
                DraftReport.Fields(LookupTables4.GetString(393197510)).Font.Italic = True
            End If
            If ReportSettings.NoteStyle = LookupTables.GetString(393197104) Then
                DraftReport.Fields(Lexicon.GetString(393197095)).Font.Underline = True
            End If
        End If


        ' The signature is the last section checked. If it matches, the method ends after its
        ' style flags, with no further writes to DraftReport.
        If ReportSettings.SignatureText <> LookupTables4.GetString(393197363) And ReportSettings.SignatureFontName <> StringTables.GetString(1577521140) And ReportSettings.SignatureFontSize <> LookupTables6.GetString(393197354) And ReportSettings.SectionKey = StringTable.GetString(393197437) Then
            DraftReport.Fields(LookupTables5.GetString(393197505)).Text = ReportSettings.SignatureText
            DraftReport.Fields(LookupTables4.GetString(393197098)).Font.Name = ReportSettings.SignatureFontName
            DraftReport.Fields(LookupTables.GetString(393197102)).Font.Size = CSng(ReportSettings.SignatureFontSize)
            If ReportSettings.SignatureStyle = LookupTables3.GetString(393197116) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
            End If
            If ReportSettings.SignatureStyle = LookupTables6.GetString(393197526) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Bold = True
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Italic = True
            End If
            If ReportSettings.SignatureStyle = LookupTables3.GetString(393197107) Then
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Bold = True
                DraftReport.Fields(LookupTables3.GetString(393197098)).Font.Underline = True
            End If
            If ReportSettings.SignatureStyle = LookupTables2.GetText(393197119) Then
                DraftReport.Fields(LookupTables6.GetString(393197506)).Font.Bold = True
                DraftReport.Fields(LookupTables2.GetText(393197108)).Font.Italic = True
                DraftReport.Fields(LookupTables5.GetString(393197505)).Font.Underline = True
            End If
            If ReportSettings.SignatureStyle = LookupTables6.GetString(393197525) Then
                DraftReport.Fields(LookupTables7.GetString(393197072)).Font.Italic = True
            End If
            ' The final style test only adds underline. Like every other branch, it leaves bold
            ' and italic untouched, so those flags keep whatever an earlier call set.
            If ReportSettings.SignatureStyle = LookupTables5.GetString(393197514) Then
                DraftReport.Fields(LookupTables2.GetText(393197108)).Font.Underline = True
            End If
        End If


    End Sub


End Class
End Namespace
