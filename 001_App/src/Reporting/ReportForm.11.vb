Option Explicit On

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form
	''' <summary>
	''' Applies the title and up to six caption settings to PreviewReport2 before preview. Each
	''' block below stands alone: its guard is checked on its own, and no block depends on an
	''' earlier one having run.
	''' </summary>
	Private Sub ApplyFieldStyles5()
		' The title is rebuilt only for this report kind. For other kinds the field keeps whatever
		' text it already holds.
		If FormValues.ReportKind = Messages.StringTables.GetString(1577521145) Then
            ' Title is a fixed prefix, then the start box text, then a separator, then the end box
            ' text. For example, "100" and "250" give prefix + "100" + separator + "250". The box
            ' text is used as typed, so an empty box leaves only the prefix and separator around
            ' it.
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Text = App.Lookup.LookupTables4.GetString(393197106) + FormValues.RangeStartBox.Text + App.Lookup.LookupTables6.GetString(393197537) + FormValues.RangeEndBox.Text
		End If
		' All three caption inputs must differ from their lookup value, and the report kind must
		' match, before anything in this block is applied. VB And evaluates every operand even
		' once one is False, so every lookup in the guard runs each time. Blocks 2 to 6 follow the
		' same pattern with their own inputs and report kind.
		If FormValues.CaptionText1 <> App.Lookup.LookupTables6.GetString(393197354) And FormValues.CaptionFont1 <> App.Lookup.LookupTables2.LookupString(393197357) And FormValues.CaptionSize1 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.ReportKind = App.Lookup.LookupTables7.GetString(393197412) Then
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Text = FormValues.CaptionText1
            PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197546)).Font.Name = FormValues.CaptionFont1
            ' CSng parses the size text with the current culture. "12" becomes 12.0 and "10.5"
            ' becomes 10.5 where "." is the decimal mark. Text that does not parse throws, because
            ' the guard above only rules out one value.
            PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197507)).Font.Size = CSng(FormValues.CaptionSize1)
			' The style checks are separate If statements, not ElseIf. Every check is tested, and
			' more than one can match if two lookups return the same string. The flags are only
			' ever set to True, never cleared. Styling already on a field therefore stays through
			' a later call with a different style.
			If FormValues.CaptionStyle1 = App.Lookup.LookupTables.GetString(393197107) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Bold = True
			End If
			If FormValues.CaptionStyle1 = App.Lookup.LookupTables4.GetString(393197112) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197115)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Font.Italic = True
			End If
			If FormValues.CaptionStyle1 = App.Lookup.LookupTables.GetString(393197106) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197505)).Font.Underline = True
			End If
			' This style sets bold, italic and underline on three field keys, not on one field.
			If FormValues.CaptionStyle1 = Messages.StringTables.GetString(1577520940) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197516)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520932)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197105)).Font.Underline = True
			End If
			If FormValues.CaptionStyle1 = App.Lookup.LookupTables4.GetString(393197118) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197115)).Font.Italic = True
			End If
			If FormValues.CaptionStyle1 = App.Lookup.Lexicon.GetString(393197108) Then
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520932)).Font.Underline = True
			End If
		End If
		' The second caption set applies only for its own report kind. The text, font and size go
		' to three field keys, and each key must resolve to a field in the report.
		If FormValues.CaptionText2 <> App.Lookup.StringTable.GetString(393197363) And FormValues.CaptionFont2 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.CaptionSize2 <> App.Lookup.LookupTables7.GetString(393197369) And FormValues.ReportKind = App.Lookup.LookupTables.GetString(393197322) Then
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Text = FormValues.CaptionText2
            PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197102)).Font.Name = FormValues.CaptionFont2
            ' Same size parsing as above: the text must convert with CSng or the call throws.
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197097)).Font.Size = CSng(FormValues.CaptionSize2)
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables5.GetString(393197520) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Bold = True
			End If
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables7.GetString(393197082) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197115)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197094)).Font.Italic = True
			End If
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables5.GetString(393197527) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197532)).Font.Underline = True
			End If
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables6.GetString(393197522) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197094)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197535)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197510)).Font.Underline = True
			End If
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables7.GetString(393197080) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197115)).Font.Italic = True
			End If
			If FormValues.CaptionStyle2 = App.Lookup.LookupTables2.LookupString(393197113) Then
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197535)).Font.Underline = True
			End If
		End If
		' The third caption set uses the same guard rule: text, font and size must each differ
		' from their lookup value, and the report kind must match.
		If FormValues.CaptionText3 <> App.Lookup.LookupTables3.GetString(393197369) And FormValues.CaptionFont3 <> App.Lookup.LookupTables7.GetString(393197369) And FormValues.CaptionSize3 <> App.Lookup.LookupTables.GetString(393197369) And FormValues.ReportKind = App.Lookup.LookupTables5.GetString(393197333) Then
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Text = FormValues.CaptionText3
            PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197106)).Font.Name = FormValues.CaptionFont3
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197118)).Font.Size = CSng(FormValues.CaptionSize3)
			If FormValues.CaptionStyle3 = Messages.StringTables.GetString(1577520937) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Bold = True
			End If
			If FormValues.CaptionStyle3 = App.Lookup.LookupTables.GetString(393197109) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197111)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197116)).Font.Italic = True
			End If
			If FormValues.CaptionStyle3 = Messages.StringTables.GetString(1577520938) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520930)).Font.Underline = True
			End If
			If FormValues.CaptionStyle3 = App.Lookup.StringTable.GetString(393197101) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197116)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197109)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197113)).Font.Underline = True
			End If
			If FormValues.CaptionStyle3 = App.Lookup.LookupTables.GetString(393197108) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197111)).Font.Italic = True
			End If
			If FormValues.CaptionStyle3 = App.Lookup.LookupTables4.GetString(393197105) Then
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197109)).Font.Underline = True
			End If
		End If
		' The fourth caption set follows the same guard and the same independent style checks.
		If FormValues.CaptionText4 <> App.Lookup.Lexicon.GetString(393197374) And FormValues.CaptionFont4 <> App.Lookup.LookupTables.GetString(393197369) And FormValues.CaptionSize4 <> App.Lookup.LookupTables5.GetString(393197341) And FormValues.ReportKind = Messages.StringTables.GetString(1577521144) Then
            PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Text = FormValues.CaptionText4
            PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197096)).Font.Name = FormValues.CaptionFont4
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197116)).Font.Size = CSng(FormValues.CaptionSize4)
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables6.GetString(393197520) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Bold = True
			End If
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables5.GetString(393197524) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197508)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197521)).Font.Italic = True
			End If
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables6.GetString(393197527) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197532)).Font.Underline = True
			End If
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables3.GetString(393197117) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197521)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197113)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197083)).Font.Underline = True
			End If
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables5.GetString(393197515) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197508)).Font.Italic = True
			End If
			If FormValues.CaptionStyle4 = App.Lookup.LookupTables7.GetString(393197087) Then
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197113)).Font.Underline = True
			End If
		End If
		' The fifth caption set follows the same guard and the same independent style checks.
		If FormValues.CaptionText5 <> App.Lookup.LookupTables2.LookupString(393197357) And FormValues.CaptionFont5 <> App.Lookup.LookupTables5.GetString(393197341) And FormValues.CaptionSize5 <> Messages.StringTables.GetString(1577521140) And FormValues.ReportKind = App.Lookup.LookupTables6.GetString(393197430) Then
            PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Text = FormValues.CaptionText5
            PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197117)).Font.Name = FormValues.CaptionFont5
            PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197085)).Font.Size = CSng(FormValues.CaptionSize5)
			If FormValues.CaptionStyle5 = App.Lookup.StringTable.GetString(393197096) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Bold = True
			End If
			If FormValues.CaptionStyle5 = Messages.StringTables.GetString(1577520942) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197119)).Font.Bold = True
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520941)).Font.Italic = True
			End If
			If FormValues.CaptionStyle5 = App.Lookup.StringTable.GetString(393197103) Then
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.StringTable.GetString(393197098)).Font.Underline = True
			End If
			If FormValues.CaptionStyle5 = App.Lookup.Lexicon.GetString(393197098) Then
                PreviewReport2.Fields(Messages.StringTables.GetString(1577520941)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197109)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197105)).Font.Underline = True
			End If
			If FormValues.CaptionStyle5 = Messages.StringTables.GetString(1577520943) Then
                PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197119)).Font.Italic = True
			End If
			If FormValues.CaptionStyle5 = App.Lookup.LookupTables.GetString(393197104) Then
                PreviewReport2.Fields(App.Lookup.Lexicon.GetString(393197109)).Font.Underline = True
			End If
		End If
		' The sixth caption set follows the same rule. If two report-kind lookups returned the
		' same string, several blocks would run, and later blocks would overwrite shared fields.
		If FormValues.CaptionText6 <> App.Lookup.LookupTables4.GetString(393197363) And FormValues.CaptionFont6 <> Messages.StringTables.GetString(1577521140) And FormValues.CaptionSize6 <> App.Lookup.LookupTables6.GetString(393197354) And FormValues.ReportKind = App.Lookup.StringTable.GetString(393197437) Then
            PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Text = FormValues.CaptionText6
            PreviewReport2.Fields(App.Lookup.LookupTables4.GetString(393197107)).Font.Name = FormValues.CaptionFont6
            PreviewReport2.Fields(App.Lookup.LookupTables.GetString(393197110)).Font.Size = CSng(FormValues.CaptionSize6)
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables3.GetString(393197116) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Bold = True
			End If
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables6.GetString(393197526) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197081)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197521)).Font.Italic = True
			End If
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables3.GetString(393197107) Then
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables3.GetString(393197118)).Font.Underline = True
			End If
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables2.LookupString(393197119) Then
                PreviewReport2.Fields(App.Lookup.LookupTables6.GetString(393197521)).Font.Bold = True
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197114)).Font.Italic = True
                PreviewReport2.Fields(App.Lookup.LookupTables5.GetString(393197526)).Font.Underline = True
			End If
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables6.GetString(393197525) Then
                PreviewReport2.Fields(App.Lookup.LookupTables7.GetString(393197081)).Font.Italic = True
			End If
			If FormValues.CaptionStyle6 = App.Lookup.LookupTables5.GetString(393197514) Then
                PreviewReport2.Fields(App.Lookup.LookupTables2.LookupString(393197114)).Font.Underline = True
			End If
		End If

	End Sub

End Class
End Namespace
