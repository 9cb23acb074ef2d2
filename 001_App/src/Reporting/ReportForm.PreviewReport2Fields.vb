' Copies the header settings held in FormValues onto the fields of PreviewReport2, so the preview
' shows the chosen captions, fonts and styles. A single method first writes a caption built from
' the two pick controls, then walks six independent blocks, one for each header slot from 1 to 6.
' Each block runs only when its header, font and size strings differ from looked-up values and
' REPORTTYPE equals a looked-up value. It then sets text, font name and size, and turns on bold,
' italic or underline according to that slot's style string. Every field name and comparison value
' is fetched from a lookup table call at run time, so the result depends entirely on what those
' tables return.
Option Explicit On

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Nothing here sets a Bold, Italic or Underline flag back to False, so any style already on a
	''' field is kept and only added to. The blocks run in order 1 to 6, and nothing returns early.
	''' If two blocks address the same field name, the later block's Text, Font.Name and Font.Size
	''' win, while style flags from both remain set.
	''' </summary>
	Private Sub ApplyPreviewReport2Fields()
		' This check is separate from the header blocks below. The caption is written whenever
		' REPORTTYPE matches, whatever the header settings are.
		If FormValues.REPORTTYPE = Messages.StringTables.GetString(1577521145) Then
            ' The caption is a looked-up prefix, then PICK1.Text, then a looked-up separator, then
            ' PICK2.Text. For example, picks "A" and "Z" give prefix & "A" & separator & "Z". With
            ' String operands, + joins the text rather than adding numbers.
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Text = App.Lookup.LookupTables4.GetString(393197106) + FormValues.PICK1.Text + App.Lookup.LookupTables6.GetString(393197537) + FormValues.PICK2.Text
		End If
		' VB's And does not short-circuit, so all four comparisons and their lookup calls run on
		' every pass, even when an earlier one is already False. The header, font and size values
		' must each differ from their lookup value. The report type must equal its lookup value.
		If FormValues.HEADERTEXT1 <> App.Lookup.LookupTables6.GetString(393197354) And FormValues.FONTTEXT1 <> App.Lookup.LookupTables2.LookupString(393197357) And FormValues.SIZETEXT1 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.REPORTTYPE = App.Lookup.LookupTables7.GetString(393197412) Then
            ' Text, font name and size are written before any style is examined, so they are set
            ' even when STYLETEXT1 matches none of the style branches below.
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Text = FormValues.HEADERTEXT1
            PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197546)).Font.Name = FormValues.FONTTEXT1
            ' CSng converts the size string using the current culture. For example, "12" becomes
            ' 12.0 and "10.5" becomes 10.5 where '.' is the decimal mark. A string that is not
            ' numeric throws InvalidCastException and leaves all later blocks unapplied.
            PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197507)).Font.Size = CSng(FormValues.SIZETEXT1)
			' The style branches are separate If statements, not ElseIf. If two lookups returned
			' the same string, more than one branch would apply, and the flags they set would add
			' up.
			If FormValues.STYLETEXT1 = App.Lookup.LookupTables.GetString(393197107) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Bold = True
			End If
			' This branch sets bold and italic, but on fields whose names come from different
			' lookup calls than the one that received the header text above.
			If FormValues.STYLETEXT1 = App.Lookup.LookupTables4.GetString(393197112) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197115)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Font.Italic = True
			End If
			' This branch pairs bold with underline. The field names again come from separate
			' lookups.
			If FormValues.STYLETEXT1 = App.Lookup.LookupTables.GetString(393197106) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197505)).Font.Underline = True
			End If
			' This branch is the only one in this block that sets all three of bold, italic and
			' underline.
			If FormValues.STYLETEXT1 = Messages.StringTables.GetString(1577520940) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520932)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Underline = True
			End If
			' This branch sets italic alone. The next branch sets underline alone. These two cover
			' the single-attribute cases apart from plain bold.
			If FormValues.STYLETEXT1 = App.Lookup.LookupTables4.GetString(393197118) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197115)).Font.Italic = True
			End If
			' If STYLETEXT1 matches none of these six values, the field keeps whatever styling it
			' already had.
			If FormValues.STYLETEXT1 = App.Lookup.Lexicon.GetString(393197108) Then
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520932)).Font.Underline = True
			End If
		End If
		' Slot 2 follows the same pattern as slot 1: a four-part guard, then text, font, size and
		' six style branches. It reads HEADERTEXT2, FONTTEXT2, SIZETEXT2 and STYLETEXT2 and uses
		' its own lookup keys.
		If FormValues.HEADERTEXT2 <> App.Lookup.StringTable.GetString(393197363) And FormValues.FONTTEXT2 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.SIZETEXT2 <> App.Lookup.LookupTables7.GetString(393197369) And FormValues.REPORTTYPE = App.Lookup.LookupTables.GetString(393197322) Then
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Text = FormValues.HEADERTEXT2
            PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197102)).Font.Name = FormValues.FONTTEXT2
            ' The same CSng rule applies as in slot 1. An unparseable SIZETEXT2 throws here, after
            ' slot 1 has already been written.
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197097)).Font.Size = CSng(FormValues.SIZETEXT2)
			' The style branches keep slot 1's pattern: bold, bold+italic, bold+underline, all
			' three, italic, underline.
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables5.GetString(393197520) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Bold = True
			End If
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables7.GetString(393197082) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197115)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197094)).Font.Italic = True
			End If
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables5.GetString(393197527) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197532)).Font.Underline = True
			End If
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables6.GetString(393197522) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197094)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197535)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Underline = True
			End If
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables7.GetString(393197080) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197115)).Font.Italic = True
			End If
			If FormValues.STYLETEXT2 = App.Lookup.LookupTables2.LookupString(393197113) Then
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197535)).Font.Underline = True
			End If
		End If
		' Slot 3 repeats the same structure with HEADERTEXT3, FONTTEXT3, SIZETEXT3 and STYLETEXT3.
		' It runs regardless of whether slots 1 or 2 were applied.
		If FormValues.HEADERTEXT3 <> App.Lookup.LookupTables3.GetString(393197369) And FormValues.FONTTEXT3 <> App.Lookup.LookupTables7.GetString(393197369) And FormValues.SIZETEXT3 <> App.Lookup.LookupTables.GetString(393197369) And FormValues.REPORTTYPE = App.Lookup.LookupTables5.GetString(393197333) Then
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Text = FormValues.HEADERTEXT3
            PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197106)).Font.Name = FormValues.FONTTEXT3
            ' The size is converted with CSng, so a non-numeric SIZETEXT3 raises an exception and
            ' stops slots 4 to 6.
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197118)).Font.Size = CSng(FormValues.SIZETEXT3)
			' Some comparison strings here come from Messages.StringTables rather than App.Lookup.
			' Changing either source alters which branch is chosen.
			If FormValues.STYLETEXT3 = Messages.StringTables.GetString(1577520937) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Bold = True
			End If
			If FormValues.STYLETEXT3 = App.Lookup.LookupTables.GetString(393197109) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197111)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197116)).Font.Italic = True
			End If
			If FormValues.STYLETEXT3 = Messages.StringTables.GetString(1577520938) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520930)).Font.Underline = True
			End If
			If FormValues.STYLETEXT3 = App.Lookup.StringTable.GetString(393197101) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197116)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197109)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Underline = True
			End If
			If FormValues.STYLETEXT3 = App.Lookup.LookupTables.GetString(393197108) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197111)).Font.Italic = True
			End If
			If FormValues.STYLETEXT3 = App.Lookup.LookupTables4.GetString(393197105) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197109)).Font.Underline = True
			End If
		End If
		' Slot 4 repeats the pattern for the fourth header values. The report-type comparison uses
		' its own lookup, so each slot can depend on a different report type.
		If FormValues.HEADERTEXT4 <> App.Lookup.Lexicon.GetString(393197374) And FormValues.FONTTEXT4 <> App.Lookup.LookupTables.GetString(393197369) And FormValues.SIZETEXT4 <> App.Lookup.LookupTables5.GetString(393197341) And FormValues.REPORTTYPE = Messages.StringTables.GetString(1577521144) Then
            PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Text = FormValues.HEADERTEXT4
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197096)).Font.Name = FormValues.FONTTEXT4
            ' SIZETEXT4 goes through CSng. Fractional values are kept as Single, for example "9.5"
            ' becomes 9.5.
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197116)).Font.Size = CSng(FormValues.SIZETEXT4)
			' These are the same six style cases as the other slots, tested independently against
			' STYLETEXT4.
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables6.GetString(393197520) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Bold = True
			End If
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables5.GetString(393197524) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197508)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197521)).Font.Italic = True
			End If
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables6.GetString(393197527) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197532)).Font.Underline = True
			End If
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables3.GetString(393197117) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197521)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197113)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Underline = True
			End If
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables5.GetString(393197515) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197508)).Font.Italic = True
			End If
			If FormValues.STYLETEXT4 = App.Lookup.LookupTables7.GetString(393197087) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197113)).Font.Underline = True
			End If
		End If
		' Slot 5 repeats the pattern for the fifth header values. Its guard mixes lookups from
		' App.Lookup and Messages.StringTables.
		If FormValues.HEADERTEXT5 <> App.Lookup.LookupTables2.LookupString(393197357) And FormValues.FONTTEXT5 <> App.Lookup.LookupTables5.GetString(393197341) And FormValues.SIZETEXT5 <> Messages.StringTables.GetString(1577521140) And FormValues.REPORTTYPE = App.Lookup.LookupTables6.GetString(393197430) Then
            PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Text = FormValues.HEADERTEXT5
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197117)).Font.Name = FormValues.FONTTEXT5
            ' SIZETEXT5 is converted with CSng under the same culture and exception rules as the
            ' other slots.
            PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197085)).Font.Size = CSng(FormValues.SIZETEXT5)
			If FormValues.STYLETEXT5 = App.Lookup.StringTable.GetString(393197096) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Bold = True
			End If
			' The bold+italic case for slot 5 takes one of its field names and its comparison
			' value from Messages.StringTables.
			If FormValues.STYLETEXT5 = Messages.StringTables.GetString(1577520942) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197119)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520941)).Font.Italic = True
			End If
			If FormValues.STYLETEXT5 = App.Lookup.StringTable.GetString(393197103) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197098)).Font.Underline = True
			End If
			If FormValues.STYLETEXT5 = App.Lookup.Lexicon.GetString(393197098) Then
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520941)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197109)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Underline = True
			End If
			If FormValues.STYLETEXT5 = Messages.StringTables.GetString(1577520943) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197119)).Font.Italic = True
			End If
			If FormValues.STYLETEXT5 = App.Lookup.LookupTables.GetString(393197104) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197109)).Font.Underline = True
			End If
		End If
		' Slot 6 is the last block. Its settings are applied after all earlier slots, so for any
		' field name it shares with them, its text, font name and size are the ones that remain.
		If FormValues.HEADERTEXT6 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.FONTTEXT6 <> Messages.StringTables.GetString(1577521140) And FormValues.SIZETEXT6 <> App.Lookup.LookupTables6.GetString(393197354) And FormValues.REPORTTYPE = App.Lookup.StringTable.GetString(393197437) Then
            PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Text = FormValues.HEADERTEXT6
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197107)).Font.Name = FormValues.FONTTEXT6
            ' SIZETEXT6 is converted with CSng. A failure here leaves slots 1 to 5 applied and
            ' slot 6 only partly written, since Text and Font.Name were already set.
            PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197110)).Font.Size = CSng(FormValues.SIZETEXT6)
			' The six style cases match the other slots. Flags are only ever set to True.
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables3.GetString(393197116) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Bold = True
			End If
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables6.GetString(393197526) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197081)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197521)).Font.Italic = True
			End If
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables3.GetString(393197107) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197118)).Font.Underline = True
			End If
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables2.LookupString(393197119) Then
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197521)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197114)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Underline = True
			End If
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables6.GetString(393197525) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197081)).Font.Italic = True
			End If
			' This is the last branch of the method. After it the method returns with no further
			' reset or refresh of PreviewReport2.
			If FormValues.STYLETEXT6 = App.Lookup.LookupTables5.GetString(393197514) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197114)).Font.Underline = True
			End If
		End If

	End Sub

End Class
End Namespace
