' Sets the text and font of fields in the MiscStatusClosed collection from the header, font, size
' and style settings in FormValues, choosing which settings apply by comparing
' FormValues.REPORTTYPE with values returned from the imported lookup tables. An opening check
' sets a fixed text for one report type. Six blocks of the same shape follow, numbered 1 to 6 by
' the FormValues settings they read. Every field key and every compared value comes from an Ⴃ or
' jip call, so which field a line touches is decided by what that call returns. FormValues is only
' read, MiscStatusClosed is changed in place, and nothing is returned.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Fills and styles the title fields for the report type in FormValues.REPORTTYPE. There are six
    ''' blocks, each with its own set of FormValues settings, and each runs only when ixt matches
    ''' that block's value. Style flags are only ever set to True here; nothing resets them, so a
    ''' flag set earlier on a field stays set after this method.
    ''' </summary>
    Private Sub ApplyMiscStatusClosedFields()
        ' This check stands apart from the six blocks and sets a fixed Lexicon text rather than a
        ' header setting. The blocks below still run afterwards, so a block whose key resolves to
        ' the same field overwrites this text.
        If FormValues.REPORTTYPE = LookupTables.Ⴃ(393197321) Then
            MiscStatusClosed.Fields(Lexicon.Ⴃ(393197105)).Text = Lexicon.Ⴃ(393197512)
        End If

        ' All four tests must hold: header, font and size must each differ from the value they are
        ' compared with, and the report type must equal this block's value. Because the operator
        ' is And rather than AndAlso, all four operands, including their lookup calls, are
        ' evaluated on every call even when the first test is already False.
        If FormValues.HEADERTEXT1 <> LookupTables5.Ⴃ(393197341) And FormValues.FONTTEXT1 <> LookupTables3.Ⴃ(393197369) And FormValues.SIZETEXT1 <> Lexicon.Ⴃ(393197374) And FormValues.REPORTTYPE = LookupTables2.jip(393197337) Then
            ' Text, font name and size are set first, whatever the style setting is. The key is
            ' fetched again on each of these lines, so the three properties land on whichever
            ' fields those separate lookups name.
            MiscStatusClosed.Fields(StringTable.Ⴃ(393197115)).Text = FormValues.HEADERTEXT1
            MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197540)).Font.Name = FormValues.FONTTEXT1
            ' CSng converts the size setting to Single under the current culture, so a setting of
            ' "10" gives 10.0. Text that cannot be read as a number throws InvalidCastException
            ' out of the method, and no later step or block is applied.
            MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197546)).Font.Size = CSng(FormValues.SIZETEXT1)
            ' The six style checks are separate If statements, not ElseIf. In order they add bold,
            ' bold with italic, bold with underline, bold with italic and underline, italic alone,
            ' and underline alone. A style value that matches none of them leaves every flag as it
            ' was.
            If FormValues.STYLETEXT1 = LookupTables4.Ⴃ(393197115) Then
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197115)).Font.Bold = True
            End If
            If FormValues.STYLETEXT1 = Lexicon.Ⴃ(393197104) Then
                MiscStatusClosed.Fields(StringTables.Ⴃ(1577520932)).Font.Bold = True
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197105)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables4.Ⴃ(393197114) Then
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197115)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197516)).Font.Underline = True
            End If
            ' For example, with STYLETEXT1 equal to LookupTables.Ⴃ(393197117), Bold goes to the
            ' Lexicon.Ⴃ(393197105) field and Italic to the LookupTables.Ⴃ(393197505) field.
            ' Underline goes to the StringTable.Ⴃ(393197115) field, which is the key that received
            ' HEADERTEXT1.
            If FormValues.STYLETEXT1 = LookupTables.Ⴃ(393197117) Then
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197105)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables.Ⴃ(393197505)).Font.Italic = True
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197115)).Font.Underline = True
            End If
            ' Italic alone lands on the StringTables.Ⴃ(1577520932) key, the same key the
            ' bold-with-italic case makes bold.
            If FormValues.STYLETEXT1 = Lexicon.Ⴃ(393197110) Then
                MiscStatusClosed.Fields(StringTables.Ⴃ(1577520932)).Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = StringTable.Ⴃ(393197108) Then
                MiscStatusClosed.Fields(LookupTables.Ⴃ(393197505)).Font.Underline = True
            End If
        End If

        ' Block 2 uses the same pattern with the settings numbered 2 and its own report type
        ' value. It does not depend on block 1, so if both report-type calls return the same
        ' value, both blocks apply in order.
        If FormValues.HEADERTEXT2 <> StringTables.Ⴃ(1577521140) And FormValues.FONTTEXT2 <> Lexicon.Ⴃ(393197374) And FormValues.SIZETEXT2 <> LookupTables2.jip(393197357) And FormValues.REPORTTYPE = LookupTables4.Ⴃ(393197418) Then
            ' The header text goes to the LookupTables3.Ⴃ(393197115) key. The bold,
            ' bold-with-underline and all-three styles below also set a flag on that same key.
            MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197115)).Text = FormValues.HEADERTEXT2
            MiscStatusClosed.Fields(StringTables.Ⴃ(1577520929)).Font.Name = FormValues.FONTTEXT2
            MiscStatusClosed.Fields(StringTable.Ⴃ(393197102)).Font.Size = CSng(FormValues.SIZETEXT2)
            If FormValues.STYLETEXT2 = LookupTables7.Ⴃ(393197093) Then
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197115)).Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = LookupTables2.jip(393197509) Then
                MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197535)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables2.jip(393197510)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables7.Ⴃ(393197092) Then
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197115)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197094)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables5.Ⴃ(393197522) Then
                MiscStatusClosed.Fields(LookupTables2.jip(393197510)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197532)).Font.Italic = True
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197115)).Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables2.jip(393197115) Then
                MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197535)).Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = LookupTables3.Ⴃ(393197112) Then
                MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197532)).Font.Underline = True
            End If
        End If

        If FormValues.HEADERTEXT3 <> LookupTables6.Ⴃ(393197354) And FormValues.FONTTEXT3 <> LookupTables2.jip(393197357) And FormValues.SIZETEXT3 <> LookupTables4.Ⴃ(393197363) And FormValues.REPORTTYPE = LookupTables7.Ⴃ(393197412) Then
            MiscStatusClosed.Fields(Lexicon.Ⴃ(393197111)).Text = FormValues.HEADERTEXT3
            MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197533)).Font.Name = FormValues.FONTTEXT3
            MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197106)).Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = LookupTables.Ⴃ(393197107) Then
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197111)).Font.Bold = True
            End If
            ' Bold and italic here go to the StringTable.Ⴃ(393197109) and
            ' LookupTables4.Ⴃ(393197113) keys, not to the key that received HEADERTEXT3. The
            ' header field therefore gets no flag from this choice unless those keys resolve to
            ' it.
            If FormValues.STYLETEXT3 = LookupTables4.Ⴃ(393197112) Then
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197109)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197113)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables.Ⴃ(393197106) Then
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197111)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables.Ⴃ(393197116)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = StringTables.Ⴃ(1577520940) Then
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197113)).Font.Bold = True
                MiscStatusClosed.Fields(StringTables.Ⴃ(1577520930)).Font.Italic = True
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197111)).Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = LookupTables4.Ⴃ(393197118) Then
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = Lexicon.Ⴃ(393197108) Then
                MiscStatusClosed.Fields(StringTables.Ⴃ(1577520930)).Font.Underline = True
            End If
        End If

        ' If HEADERTEXT4, FONTTEXT4 or SIZETEXT4 equals its compared value, the whole block is
        ' skipped even when the report type matches. Text, font and flags then keep whatever they
        ' held before this call.
        If FormValues.HEADERTEXT4 <> StringTable.Ⴃ(393197363) And FormValues.FONTTEXT4 <> LookupTables4.Ⴃ(393197363) And FormValues.SIZETEXT4 <> LookupTables7.Ⴃ(393197369) And FormValues.REPORTTYPE = LookupTables.Ⴃ(393197322) Then
            MiscStatusClosed.Fields(LookupTables2.jip(393197508)).Text = FormValues.HEADERTEXT4
            MiscStatusClosed.Fields(StringTable.Ⴃ(393197099)).Font.Name = FormValues.FONTTEXT4
            MiscStatusClosed.Fields(Lexicon.Ⴃ(393197096)).Font.Size = CSng(FormValues.SIZETEXT4)
            If FormValues.STYLETEXT4 = LookupTables5.Ⴃ(393197520) Then
                MiscStatusClosed.Fields(LookupTables2.jip(393197508)).Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = LookupTables7.Ⴃ(393197082) Then
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197113)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197083)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables5.Ⴃ(393197527) Then
                MiscStatusClosed.Fields(LookupTables2.jip(393197508)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197521)).Font.Underline = True
            End If
            ' Bold goes to a LookupTables7 key and italic to a LookupTables6 key. Underline goes
            ' to the LookupTables2.jip(393197508) key, which holds HEADERTEXT4.
            If FormValues.STYLETEXT4 = LookupTables6.Ⴃ(393197522) Then
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197083)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197532)).Font.Italic = True
                MiscStatusClosed.Fields(LookupTables2.jip(393197508)).Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables7.Ⴃ(393197080) Then
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197113)).Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables2.jip(393197113) Then
                MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197532)).Font.Underline = True
            End If
        End If

        ' The header, font and size tests call LookupTables3, LookupTables7 and LookupTables with
        ' the same argument. Equal arguments to different tables do not imply equal compared
        ' values, so each test uses whatever its own call returns.
        If FormValues.HEADERTEXT5 <> LookupTables3.Ⴃ(393197369) And FormValues.FONTTEXT5 <> LookupTables7.Ⴃ(393197369) And FormValues.SIZETEXT5 <> LookupTables.Ⴃ(393197369) And FormValues.REPORTTYPE = LookupTables5.Ⴃ(393197333) Then
            MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197119)).Text = FormValues.HEADERTEXT5
            MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197119)).Font.Name = FormValues.FONTTEXT5
            ' Text goes to the LookupTables4.Ⴃ(393197119) key, the font name to the
            ' LookupTables3.Ⴃ(393197119) key and the size to the LookupTables2.jip(393197117) key.
            ' The header-targeted styles below use the first of these.
            MiscStatusClosed.Fields(LookupTables2.jip(393197117)).Font.Size = CSng(FormValues.SIZETEXT5)
            If FormValues.STYLETEXT5 = StringTables.Ⴃ(1577520937) Then
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197119)).Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = LookupTables.Ⴃ(393197109) Then
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197109)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables.Ⴃ(393197105)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = StringTables.Ⴃ(1577520938) Then
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197119)).Font.Bold = True
                MiscStatusClosed.Fields(StringTables.Ⴃ(1577520941)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = StringTable.Ⴃ(393197101) Then
                MiscStatusClosed.Fields(LookupTables.Ⴃ(393197105)).Font.Bold = True
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197098)).Font.Italic = True
                MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197119)).Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = LookupTables.Ⴃ(393197108) Then
                MiscStatusClosed.Fields(Lexicon.Ⴃ(393197109)).Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables4.Ⴃ(393197105) Then
                MiscStatusClosed.Fields(StringTable.Ⴃ(393197098)).Font.Underline = True
            End If
        End If

        ' Block 6 runs last. If its keys overlap those of an earlier block that also ran, its
        ' text, font name and size are the values that remain.
        If FormValues.HEADERTEXT6 <> Lexicon.Ⴃ(393197374) And FormValues.FONTTEXT6 <> LookupTables.Ⴃ(393197369) And FormValues.SIZETEXT6 <> LookupTables5.Ⴃ(393197341) And FormValues.REPORTTYPE = StringTables.Ⴃ(1577521144) Then
            MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197081)).Text = FormValues.HEADERTEXT6
            MiscStatusClosed.Fields(Lexicon.Ⴃ(393197099)).Font.Name = FormValues.FONTTEXT6
            MiscStatusClosed.Fields(LookupTables4.Ⴃ(393197107)).Font.Size = CSng(FormValues.SIZETEXT6)
            If FormValues.STYLETEXT6 = LookupTables6.Ⴃ(393197520) Then
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197081)).Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables5.Ⴃ(393197524) Then
                MiscStatusClosed.Fields(LookupTables2.jip(393197114)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197526)).Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = LookupTables6.Ⴃ(393197527) Then
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197081)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables6.Ⴃ(393197521)).Font.Underline = True
            End If
            ' With STYLETEXT6 equal to LookupTables3.Ⴃ(393197117), Bold goes to the
            ' LookupTables5.Ⴃ(393197526) field, the key the bold-with-italic case italicises.
            ' Italic goes to the LookupTables3.Ⴃ(393197118) field, and Underline goes to the
            ' LookupTables7.Ⴃ(393197081) field, which holds HEADERTEXT6.
            If FormValues.STYLETEXT6 = LookupTables3.Ⴃ(393197117) Then
                MiscStatusClosed.Fields(LookupTables5.Ⴃ(393197526)).Font.Bold = True
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197118)).Font.Italic = True
                MiscStatusClosed.Fields(LookupTables7.Ⴃ(393197081)).Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = LookupTables5.Ⴃ(393197515) Then
                MiscStatusClosed.Fields(LookupTables2.jip(393197114)).Font.Italic = True
            End If
            ' Underline alone goes to the LookupTables3.Ⴃ(393197118) key, the one the all-three
            ' case italicises, and not to the header text key.
            If FormValues.STYLETEXT6 = LookupTables7.Ⴃ(393197087) Then
                MiscStatusClosed.Fields(LookupTables3.Ⴃ(393197118)).Font.Underline = True
            End If
        End If

    End Sub

End Class
End Namespace
