Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' Copies the user's text, font name, size and style choices from FormValues into
    ''' SignatureReport fields. The six blocks below all test ixt against a different lookup value,
    ''' so ixt decides which block runs. Field keys and compared values are looked up at call time,
    ''' so every test calls its lookup again. Style flags are only ever set to True here and never
    ''' cleared, so a bold, italic or underline already set on a field stays set.
    ''' </summary>
    Private Sub ApplyFieldStyles()
        ' Runs on its own, before the six styled blocks. It joins two form texts around a
        ' looked-up separator into one field's text, without changing any font.
        If FormValues.ixt = App.Lookup.Lexicon.Ⴃ(393197321) Then
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Text = Messages.StringTables.Ⴃ(1577520848) & FormValues.ixr.Text & App.Lookup.LookupTables2.jip(393197518) & FormValues.ixs.Text
        End If

        ' VB's And does not short-circuit, so all four comparisons run even when ixt does not
        ' match. Text, font name and size must each differ from their own lookup value before
        ' anything in this block is applied.
        If FormValues.ixv <> App.Lookup.LookupTables2.jip(393197357) And FormValues.ixw <> App.Lookup.LookupTables5.Ⴃ(393197341) And FormValues.ixx <> Messages.StringTables.Ⴃ(1577521140) And FormValues.ixt = App.Lookup.LookupTables6.Ⴃ(393197430) Then
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Text = FormValues.ixv
            SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197112)).Font.Name = FormValues.ixw
            ' CSng parses the size text with the current culture. Text that cannot be read as a
            ' number throws InvalidCastException. The guard above only rules out one value, not
            ' other text that is not a number.
            SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197096)).Font.Size = CSng(FormValues.ixx)
            ' The six style tests are separate Ifs, not ElseIf. A value equal to more than one
            ' lookup result would apply every matching style. A value matching none leaves the
            ' fonts as they are.
            If FormValues.ixy = App.Lookup.StringTable.Ⴃ(393197096) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Bold = True
            End If
            If FormValues.ixy = Messages.StringTables.Ⴃ(1577520942) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197516)).Font.Bold = True
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Font.Italic = True
            End If
            If FormValues.ixy = App.Lookup.StringTable.Ⴃ(393197103) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197115)).Font.Underline = True
            End If
            If FormValues.ixy = App.Lookup.Lexicon.Ⴃ(393197098) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520932)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197105)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197505)).Font.Underline = True
            End If
            If FormValues.ixy = Messages.StringTables.Ⴃ(1577520943) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197516)).Font.Italic = True
            End If
            If FormValues.ixy = App.Lookup.LookupTables.Ⴃ(393197104) Then
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197105)).Font.Underline = True
            End If
        End If

        ' Same pattern as the block above, using the ixz to iyc values. This block runs only when
        ' ixt equals this block's own lookup value.
        If FormValues.ixz <> App.Lookup.LookupTables4.Ⴃ(393197363) And FormValues.iya <> Messages.StringTables.Ⴃ(1577521140) And FormValues.iyb <> App.Lookup.LookupTables6.Ⴃ(393197354) And FormValues.ixt = App.Lookup.StringTable.Ⴃ(393197437) Then
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Text = FormValues.ixz
            SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197117)).Font.Name = FormValues.iya
            ' Throws InvalidCastException if iyb is not numeric text, as the size conversion above
            ' does.
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197118)).Font.Size = CSng(FormValues.iyb)
            If FormValues.iyc = App.Lookup.LookupTables3.Ⴃ(393197116) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Bold = True
            End If
            If FormValues.iyc = App.Lookup.LookupTables6.Ⴃ(393197526) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197094)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197535)).Font.Italic = True
            End If
            If FormValues.iyc = App.Lookup.LookupTables3.Ⴃ(393197107) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197115)).Font.Underline = True
            End If
            If FormValues.iyc = App.Lookup.LookupTables2.jip(393197119) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197535)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197510)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197532)).Font.Underline = True
            End If
            If FormValues.iyc = App.Lookup.LookupTables6.Ⴃ(393197525) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197094)).Font.Italic = True
            End If
            If FormValues.iyc = App.Lookup.LookupTables5.Ⴃ(393197514) Then
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197510)).Font.Underline = True
            End If
        End If

        ' Same pattern again, using the iyd to iyg values.
        If FormValues.iyd <> App.Lookup.LookupTables7.Ⴃ(393197369) And FormValues.iye <> App.Lookup.LookupTables6.Ⴃ(393197354) And FormValues.iyf <> App.Lookup.StringTable.Ⴃ(393197363) And FormValues.ixt = App.Lookup.LookupTables3.Ⴃ(393197334) Then
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Text = FormValues.iyd
            SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197086)).Font.Name = FormValues.iye
            ' Throws InvalidCastException if iyf is not numeric text.
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197523)).Font.Size = CSng(FormValues.iyf)
            If FormValues.iyg = App.Lookup.Lexicon.Ⴃ(393197107) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Bold = True
            End If
            If FormValues.iyg = App.Lookup.StringTable.Ⴃ(393197111) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197116)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.iyg = App.Lookup.Lexicon.Ⴃ(393197106) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197111)).Font.Underline = True
            End If
            If FormValues.iyg = App.Lookup.LookupTables4.Ⴃ(393197508) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197109)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197113)).Font.Italic = True
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520930)).Font.Underline = True
            End If
            If FormValues.iyg = App.Lookup.StringTable.Ⴃ(393197110) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197116)).Font.Italic = True
            End If
            If FormValues.iyg = Messages.StringTables.Ⴃ(1577520928) Then
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197113)).Font.Underline = True
            End If
        End If

        ' Same pattern again, using the iyh to iyk values.
        If FormValues.iyh <> App.Lookup.LookupTables.Ⴃ(393197369) And FormValues.iyi <> App.Lookup.StringTable.Ⴃ(393197363) And FormValues.iyj <> App.Lookup.LookupTables3.Ⴃ(393197369) And FormValues.ixt = App.Lookup.Lexicon.Ⴃ(393197401) Then
            SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Text = FormValues.iyh
            SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197111)).Font.Name = FormValues.iyi
            ' Throws InvalidCastException if iyj is not numeric text.
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520931)).Font.Size = CSng(FormValues.iyj)
            If FormValues.iyk = App.Lookup.LookupTables2.jip(393197504) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Bold = True
            End If
            If FormValues.iyk = App.Lookup.LookupTables3.Ⴃ(393197508) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197521)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197113)).Font.Italic = True
            End If
            If FormValues.iyk = App.Lookup.LookupTables2.jip(393197511) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197508)).Font.Underline = True
            End If
            If FormValues.iyk = App.Lookup.LookupTables7.Ⴃ(393197095) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197113)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197083)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197532)).Font.Underline = True
            End If
            If FormValues.iyk = App.Lookup.LookupTables3.Ⴃ(393197114) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197521)).Font.Italic = True
            End If
            If FormValues.iyk = App.Lookup.LookupTables6.Ⴃ(393197534) Then
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197083)).Font.Underline = True
            End If
        End If

        ' Same pattern again, using the iyl to iyo values.
        If FormValues.iyl <> App.Lookup.LookupTables5.Ⴃ(393197341) And FormValues.iym <> App.Lookup.LookupTables3.Ⴃ(393197369) And FormValues.iyn <> App.Lookup.Lexicon.Ⴃ(393197374) And FormValues.ixt = App.Lookup.LookupTables2.jip(393197337) Then
            SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Text = FormValues.iyl
            SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197513)).Font.Name = FormValues.iym
            ' Throws InvalidCastException if iyn is not numeric text.
            SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197523)).Font.Size = CSng(FormValues.iyn)
            If FormValues.iyo = App.Lookup.LookupTables4.Ⴃ(393197115) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Bold = True
            End If
            If FormValues.iyo = App.Lookup.Lexicon.Ⴃ(393197104) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520941)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.iyo = App.Lookup.LookupTables4.Ⴃ(393197114) Then
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables4.Ⴃ(393197119)).Font.Underline = True
            End If
            If FormValues.iyo = App.Lookup.LookupTables.Ⴃ(393197117) Then
                SignatureReport.Fields(App.Lookup.Lexicon.Ⴃ(393197109)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197105)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197098)).Font.Underline = True
            End If
            If FormValues.iyo = App.Lookup.Lexicon.Ⴃ(393197110) Then
                SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520941)).Font.Italic = True
            End If
            If FormValues.iyo = App.Lookup.StringTable.Ⴃ(393197108) Then
                SignatureReport.Fields(App.Lookup.LookupTables.Ⴃ(393197105)).Font.Underline = True
            End If
        End If

        ' Same pattern again, using the iyp to iys values.
        If FormValues.iyp <> Messages.StringTables.Ⴃ(1577521140) And FormValues.iyq <> App.Lookup.Lexicon.Ⴃ(393197374) And FormValues.iyr <> App.Lookup.LookupTables2.jip(393197357) And FormValues.ixt = App.Lookup.LookupTables4.Ⴃ(393197418) Then
            SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Text = FormValues.iyp
            SignatureReport.Fields(Messages.StringTables.Ⴃ(1577520936)).Font.Name = FormValues.iyq
            ' Throws InvalidCastException if iyr is not numeric text.
            SignatureReport.Fields(App.Lookup.StringTable.Ⴃ(393197097)).Font.Size = CSng(FormValues.iyr)
            If FormValues.iys = App.Lookup.LookupTables7.Ⴃ(393197093) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Bold = True
            End If
            If FormValues.iys = App.Lookup.LookupTables2.jip(393197509) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197521)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197114)).Font.Italic = True
            End If
            If FormValues.iys = App.Lookup.LookupTables7.Ⴃ(393197092) Then
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables7.Ⴃ(393197081)).Font.Underline = True
            End If
            If FormValues.iys = App.Lookup.LookupTables5.Ⴃ(393197522) Then
                SignatureReport.Fields(App.Lookup.LookupTables2.jip(393197114)).Font.Bold = True
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197526)).Font.Italic = True
                SignatureReport.Fields(App.Lookup.LookupTables3.Ⴃ(393197118)).Font.Underline = True
            End If
            If FormValues.iys = App.Lookup.LookupTables2.jip(393197115) Then
                SignatureReport.Fields(App.Lookup.LookupTables6.Ⴃ(393197521)).Font.Italic = True
            End If
            If FormValues.iys = App.Lookup.LookupTables3.Ⴃ(393197112) Then
                SignatureReport.Fields(App.Lookup.LookupTables5.Ⴃ(393197526)).Font.Underline = True
            End If
        End If

    End Sub

    ''' <summary>
    ''' Opens the report settings dialog with this form's search box made reachable through
    ''' TextEntryBox.
    ''' </summary>
    Private Sub OnSettingsClick(ByVal sender As Object, ByVal e As EventArgs)
        ' This must be assigned before the dialog is created and shown, so ReportSettings finds
        ' this form's search box rather than an earlier one.
        ReportForm.TextEntryBox = SearchBox
        Dim settingsForm As ReportSettings = New ReportSettings
        ' Hiding the dialog from the taskbar leaves only the report window listed while the dialog
        ' is open.
        settingsForm.ShowInTaskbar = False
        ' ShowDialog is modal, so this call blocks until the settings dialog closes. Input to this
        ' form is blocked while it is open.
        settingsForm.ShowDialog()
    End Sub

End Class
End Namespace
