' Copies header text, font name, size and style choices held in FormValues onto named fields of
' SignatureReport, and opens a settings dialog from a button click. ApplySignatureReportFields
' first sets one field's text from the two pick controls when the report type matches. It then
' runs six parallel blocks, numbered 1 to 6, and each block pairs HEADERTEXTn, FONTTEXTn,
' SIZETEXTn and STYLETEXTn with its own field keys. A block runs only when none of its header,
' font or size values equals that block's excluded value and REPORTTYPE matches the block's own
' value. The method only switches style flags on, never off.
Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' Reads its inputs from FormValues and writes only into SignatureReport.Fields, looked up by
    ''' key. A size text that CSng cannot convert throws out of this method, so any blocks after the
    ''' failing one are not applied.
    ''' </summary>
    Private Sub ApplySignatureReportFields()
        ' Separate from the six numbered blocks: it tests its own report-type value and touches a
        ' single field's text.
        If FormValues.REPORTTYPE = App.Lookup.Lexicon.Ⴃ(393197321) Then
            ' The text is built as prefix, then PICK1 text, then separator, then PICK2 text. For
            ' PICK1 = "A" and PICK2 = "B" the result is prefix & "A" & separator & "B", and empty
            ' picks leave just the prefix and separator.
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Text = Messages.StringTables.Ⴃ(1577520848) & FormValues.PICK1.Text & App.Lookup.LookupTables2.jip(393197518) & FormValues.PICK2.Text
        End If

        ' Uses And, not AndAlso, so all four comparisons are evaluated even when the first one
        ' fails. The block is skipped if header, font or size equals its excluded value, or if the
        ' report type differs.
        If FormValues.HEADERTEXT1 <> App.Lookup.LookupTables2.jip(393197357) And FormValues.FONTTEXT1 <> App.Lookup.LookupTables5.Ⴃ(393197341) And FormValues.SIZETEXT1 <> Messages.StringTables.Ⴃ(1577521140) And FormValues.REPORTTYPE = App.Lookup.LookupTables6.Ⴃ(393197430) Then
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Text = FormValues.HEADERTEXT1
            SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197112)).Font.Name = FormValues.FONTTEXT1
            ' CSng parses the size text with the current culture. "10" becomes 10.0, and whether
            ' "10.5" or "10,5" parses depends on the locale; non-numeric text throws here and
            ' stops the rest of the method.
            SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197096)).Font.Size = CSng(FormValues.SIZETEXT1)
            ' Six independent If checks, not Select Case: STYLETEXT1 is compared with every
            ' candidate. If two candidates were equal, both branches would apply, and a style with
            ' no match leaves the fonts untouched.
            If FormValues.STYLETEXT1 = App.Lookup.StringTable.Ⴃ(393197096) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Bold = True
            End If
            ' The combined styles use field keys that differ in the code from the key used for
            ' Text, so these flags can land on other fields than the header text.
            If FormValues.STYLETEXT1 = Messages.StringTables.Ⴃ(1577520942) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197516)).Font.Bold = True
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = App.Lookup.StringTable.Ⴃ(393197103) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197115)).Font.Underline = True
            End If
            ' Bold, italic and underline are each set through a separate key lookup, so all three
            ' may not end up on the same field.
            If FormValues.STYLETEXT1 = App.Lookup.Lexicon.Ⴃ(393197098) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197105)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Underline = True
            End If
            If FormValues.STYLETEXT1 = Messages.StringTables.Ⴃ(1577520943) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197516)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = App.Lookup.LookupTables.Ⴃ(393197104) Then
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197105)).Font.Underline = True
            End If
        End If

        ' Same pattern as the first block, using the second set of inputs and its own excluded
        ' values, report-type value and field keys.
        If FormValues.HEADERTEXT2 <> App.Lookup.LookupTables4.Ⴃ(393197363) And FormValues.FONTTEXT2 <> Messages.StringTables.Ⴃ(1577521140) And FormValues.SIZETEXT2 <> App.Lookup.LookupTables6.Ⴃ(393197354) And FormValues.REPORTTYPE = App.Lookup.StringTable.Ⴃ(393197437) Then
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Text = FormValues.HEADERTEXT2
            SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197117)).Font.Name = FormValues.FONTTEXT2
            ' Same CSng rule as block 1. A bad SIZETEXT2 throws here after block 1 has already
            ' been applied, so the report keeps a partial update.
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197118)).Font.Size = CSng(FormValues.SIZETEXT2)
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables3.Ⴃ(393197116) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables6.Ⴃ(393197526) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197094)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197535)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables3.Ⴃ(393197107) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197115)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables2.jip(393197119) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197535)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197510)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables6.Ⴃ(393197525) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197094)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = App.Lookup.LookupTables5.Ⴃ(393197514) Then
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197510)).Font.Underline = True
            End If
        End If

        ' Third block. A match here does not exclude the other blocks, since each block tests
        ' REPORTTYPE separately and nothing returns early.
        If FormValues.HEADERTEXT3 <> App.Lookup.LookupTables7.Ⴃ(393197369) And FormValues.FONTTEXT3 <> App.Lookup.LookupTables6.Ⴃ(393197354) And FormValues.SIZETEXT3 <> App.Lookup.StringTable.Ⴃ(393197363) And FormValues.REPORTTYPE = App.Lookup.LookupTables3.Ⴃ(393197334) Then
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Text = FormValues.HEADERTEXT3
            SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197086)).Font.Name = FormValues.FONTTEXT3
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197523)).Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = App.Lookup.Lexicon.Ⴃ(393197107) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = App.Lookup.StringTable.Ⴃ(393197111) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197116)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = App.Lookup.Lexicon.Ⴃ(393197106) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197111)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = App.Lookup.LookupTables4.Ⴃ(393197508) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197109)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197113)).Font.Italic = True
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = App.Lookup.StringTable.Ⴃ(393197110) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197116)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = Messages.StringTables.Ⴃ(1577520928) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197113)).Font.Underline = True
            End If
        End If

        ' Fourth block with the same structure. Its style branches read STYLETEXT4 only, so a
        ' style held in another block's STYLETEXT never reaches these fields.
        If FormValues.HEADERTEXT4 <> App.Lookup.LookupTables.Ⴃ(393197369) And FormValues.FONTTEXT4 <> App.Lookup.StringTable.Ⴃ(393197363) And FormValues.SIZETEXT4 <> App.Lookup.LookupTables3.Ⴃ(393197369) And FormValues.REPORTTYPE = App.Lookup.Lexicon.Ⴃ(393197401) Then
            SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Text = FormValues.HEADERTEXT4
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197111)).Font.Name = FormValues.FONTTEXT4
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520931)).Font.Size = CSng(FormValues.SIZETEXT4)
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables2.jip(393197504) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables3.Ⴃ(393197508) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197521)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197113)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables2.jip(393197511) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197508)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables7.Ⴃ(393197095) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197113)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197083)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables3.Ⴃ(393197114) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197521)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = App.Lookup.LookupTables6.Ⴃ(393197534) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197083)).Font.Underline = True
            End If
        End If

        ' Fifth block. The header text is copied as it stands, with no trimming or other change.
        If FormValues.HEADERTEXT5 <> App.Lookup.LookupTables5.Ⴃ(393197341) And FormValues.FONTTEXT5 <> App.Lookup.LookupTables3.Ⴃ(393197369) And FormValues.SIZETEXT5 <> App.Lookup.Lexicon.Ⴃ(393197374) And FormValues.REPORTTYPE = App.Lookup.LookupTables2.jip(393197337) Then
            SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Text = FormValues.HEADERTEXT5
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197513)).Font.Name = FormValues.FONTTEXT5
            SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197523)).Font.Size = CSng(FormValues.SIZETEXT5)
            If FormValues.STYLETEXT5 = App.Lookup.LookupTables4.Ⴃ(393197115) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = App.Lookup.Lexicon.Ⴃ(393197104) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520941)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = App.Lookup.LookupTables4.Ⴃ(393197114) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197119)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = App.Lookup.LookupTables.Ⴃ(393197117) Then
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197109)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197105)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = App.Lookup.Lexicon.Ⴃ(393197110) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520941)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = App.Lookup.StringTable.Ⴃ(393197108) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197105)).Font.Underline = True
            End If
        End If

        ' Sixth and last block. Block order matters only for which updates are already applied
        ' when a later CSng conversion throws.
        If FormValues.HEADERTEXT6 <> Messages.StringTables.Ⴃ(1577521140) And FormValues.FONTTEXT6 <> App.Lookup.Lexicon.Ⴃ(393197374) And FormValues.SIZETEXT6 <> App.Lookup.LookupTables2.jip(393197357) And FormValues.REPORTTYPE = App.Lookup.LookupTables4.Ⴃ(393197418) Then
            SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Text = FormValues.HEADERTEXT6
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520936)).Font.Name = FormValues.FONTTEXT6
            SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197097)).Font.Size = CSng(FormValues.SIZETEXT6)
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables7.Ⴃ(393197093) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables2.jip(393197509) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197521)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197114)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables7.Ⴃ(393197092) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197081)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables5.Ⴃ(393197522) Then
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197114)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197526)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables2.jip(393197115) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197521)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = App.Lookup.LookupTables3.Ⴃ(393197112) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197526)).Font.Underline = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Runs on CancelButton2's Click and opens ReportSettings modally, so the report form stays
    ''' blocked until the dialog closes.
    ''' </summary>
    Private Sub OnSettingsClick(ByVal sender As Object, ByVal e As EventArgs) Handles CancelButton2.Click
        ' Assigned through the class name before the dialog is created, so code running while the
        ' dialog is open can reach this form's SearchBox.
        ReportForm.TextEntryBox = SearchBox
        Dim settingsForm As ReportSettings = New ReportSettings
        ' Keeps the dialog off the taskbar, so only the owning form appears there.
        settingsForm.ShowInTaskbar = False
        ' ShowDialog blocks until the dialog closes. Its result is ignored, so the method
        ' continues the same way however the dialog was closed.
        settingsForm.ShowDialog()
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so Dispose
        ' releases it here. Each click creates a fresh instance.
        settingsForm.Dispose()
    End Sub

End Class
End Namespace
