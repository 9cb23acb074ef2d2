' Copies header settings held in FormValues onto named fields of NoticeReport, so the report shows
' the text, font and emphasis chosen on the form. The method first may write a combined pick line.
' It then runs six blocks with the same shape, one for each slot numbered 1 to 6, each reading its
' own HEADERTEXT, FONTTEXT, SIZETEXT and STYLETEXT values. Every field name and comparison value
' comes from a GetString call on a lookup class keyed by a number. FormValues and NoticeReport are
' shared state of the partial class, so both must already be set when ApplyNoticeReportFields
' runs.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Nothing is returned; the only effect is mutating NoticeReport fields in place. Styling flags
    ''' are only ever set to True here, so a field keeps any bold, italic or underline it already
    ''' had, and calling this twice cannot clear a style.
    ''' </summary>
    Private Sub ApplyNoticeReportFields()
        ' The pick line is written only for one report type. For any other type, the field keeps
        ' whatever text it had before.
        If FormValues.REPORTTYPE = LookupTables7.GetString(393197334) Then
            ' Concatenates four parts in order: a looked-up prefix, PICK1.Text, a looked-up
            ' separator and PICK2.Text. For example, picks "A" and "B" give prefix + "A" +
            ' separator + "B", with no trimming or other checks on the picked text.
            NoticeReport.Fields(LookupTables3.GetString(393197507)).Text = LookupTables3.GetString(393197097) & FormValues.PICK1.Text & LookupTables.GetString(393197510) & FormValues.PICK2.Text
        End If

        ' Slot 1 applies only when its text, font and size all differ from their lookup values and
        ' the report type matches. VB's And evaluates every comparison, so all four lookups run
        ' even when the first test already fails.
        If FormValues.HEADERTEXT1 <> LookupTables.GetString(393197369) And FormValues.FONTTEXT1 <> StringTable.GetString(393197363) And FormValues.SIZETEXT1 <> LookupTables3.GetString(393197369) And FormValues.REPORTTYPE = Lexicon.GetString(393197401) Then
            ' The header text is assigned before any styling, so the text field is filled even if
            ' no style value matches below.
            NoticeReport.Fields(LookupTables6.GetString(393197546)).Text = FormValues.HEADERTEXT1
            NoticeReport.Fields(LookupTables.GetString(393197505)).Font.Name = FormValues.FONTTEXT1
            ' CSng converts the size text with the current culture, and it raises an exception for
            ' text that is not numeric. Nothing in this method catches that exception, so a bad
            ' size stops the remaining slots from being applied.
            NoticeReport.Fields(StringTables.GetString(1577520932)).Font.Size = CSng(FormValues.SIZETEXT1)

            ' The style tests are separate If statements rather than an ElseIf chain. A style
            ' value that matches none of the six leaves the font name and size applied but adds no
            ' emphasis.
            If FormValues.STYLETEXT1 = LookupTables2.GetString(393197504) Then
                NoticeReport.Fields(LookupTables6.GetString(393197546)).Font.Bold = True
            End If
            ' This branch sets two flags on fields fetched with separate lookups, which are not
            ' necessarily the field whose text was set above. Bold and italic can therefore land
            ' on different report fields.
            If FormValues.STYLETEXT1 = LookupTables3.GetString(393197508) Then
                NoticeReport.Fields(LookupTables5.GetString(393197540)).Font.Bold = True
                NoticeReport.Fields(LookupTables3.GetString(393197507)).Font.Italic = True
            End If
            ' Follows the bold-plus-underline pattern: bold goes on the header text field and
            ' underline on a second looked-up field.
            If FormValues.STYLETEXT1 = LookupTables2.GetString(393197511) Then
                NoticeReport.Fields(LookupTables6.GetString(393197546)).Font.Bold = True
                NoticeReport.Fields(LookupTables2.GetString(393197112)).Font.Underline = True
            End If
            ' The three-flag case spreads bold, italic and underline across three lookups, one
            ' flag each.
            If FormValues.STYLETEXT1 = LookupTables7.GetString(393197095) Then
                NoticeReport.Fields(LookupTables3.GetString(393197507)).Font.Bold = True
                NoticeReport.Fields(LookupTables7.GetString(393197096)).Font.Italic = True
                NoticeReport.Fields(LookupTables6.GetString(393197546)).Font.Underline = True
            End If
            ' The single-flag branches here and below add only italic or only underline, to the
            ' same kind of secondary fields used by the combined branches.
            If FormValues.STYLETEXT1 = LookupTables3.GetString(393197114) Then
                NoticeReport.Fields(LookupTables5.GetString(393197540)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables6.GetString(393197534) Then
                NoticeReport.Fields(LookupTables7.GetString(393197096)).Font.Underline = True
            End If
        End If

        ' Slot 2 mirrors slot 1 and reads HEADERTEXT2, FONTTEXT2, SIZETEXT2 and STYLETEXT2. The
        ' slots are independent, so several can apply in one call whenever their gates pass.
        If FormValues.HEADERTEXT2 <> LookupTables5.GetString(393197341) And FormValues.FONTTEXT2 <> LookupTables3.GetString(393197369) And FormValues.SIZETEXT2 <> Lexicon.GetString(393197374) And FormValues.REPORTTYPE = LookupTables2.GetString(393197337) Then
            NoticeReport.Fields(StringTable.GetString(393197102)).Text = FormValues.HEADERTEXT2
            NoticeReport.Fields(LookupTables5.GetString(393197532)).Font.Name = FormValues.FONTTEXT2
            ' The same CSng rule applies here: non-numeric size text throws and skips slots 3
            ' through 6.
            NoticeReport.Fields(LookupTables6.GetString(393197535)).Font.Size = CSng(FormValues.SIZETEXT2)

            If FormValues.STYLETEXT2 = LookupTables4.GetString(393197115) Then
                NoticeReport.Fields(StringTable.GetString(393197102)).Font.Bold = True
            End If
            ' As in slot 1, the combined branch touches fields named by other lookups, not only
            ' the slot's text field.
            If FormValues.STYLETEXT2 = Lexicon.GetString(393197104) Then
                NoticeReport.Fields(StringTables.GetString(1577520929)).Font.Bold = True
                NoticeReport.Fields(Lexicon.GetString(393197097)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables4.GetString(393197114) Then
                NoticeReport.Fields(StringTable.GetString(393197102)).Font.Bold = True
                NoticeReport.Fields(LookupTables4.GetString(393197117)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables.GetString(393197117) Then
                NoticeReport.Fields(Lexicon.GetString(393197097)).Font.Bold = True
                NoticeReport.Fields(LookupTables.GetString(393197118)).Font.Italic = True
                NoticeReport.Fields(StringTable.GetString(393197102)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = Lexicon.GetString(393197110) Then
                NoticeReport.Fields(StringTables.GetString(1577520929)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = StringTable.GetString(393197108) Then
                NoticeReport.Fields(LookupTables.GetString(393197118)).Font.Underline = True
            End If
        End If

        ' Slot 3 repeats the same gate shape with its own lookup keys for the blank-check values
        ' and the report type.
        If FormValues.HEADERTEXT3 <> StringTables.GetString(1577521140) And FormValues.FONTTEXT3 <> Lexicon.GetString(393197374) And FormValues.SIZETEXT3 <> LookupTables2.GetString(393197357) And FormValues.REPORTTYPE = LookupTables4.GetString(393197418) Then
            NoticeReport.Fields(LookupTables3.GetString(393197106)).Text = FormValues.HEADERTEXT3
            NoticeReport.Fields(StringTables.GetString(1577520930)).Font.Name = FormValues.FONTTEXT3
            ' A failed conversion here leaves slots 1 and 2 already applied and slots 4 to 6
            ' untouched, because the steps run in slot order.
            NoticeReport.Fields(StringTable.GetString(393197109)).Font.Size = CSng(FormValues.SIZETEXT3)

            If FormValues.STYLETEXT3 = LookupTables7.GetString(393197093) Then
                NoticeReport.Fields(LookupTables3.GetString(393197106)).Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = LookupTables2.GetString(393197509) Then
                NoticeReport.Fields(LookupTables6.GetString(393197533)).Font.Bold = True
                NoticeReport.Fields(LookupTables2.GetString(393197118)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables7.GetString(393197092) Then
                NoticeReport.Fields(LookupTables3.GetString(393197106)).Font.Bold = True
                NoticeReport.Fields(LookupTables7.GetString(393197086)).Font.Underline = True
            End If
            ' The bold, italic and underline combination again targets three separately looked-up
            ' fields.
            If FormValues.STYLETEXT3 = LookupTables5.GetString(393197522) Then
                NoticeReport.Fields(LookupTables2.GetString(393197118)).Font.Bold = True
                NoticeReport.Fields(LookupTables5.GetString(393197523)).Font.Italic = True
                NoticeReport.Fields(LookupTables3.GetString(393197106)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = LookupTables2.GetString(393197115) Then
                NoticeReport.Fields(LookupTables6.GetString(393197533)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables3.GetString(393197112) Then
                NoticeReport.Fields(LookupTables5.GetString(393197523)).Font.Underline = True
            End If
        End If

        ' Slot 4 follows the same pattern. Its text field key is fetched from Lexicon, both for
        ' the assignment and for the styling branches that refer back to it.
        If FormValues.HEADERTEXT4 <> LookupTables6.GetString(393197354) And FormValues.FONTTEXT4 <> LookupTables2.GetString(393197357) And FormValues.SIZETEXT4 <> LookupTables4.GetString(393197363) And FormValues.REPORTTYPE = LookupTables7.GetString(393197412) Then
            NoticeReport.Fields(Lexicon.GetString(393197096)).Text = FormValues.HEADERTEXT4
            NoticeReport.Fields(LookupTables6.GetString(393197532)).Font.Name = FormValues.FONTTEXT4
            ' Size comes from SIZETEXT4 through CSng, with the same exception behaviour as the
            ' earlier slots.
            NoticeReport.Fields(LookupTables3.GetString(393197113)).Font.Size = CSng(FormValues.SIZETEXT4)

            If FormValues.STYLETEXT4 = LookupTables.GetString(393197107) Then
                NoticeReport.Fields(Lexicon.GetString(393197096)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = LookupTables4.GetString(393197112) Then
                NoticeReport.Fields(StringTable.GetString(393197099)).Font.Bold = True
                NoticeReport.Fields(LookupTables4.GetString(393197116)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables.GetString(393197106) Then
                NoticeReport.Fields(Lexicon.GetString(393197096)).Font.Bold = True
                NoticeReport.Fields(LookupTables.GetString(393197111)).Font.Underline = True
            End If
            ' Bold, italic and underline for slot 4 are each set on their own lookup-named field.
            If FormValues.STYLETEXT4 = StringTables.GetString(1577520940) Then
                NoticeReport.Fields(LookupTables4.GetString(393197116)).Font.Bold = True
                NoticeReport.Fields(StringTables.GetString(1577520931)).Font.Italic = True
                NoticeReport.Fields(Lexicon.GetString(393197096)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables4.GetString(393197118) Then
                NoticeReport.Fields(StringTable.GetString(393197099)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = Lexicon.GetString(393197108) Then
                NoticeReport.Fields(StringTables.GetString(1577520931)).Font.Underline = True
            End If
        End If

        ' Slot 5 is gated on its own header, font and size values and on a report type fetched
        ' from LookupTables.
        If FormValues.HEADERTEXT5 <> StringTable.GetString(393197363) And FormValues.FONTTEXT5 <> LookupTables4.GetString(393197363) And FormValues.SIZETEXT5 <> LookupTables7.GetString(393197369) And FormValues.REPORTTYPE = LookupTables.GetString(393197322) Then
            NoticeReport.Fields(LookupTables2.GetString(393197117)).Text = FormValues.HEADERTEXT5
            NoticeReport.Fields(StringTable.GetString(393197098)).Font.Name = FormValues.FONTTEXT5
            ' A non-numeric SIZETEXT5 throws here, leaving slot 6 unapplied.
            NoticeReport.Fields(Lexicon.GetString(393197109)).Font.Size = CSng(FormValues.SIZETEXT5)

            If FormValues.STYLETEXT5 = LookupTables5.GetString(393197520) Then
                NoticeReport.Fields(LookupTables2.GetString(393197117)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = LookupTables7.GetString(393197082) Then
                NoticeReport.Fields(LookupTables3.GetString(393197119)).Font.Bold = True
                NoticeReport.Fields(LookupTables7.GetString(393197085)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables5.GetString(393197527) Then
                NoticeReport.Fields(LookupTables2.GetString(393197117)).Font.Bold = True
                NoticeReport.Fields(LookupTables5.GetString(393197513)).Font.Underline = True
            End If
            ' Three-flag case for slot 5. Underline goes on the same lookup key that received
            ' HEADERTEXT5.
            If FormValues.STYLETEXT5 = LookupTables6.GetString(393197522) Then
                NoticeReport.Fields(LookupTables7.GetString(393197085)).Font.Bold = True
                NoticeReport.Fields(LookupTables6.GetString(393197523)).Font.Italic = True
                NoticeReport.Fields(LookupTables2.GetString(393197117)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = LookupTables7.GetString(393197080) Then
                NoticeReport.Fields(LookupTables3.GetString(393197119)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables2.GetString(393197113) Then
                NoticeReport.Fields(LookupTables6.GetString(393197523)).Font.Underline = True
            End If
        End If

        ' Slot 6 is the last block. Every gate test, as in all the slots before it, compares
        ' against a lookup string rather than checking for Nothing.
        If FormValues.HEADERTEXT6 <> LookupTables3.GetString(393197369) And FormValues.FONTTEXT6 <> LookupTables7.GetString(393197369) And FormValues.SIZETEXT6 <> LookupTables.GetString(393197369) And FormValues.REPORTTYPE = LookupTables5.GetString(393197333) Then
            NoticeReport.Fields(LookupTables4.GetString(393197107)).Text = FormValues.HEADERTEXT6
            NoticeReport.Fields(LookupTables3.GetString(393197118)).Font.Name = FormValues.FONTTEXT6
            ' The final CSng conversion. An exception here only prevents slot 6's styling, since
            ' everything earlier has already been written.
            NoticeReport.Fields(LookupTables2.GetString(393197114)).Font.Size = CSng(FormValues.SIZETEXT6)

            If FormValues.STYLETEXT6 = StringTables.GetString(1577520937) Then
                NoticeReport.Fields(LookupTables4.GetString(393197107)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables.GetString(393197109) Then
                NoticeReport.Fields(Lexicon.GetString(393197099)).Font.Bold = True
                NoticeReport.Fields(LookupTables.GetString(393197110)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = StringTables.GetString(1577520938) Then
                NoticeReport.Fields(LookupTables4.GetString(393197107)).Font.Bold = True
                NoticeReport.Fields(StringTables.GetString(1577520936)).Font.Underline = True
            End If
            ' Bold and italic go on secondary fields, and underline goes on the field that holds
            ' HEADERTEXT6.
            If FormValues.STYLETEXT6 = StringTable.GetString(393197101) Then
                NoticeReport.Fields(LookupTables.GetString(393197110)).Font.Bold = True
                NoticeReport.Fields(StringTable.GetString(393197097)).Font.Italic = True
                NoticeReport.Fields(LookupTables4.GetString(393197107)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables.GetString(393197108) Then
                NoticeReport.Fields(Lexicon.GetString(393197099)).Font.Italic = True
            End If
            ' This is the last style test. After it, the method ends without refreshing or
            ' re-rendering NoticeReport, so showing the changes is left to whatever uses the
            ' report next.
            If FormValues.STYLETEXT6 = LookupTables4.GetString(393197105) Then
                NoticeReport.Fields(StringTable.GetString(393197097)).Font.Underline = True
            End If
        End If
    End Sub
End Class
End Namespace
