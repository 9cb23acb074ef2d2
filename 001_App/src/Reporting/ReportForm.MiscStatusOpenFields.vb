' Fills the header fields of the MiscStatusOpen section on ReportForm from values held in
' FormValues. ApplyMiscStatusOpenFields goes through six numbered slots in turn. Each slot n
' (HEADERTEXTn, FONTTEXTn, SIZETEXTn, STYLETEXTn) drives one field: Field14, Field4, Field30,
' Field31, Field32 and F33. A slot is applied only when its three texts each differ from a value
' drawn from the imported lookup classes and REPORTTYPE equals a further looked-up value;
' otherwise that field keeps what it already had. FormValues is only read here, so it must be
' filled before the call.
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

    ''' <summary>
    ''' Changes only MiscStatusOpen field properties and returns nothing. The six slot blocks do not
    ''' depend on each other, so any subset of them may apply in one call.
    ''' </summary>
    Private Sub ApplyMiscStatusOpenFields()

        If FormValues.REPORTTYPE = LookupTables2.jip(393197341) Then
            Me.MiscStatusOpen.Fields("Field14").Text = LookupTables6.Ⴃ(393197508)
        End If

        ' VB's And does not short-circuit, so all four comparisons run even when an early one is
        ' already False. All three texts must differ from their lookup values for anything to
        ' change; one match is enough to leave Field14 untouched.
        If FormValues.HEADERTEXT1 <> LookupTables4.Ⴃ(393197363) And FormValues.FONTTEXT1 <> StringTables.Ⴃ(1577521140) And FormValues.SIZETEXT1 <> LookupTables6.Ⴃ(393197354) And FormValues.REPORTTYPE = StringTable.Ⴃ(393197437) Then
            Me.MiscStatusOpen.Fields("Field14").Text = FormValues.HEADERTEXT1
            ' Text and font name are copied exactly as stored, with no trimming or checking.
            Me.MiscStatusOpen.Fields("Field14").Font.Name = FormValues.FONTTEXT1

            ' CSng parses the text using the current culture, so "12" gives 12.0 and "10.5" gives
            ' 10.5. Text that cannot be read as a number throws InvalidCastException here, after
            ' the text and font name above are already set.
            Me.MiscStatusOpen.Fields("Field14").Font.Size = CSng(FormValues.SIZETEXT1)

            ' The style checks are separate Ifs, not ElseIf, so every one is evaluated. They only
            ' ever set flags to True and none sets one to False, so a bold, italic or underline
            ' already on the field stays on.
            If FormValues.STYLETEXT1 = "B" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
            End If
            ' The looked-up codes in this block turn on two or three flags together: bold with
            ' italic, bold with underline, or all three.
            If FormValues.STYLETEXT1 = LookupTables6.Ⴃ(393197526) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = LookupTables3.Ⴃ(393197107) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
            ' If a looked-up code here happened to equal "B", "I" or "U", both branches would run;
            ' the result is still the union of their flags, because none clears anything.
            If FormValues.STYLETEXT1 = LookupTables2.jip(393197119) Then
                Me.MiscStatusOpen.Fields("Field14").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
            ' Any style text not matched by one of the six checks leaves the style flags as they
            ' were.
            If FormValues.STYLETEXT1 = "I" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Italic = True
            End If
            If FormValues.STYLETEXT1 = "U" Then
                Me.MiscStatusOpen.Fields("Field14").Font.Underline = True
            End If
        End If


        ' Same pattern as the first block for slot 2, writing to Field4. Its REPORTTYPE test is
        ' its own, so it can pass or fail independently of slot 1.
        If FormValues.HEADERTEXT2 <> LookupTables7.Ⴃ(393197369) And FormValues.FONTTEXT2 <> LookupTables6.Ⴃ(393197354) And FormValues.SIZETEXT2 <> StringTable.Ⴃ(393197363) And FormValues.REPORTTYPE = LookupTables3.Ⴃ(393197334) Then
            Me.MiscStatusOpen.Fields("Field4").Text = FormValues.HEADERTEXT2
            Me.MiscStatusOpen.Fields("Field4").Font.Name = FormValues.FONTTEXT2

            ' Throws on non-numeric SIZETEXT2 in the same way as the first block, which stops the
            ' rest of this method from running.
            Me.MiscStatusOpen.Fields("Field4").Font.Size = CSng(FormValues.SIZETEXT2)

            ' Flags are only turned on, so a second call with a different STYLETEXT2 adds to the
            ' earlier style rather than replacing it.
            If FormValues.STYLETEXT2 = "B" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
            End If
            If FormValues.STYLETEXT2 = StringTable.Ⴃ(393197111) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = Lexicon.Ⴃ(393197106) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = LookupTables4.Ⴃ(393197508) Then
                Me.MiscStatusOpen.Fields("Field4").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If
            If FormValues.STYLETEXT2 = "I" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Italic = True
            End If
            If FormValues.STYLETEXT2 = "U" Then
                Me.MiscStatusOpen.Fields("Field4").Font.Underline = True
            End If

        End If
        ' Slot 3 writes to Field30. Unlike the other blocks, there are no blank lines around the
        ' size assignment, but the steps and their order are the same.
        If FormValues.HEADERTEXT3 <> LookupTables.Ⴃ(393197369) And FormValues.FONTTEXT3 <> StringTable.Ⴃ(393197363) And FormValues.SIZETEXT3 <> LookupTables3.Ⴃ(393197369) And FormValues.REPORTTYPE = Lexicon.Ⴃ(393197401) Then
            Me.MiscStatusOpen.Fields("Field30").Text = FormValues.HEADERTEXT3
            Me.MiscStatusOpen.Fields("Field30").Font.Name = FormValues.FONTTEXT3
            ' Applied after the font name, so a font change never resets the size set here.
            Me.MiscStatusOpen.Fields("Field30").Font.Size = CSng(FormValues.SIZETEXT3)
            If FormValues.STYLETEXT3 = "B" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
            End If
            If FormValues.STYLETEXT3 = LookupTables3.Ⴃ(393197508) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = LookupTables2.jip(393197511) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = LookupTables7.Ⴃ(393197095) Then
                Me.MiscStatusOpen.Fields("Field30").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
            If FormValues.STYLETEXT3 = "I" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Italic = True
            End If
            If FormValues.STYLETEXT3 = "U" Then
                Me.MiscStatusOpen.Fields("Field30").Font.Underline = True
            End If
        End If
        ' Slot 4 writes to Field31. A CSng failure in any earlier block stops the method before
        ' this point.
        If FormValues.HEADERTEXT4 <> LookupTables5.Ⴃ(393197341) And FormValues.FONTTEXT4 <> LookupTables3.Ⴃ(393197369) And FormValues.SIZETEXT4 <> Lexicon.Ⴃ(393197374) And FormValues.REPORTTYPE = LookupTables2.jip(393197337) Then
            Me.MiscStatusOpen.Fields("Field31").Text = FormValues.HEADERTEXT4
            Me.MiscStatusOpen.Fields("Field31").Font.Name = FormValues.FONTTEXT4

            Me.MiscStatusOpen.Fields("Field31").Font.Size = CSng(FormValues.SIZETEXT4)

            If FormValues.STYLETEXT4 = "B" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
            End If
            If FormValues.STYLETEXT4 = Lexicon.Ⴃ(393197104) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = LookupTables4.Ⴃ(393197114) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = LookupTables.Ⴃ(393197117) Then
                Me.MiscStatusOpen.Fields("Field31").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
            If FormValues.STYLETEXT4 = "I" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Italic = True
            End If
            If FormValues.STYLETEXT4 = "U" Then
                Me.MiscStatusOpen.Fields("Field31").Font.Underline = True
            End If
        End If
        ' Slot 5 writes to Field32, with the same four comparisons and the same order of steps.
        If FormValues.HEADERTEXT5 <> StringTables.Ⴃ(1577521140) And FormValues.FONTTEXT5 <> Lexicon.Ⴃ(393197374) And FormValues.SIZETEXT5 <> LookupTables2.jip(393197357) And FormValues.REPORTTYPE = LookupTables4.Ⴃ(393197418) Then
            Me.MiscStatusOpen.Fields("Field32").Text = FormValues.HEADERTEXT5
            Me.MiscStatusOpen.Fields("Field32").Font.Name = FormValues.FONTTEXT5

            Me.MiscStatusOpen.Fields("Field32").Font.Size = CSng(FormValues.SIZETEXT5)

            If FormValues.STYLETEXT5 = "B" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
            End If
            If FormValues.STYLETEXT5 = LookupTables2.jip(393197509) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = LookupTables7.Ⴃ(393197092) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = LookupTables5.Ⴃ(393197522) Then
                Me.MiscStatusOpen.Fields("Field32").Font.Bold = True
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
            If FormValues.STYLETEXT5 = "I" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Italic = True
            End If
            If FormValues.STYLETEXT5 = "U" Then
                Me.MiscStatusOpen.Fields("Field32").Font.Underline = True
            End If
        End If

        ' Slot 6 is the only one whose field name, F33, does not follow the FieldNN pattern. The
        ' lookup must use exactly this name.
        If FormValues.HEADERTEXT6 <> LookupTables6.Ⴃ(393197354) And FormValues.FONTTEXT6 <> LookupTables2.jip(393197357) And FormValues.SIZETEXT6 <> LookupTables4.Ⴃ(393197363) And FormValues.REPORTTYPE = LookupTables7.Ⴃ(393197412) Then
            ' Each block refers to its field by name on every line, so renaming a field in the
            ' section means updating every line of its block.
            Me.MiscStatusOpen.Fields("F33").Text = FormValues.HEADERTEXT6
            Me.MiscStatusOpen.Fields("F33").Font.Name = FormValues.FONTTEXT6

            Me.MiscStatusOpen.Fields("F33").Font.Size = CSng(FormValues.SIZETEXT6)

            If FormValues.STYLETEXT6 = "B" Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
            End If
            If FormValues.STYLETEXT6 = LookupTables4.Ⴃ(393197112) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
            End If
            If FormValues.STYLETEXT6 = LookupTables.Ⴃ(393197106) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
            ' For F33, the three-flag code comes from StringTables rather than one of the
            ' LookupTables classes; the branch works the same way as in the other blocks.
            If FormValues.STYLETEXT6 = StringTables.Ⴃ(1577520940) Then
                Me.MiscStatusOpen.Fields("F33").Font.Bold = True
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
            If FormValues.STYLETEXT6 = "I" Then
                Me.MiscStatusOpen.Fields("F33").Font.Italic = True
            End If
            ' This is the last step. Fields whose blocks were skipped keep their earlier text and
            ' font, and no error is raised for them.
            If FormValues.STYLETEXT6 = "U" Then
                Me.MiscStatusOpen.Fields("F33").Font.Underline = True
            End If
        End If

    End Sub

End Class
End Namespace
