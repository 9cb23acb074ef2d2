' Exports a DataTable to a text file whose column set the user chooses on this options form, and
' limits how many options can be chosen before an export starts. The OK handler counts the checked
' option boxes and, within the limit, hides the form and starts RefreshTimer. WriteCsv walks the
' table's columns once to write a header line, then walks every row's fields. For each row field
' it applies the same per-position tests as the header, so header entries and values stay aligned.
' Each checked combo box adds the column at ordinal 35 plus its selected index, and the
' CheckedChanged handlers keep each of those combo boxes enabled only while its checkbox is
' checked.
Imports System.IO
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits Form

    ''' <summary>
    ''' Builds Counter as the number of checked export options, one per checkbox, and refuses to
    ''' continue when more than twelve are checked. Every Else branch adds zero, so only checked
    ''' boxes raise the total. Example: Column6Check, Column8Check, FirstComboCheck and PrimaryCheck
    ''' checked gives Counter 4, which passes. Thirteen checked gives 13 and shows the error box
    ''' instead.
    ''' </summary>
    Private Sub ValidateSelectionAndStart() Handles OkButton.Click
        Dim Counter As Integer
        ' The first test assigns Counter outright instead of adding, so the running total starts
        ' from this checkbox and does not depend on any earlier value.
        If Column6Check.Checked = True Then
            Counter = 1 'so one is added to Counter
        Else
            Counter = 0 'zero is added to Counter
        End If
        If Column8Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column7Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column9Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column10Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column11Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column12Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column13Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If Column14Check.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        ' A checked combo checkbox counts as one option whatever item its combo box shows, even
        ' though WriteCsv may then match no column for it.
        If FirstComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If SecondComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If ThirdComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If FourthComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If FifthComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If SixthComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If

        If SeventhComboCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        ' PrimaryCheck, SecondaryCheck and TertiaryCheck each count once, like the column and
        ' combo checkboxes, so all nineteen tested boxes weigh the same.
        If PrimaryCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If

        If SecondaryCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If
        If TertiaryCheck.Checked = True Then
            Counter = Counter + 1
        Else
            Counter = Counter + 0
        End If

        ' The test is strict, so exactly twelve checked options still proceeds. Both message
        ' strings come from lookup tables and the form stays visible so the user can uncheck some
        ' boxes.
        If Counter > 12 Then
            'Cancel Export and Give Warning
            MessageBox.Show(LookupTables3.GetString(393195942), LookupTables.GetString(393196631), MessageBoxButtons.OK,
            MessageBoxIcon.Error)
        Else
            'proceed
            Me.Hide()
            ' Hide, unlike Close, does not dispose the form, so the checkbox and combo box states
            ' stay readable by code that runs when the timer ticks.
            RefreshTimer.Start()
        End If


    End Sub

    ''' <summary>
    ''' Writes dt to NewFilePath, replacing any existing file, as one header line followed by one
    ''' line per row. A column is exported when its ordinal is 0, 3 or 4, when it is 6 to 15 and its
    ''' checkbox is checked, or when it equals 35 plus the selected index of a checked combo box.
    ''' The header loop and the row loop apply these tests in the same order, so the Nth header
    ''' entry labels the Nth value of every row. Errors are reported in message boxes rather than
    ''' thrown to the caller.
    ''' </summary>
    Public Sub WriteCsv(ByVal NewFilePath As String, ByVal dt As System.Data.DataTable, Optional ByVal ItemCount As Integer = -1)
        ' x is reassigned from a lookup table just before every write of it, so the trailing
        ' string after each header entry or value is the one fetched in that entry's own branch.
        Dim x As String = Lexicon.GetString(393197374)
        Dim oWriter As System.IO.StreamWriter = Nothing

        Try
            ' False makes the writer overwrite rather than append. Opening it inside the Try means
            ' a bad path or denied access reaches the Catch below and ends the export before any
            ' row is read.
            oWriter = New System.IO.StreamWriter(NewFilePath, False)
            'First Write the ColumnNames
            For Each dcColumn As DataColumn In dt.Columns

                ' Header text for the fixed ordinals comes from lookup table strings, not from
                ' dcColumn.ColumnName, so renaming a DataTable column does not change the header.
                ' Ordinals 1, 2 and 5 have no branch and no combo can reach them, so they never
                ' appear.
                If dcColumn.Ordinal = 0 Then
                    oWriter.Write(LookupTables4.GetString(393195537))
                    x = LookupTables4.GetString(393197173)
                    oWriter.Write(x)
                End If

                If dcColumn.Ordinal = 3 Then
                    oWriter.Write(LookupTables.GetString(393196070))
                    x = LookupTables.GetString(393197001)
                    oWriter.Write(x)
                End If

                If dcColumn.Ordinal = 4 Then
                    oWriter.Write(StringTables.GetString(1577520738))
                    x = StringTables.GetString(1577520779)
                    oWriter.Write(x)
                End If

                ' VB's And evaluates both sides, and the branch runs only when the box is checked
                ' and this column's ordinal is exactly 6. Each fixed test names a different
                ' ordinal, so a column matches at most one of them.
                If Column6Check.Checked = True And dcColumn.Ordinal = 6 Then
                    oWriter.Write(Lexicon.GetString(393195981))
                    x = Lexicon.GetString(393196823)
                    oWriter.Write(x)
                End If
                If Column8Check.Checked = True And dcColumn.Ordinal = 8 Then
                    oWriter.Write(LookupTables.GetString(393195923))
                    x = LookupTables.GetString(393197001)
                    oWriter.Write(x)
                End If
                If Column7Check.Checked = True And dcColumn.Ordinal = 7 Then
                    oWriter.Write(StringTable.GetString(393195896))
                    x = StringTable.GetString(393196848)
                    oWriter.Write(x)
                End If
                If Column9Check.Checked = True And dcColumn.Ordinal = 9 Then
                    oWriter.Write(LookupTables3.GetString(393195941))
                    x = LookupTables3.GetString(393197029)
                    oWriter.Write(x)
                End If
                If Column10Check.Checked = True And dcColumn.Ordinal = 10 Then
                    oWriter.Write(Lexicon.GetString(393196309))
                    x = Lexicon.GetString(393196823)
                    oWriter.Write(x)
                End If
                If Column11Check.Checked = True And dcColumn.Ordinal = 11 Then
                    oWriter.Write(LookupTables2.GetText(393195948))
                    x = LookupTables2.GetText(393196847)
                    oWriter.Write(x)
                End If
                If Column12Check.Checked = True And dcColumn.Ordinal = 12 Then
                    oWriter.Write(LookupTables4.GetString(393195945))
                    x = LookupTables4.GetString(393197173)
                    oWriter.Write(x)
                End If
                If Column13Check.Checked = True And dcColumn.Ordinal = 13 Then
                    oWriter.Write(LookupTables7.GetString(393195842))
                    x = LookupTables7.GetString(393196828)
                    oWriter.Write(x)
                End If
                If Column14Check.Checked = True And dcColumn.Ordinal = 14 Then
                    oWriter.Write(LookupTables.GetString(393196058))
                    x = LookupTables.GetString(393197001)
                    oWriter.Write(x)
                End If
                ' TertiaryCheck gates ordinal 15 here and in the row loop, while TertiaryCombo is
                ' read under SecondaryCheck further down; a change to either pairing must be made
                ' in both loops to keep header and rows aligned.
                If TertiaryCheck.Checked = True And dcColumn.Ordinal = 15 Then
                    oWriter.Write(LookupTables5.GetString(393195932))
                    x = LookupTables5.GetString(393197021)
                    oWriter.Write(x)
                End If
                ' The target ordinal is 35 plus the combo's SelectedIndex. Example: the third item
                ' (index 2) selects ordinal 37, and the header entry is the combo's displayed
                ' Text. With no selection SelectedIndex is -1, giving 34. An index past the
                ' table's last column matches nothing and adds no entry.
                If FirstComboCheck.Checked = True Then

                    Dim offset As Integer = 35
                    Dim jax As Integer = Me.ComboBox1.SelectedIndex

                    Dim value As Integer = offset + jax

                    If dcColumn.Ordinal = value Then
                        oWriter.Write(Me.ComboBox1.Text)
                        x = StringTables.GetString(1577520779)
                        oWriter.Write(x)
                    End If

                End If
                ' All seven combo branches use the same offset of 35, so two checked combo boxes
                ' at the same index both match one column. That column is then written twice, in
                ' the header and in every row alike, keeping the two loops consistent.
                If SecondComboCheck.Checked = True Then
                    Dim Cshoff As Integer = 35
                    Dim Cshjax As Integer = CPTCTWO_1.SelectedIndex

                    Dim cshvalue As Integer = Cshoff + Cshjax
                    If dcColumn.Ordinal = cshvalue Then
                        oWriter.Write(CPTCTWO_1.Text)
                        x = LookupTables6.GetString(393196607)
                        oWriter.Write(x)
                    End If
                End If
                If ThirdComboCheck.Checked = True Then
                    Dim roff As Integer = 35
                    Dim rojax As Integer = ComboThree_0.SelectedIndex
                    Dim rovalue As Integer = roff + rojax
                    If dcColumn.Ordinal = rovalue Then
                        oWriter.Write(ComboThree_0.Text)
                        x = StringTable.GetString(393196848)
                        oWriter.Write(x)
                    End If
                End If
                If FourthComboCheck.Checked = True Then
                    Dim typetwooff As Integer = 35
                    Dim typetwojax As Integer = ComboThree_1.SelectedIndex
                    Dim typetwovalue As Integer = typetwooff + typetwojax
                    If dcColumn.Ordinal = typetwovalue Then
                        oWriter.Write(ComboThree_1.Text)
                        x = LookupTables3.GetString(393197029)
                        oWriter.Write(x)
                    End If
                End If

                If FifthComboCheck.Checked = True Then

                    Dim typethreeoff As Integer = 35
                    Dim typethreejax As Integer = ComboFive_0.SelectedIndex
                    Dim typethreevalue As Integer = typethreeoff + typethreejax
                    If dcColumn.Ordinal = typethreevalue Then
                        oWriter.Write(ComboFive_0.Text)
                        x = Lexicon.GetString(393196823)
                        oWriter.Write(x)
                    End If

                End If
                If SixthComboCheck.Checked = True Then

                    Dim typefouroff As Integer = 35
                    Dim typefourjax As Integer = ComboFive_1.SelectedIndex
                    Dim typefourvalue As Integer = typefouroff + typefourjax
                    If dcColumn.Ordinal = typefourvalue Then
                        oWriter.Write(ComboFive_1.Text)
                        x = LookupTables2.GetText(393196847)
                        oWriter.Write(x)
                    End If

                End If
                If SeventhComboCheck.Checked = True Then

                    Dim typefiveoff As Integer = 35
                    Dim typefivejax As Integer = SecondaryCombo.SelectedIndex
                    Dim typefivevalue As Integer = typefiveoff + typefivejax

                    If dcColumn.Ordinal = typefivevalue Then
                        oWriter.Write(SecondaryCombo.Text)
                        x = LookupTables4.GetString(393197173)
                        oWriter.Write(x)
                    End If

                End If
                ' PrimaryCheck pairs with PrimaryCombo, and SecondaryCheck below pairs with
                ' TertiaryCombo; the row loop repeats these exact pairings.
                If PrimaryCheck.Checked = True Then
                    Dim typesixoff As Integer = 35
                    Dim typesixjax As Integer = PrimaryCombo.SelectedIndex
                    Dim typesixvalue As Integer = typesixoff + typesixjax
                    If dcColumn.Ordinal = typesixvalue Then
                        oWriter.Write(PrimaryCombo.Text)
                        x = LookupTables7.GetString(393196828)
                        oWriter.Write(x)
                    End If
                End If
                If SecondaryCheck.Checked = True Then
                    Dim typesevenoff As Integer = 35
                    Dim typesevenjax As Integer = TertiaryCombo.SelectedIndex
                    Dim typesevenvalue As Integer = typesevenoff + typesevenjax
                    If dcColumn.Ordinal = typesevenvalue Then
                        oWriter.Write(TertiaryCombo.Text)
                        x = LookupTables.GetString(393197001)
                        oWriter.Write(x)
                    End If
                End If
            Next

            'Write a NewLine character so we can start on a new line
            oWriter.WriteLine()
        Catch Except As Exception
            ' A failure anywhere while opening the file or writing the header shows the exception
            ' text and leaves the method, so no row is written.
            MessageBox.Show(LookupTables2.GetText(393195939) + Except.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End Try

        'Now write all the rows
        Dim or1 As Integer
        ' Each row is written field by field from ItemArray, whose order follows the column
        ' ordinals, so or1 plays the part dcColumn.Ordinal played in the header loop and the same
        ' tests pick the same columns.
        For Each dr As DataRow In dt.Rows
            ' Resetting or1 for every row makes each row's tests start again at position 0.
            or1 = 0
            x = LookupTables7.GetString(393197369)

            For Each str As Object In dr.ItemArray

                If or1 = 0 Then
                    ' Each exported value is enclosed in double quotes, its own quotes doubled. A
                    ' DBNull field's ToString is empty, so it becomes an empty pair of quotes.
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    ' Example: a field whose text is A"B is written as "A""B", so a reader that
                    ' splits on quotes still sees one value.
                    oWriter.Write(""""c)
                    x = LookupTables6.GetString(393196607)
                    oWriter.Write(x)
                End If

                ' Positions 3 and 4 are exported unconditionally, matching the fixed header
                ' entries, so no checkbox can remove them.
                If or1 = 3 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables6.GetString(393196607)
                    oWriter.Write(x)
                End If
                If or1 = 4 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables6.GetString(393196607)
                    oWriter.Write(x)
                End If
                ' Row tests mirror the header tests one for one; adding or removing a column
                ' condition here without the same change in the header loop shifts every later
                ' header entry against its values.
                If Column6Check.Checked = True And or1 = 6 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables3.GetString(393197029)
                    oWriter.Write(x)
                End If
                If Column8Check.Checked = True And or1 = 8 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables2.GetText(393196847)
                    oWriter.Write(x)
                End If
                If Column7Check.Checked = True And or1 = 7 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables7.GetString(393196828)
                    oWriter.Write(x)
                End If
                If Column9Check.Checked = True And or1 = 9 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables4.GetString(393197173)
                    oWriter.Write(x)
                End If
                If Column10Check.Checked = True And or1 = 10 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables2.GetText(393196847)
                    oWriter.Write(x)
                End If
                If Column11Check.Checked = True And or1 = 11 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = Lexicon.GetString(393196823)
                    oWriter.Write(x)
                End If
                If Column12Check.Checked = True And or1 = 12 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables3.GetString(393197029)
                    oWriter.Write(x)
                End If
                If Column13Check.Checked = True And or1 = 13 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = StringTable.GetString(393196848)
                    oWriter.Write(x)
                End If
                If Column14Check.Checked = True And or1 = 14 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = LookupTables6.GetString(393196607)
                    oWriter.Write(x)
                End If
                ' Position 15 follows TertiaryCheck, as in the header loop.
                If TertiaryCheck.Checked = True And or1 = 15 Then
                    oWriter.Write(""""c)


                    'Then write the Value of this Field
                    oWriter.Write(str.ToString.Replace("""", """"""))
                    oWriter.Write(""""c)
                    x = StringTables.GetString(1577520779)
                    oWriter.Write(x)

                End If
                ' The target position is recomputed for every field from the combo's current
                ' SelectedIndex, using the same 35 offset as the header. Header and rows agree as
                ' long as the selection is unchanged during the export.
                If FirstComboCheck.Checked = True Then

                    Dim offset As Integer = 35
                    Dim jax As Integer = Me.ComboBox1.SelectedIndex

                    Dim value As Integer = offset + jax

                    If or1 = value Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables7.GetString(393196828)
                        oWriter.Write(x)
                    End If

                End If
                ' A field matched by more than one checked combo box is written once per matching
                ' branch, repeating the duplicate column seen in the header.
                If SecondComboCheck.Checked = True Then
                    Dim Cshoff As Integer = 35
                    Dim Cshjax As Integer = CPTCTWO_1.SelectedIndex

                    Dim cshvalue As Integer = Cshoff + Cshjax
                    If or1 = cshvalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = Lexicon.GetString(393196823)
                        oWriter.Write(x)
                    End If
                End If
                If ThirdComboCheck.Checked = True Then
                    Dim roff As Integer = 35
                    Dim rojax As Integer = ComboThree_0.SelectedIndex
                    Dim rovalue As Integer = roff + rojax
                    If or1 = rovalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables6.GetString(393196607)
                        oWriter.Write(x)
                    End If
                End If
                If FourthComboCheck.Checked = True Then
                    Dim typetwooff As Integer = 35
                    Dim typetwojax As Integer = ComboThree_1.SelectedIndex
                    Dim typetwovalue As Integer = typetwooff + typetwojax
                    If or1 = typetwovalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables.GetString(393197001)
                        oWriter.Write(x)
                    End If
                End If
                If FifthComboCheck.Checked = True Then

                    Dim typethreeoff As Integer = 35
                    Dim typethreejax As Integer = ComboFive_0.SelectedIndex
                    Dim typethreevalue As Integer = typethreeoff + typethreejax
                    If or1 = typethreevalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables2.GetText(393196847)
                        oWriter.Write(x)
                    End If

                End If
                If SixthComboCheck.Checked = True Then

                    Dim typefouroff As Integer = 35
                    Dim typefourjax As Integer = ComboFive_1.SelectedIndex
                    Dim typefourvalue As Integer = typefouroff + typefourjax
                    If or1 = typefourvalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = StringTable.GetString(393196848)
                        oWriter.Write(x)
                    End If

                End If
                If SeventhComboCheck.Checked = True Then

                    Dim typefiveoff As Integer = 35
                    Dim typefivejax As Integer = SecondaryCombo.SelectedIndex
                    Dim typefivevalue As Integer = typefiveoff + typefivejax
                    If or1 = typefivevalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables5.GetString(393197021)
                        oWriter.Write(x)
                    End If

                End If
                ' PrimaryCheck again reads PrimaryCombo and SecondaryCheck reads TertiaryCombo,
                ' matching the header loop.
                If PrimaryCheck.Checked = True Then
                    Dim typesixoff As Integer = 35
                    Dim typesixjax As Integer = PrimaryCombo.SelectedIndex
                    Dim typesixvalue As Integer = typesixoff + typesixjax
                    If or1 = typesixvalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables4.GetString(393197173)
                        oWriter.Write(x)
                    End If
                End If
                If SecondaryCheck.Checked = True Then
                    Dim typesevenoff As Integer = 35
                    Dim typesevenjax As Integer = TertiaryCombo.SelectedIndex
                    Dim typesevenvalue As Integer = typesevenoff + typesevenjax
                    If or1 = typesevenvalue Then
                        oWriter.Write(""""c)


                        'Then write the Value of this Field
                        oWriter.Write(str.ToString.Replace("""", """"""))
                        oWriter.Write(""""c)
                        x = LookupTables3.GetString(393197029)
                        oWriter.Write(x)
                    End If
                End If
                ' or1 advances only after every test has run, so all tests for one field see the
                ' same position.
                or1 += 1
            Next
            ' Each row ends with a line break. If that write fails, the exception text is shown
            ' and the method returns, and later rows are not written.
            Try
                oWriter.WriteLine()
            Catch Except As Exception
                MessageBox.Show(LookupTables.GetString(393195977) + Except.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End Try

        Next

        ' Close flushes the writer's buffered text to the file and releases it; a failure here is
        ' reported in a message box rather than thrown.
        Try
            oWriter.Close()
        Catch Except As Exception
            MessageBox.Show(StringTable.GetString(393196029) + Except.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Enables ComboBox1 only while FirstComboCheck is checked, so its index is chosen only when
    ''' WriteCsv will read it.
    ''' </summary>
    Private Sub ToggleFirstComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles FirstComboCheck.CheckedChanged
        If Me.FirstComboCheck.Checked = True Then
            ComboBox1.Enabled = True
        Else
            ComboBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Ties CPTCTWO_1 to SecondComboCheck in the same way; each toggle handler reacts only to its
    ''' own checkbox.
    ''' </summary>
    Private Sub ToggleSecondComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles SecondComboCheck.CheckedChanged
        If Me.SecondComboCheck.Checked = True Then
            CPTCTWO_1.Enabled = True
        Else
            CPTCTWO_1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ComboThree_0 follows ThirdComboCheck.
    ''' </summary>
    Private Sub ToggleThirdComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles ThirdComboCheck.CheckedChanged
        If Me.ThirdComboCheck.Checked = True Then
            ComboThree_0.Enabled = True
        Else
            ComboThree_0.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ComboThree_1 follows FourthComboCheck.
    ''' </summary>
    Private Sub ToggleFourthComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles FourthComboCheck.CheckedChanged
        If Me.FourthComboCheck.Checked = True Then
            ComboThree_1.Enabled = True
        Else
            ComboThree_1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' ComboFive_1 follows SixthComboCheck; the order of the handlers in the file has no effect,
    ''' since each is bound through its own Handles clause.
    ''' </summary>
    Private Sub ToggleSixthComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles SixthComboCheck.CheckedChanged
        If Me.SixthComboCheck.Checked = True Then
            ComboFive_1.Enabled = True
        Else
            ComboFive_1.Enabled = False
        End If
    End Sub


    ''' <summary>
    ''' ComboFive_0 follows FifthComboCheck.
    ''' </summary>
    Private Sub ToggleFifthComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles FifthComboCheck.CheckedChanged
        If Me.FifthComboCheck.Checked = True Then
            ComboFive_0.Enabled = True
        Else
            ComboFive_0.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' SecondaryCombo follows SeventhComboCheck, the pairing WriteCsv also uses for it.
    ''' </summary>
    Private Sub ToggleSeventhComboBox(ByVal sender As Object, ByVal e As EventArgs) Handles SeventhComboCheck.CheckedChanged
        If Me.SeventhComboCheck.Checked = True Then
            SecondaryCombo.Enabled = True
        Else
            SecondaryCombo.Enabled = False
        End If
    End Sub
End Class
End Namespace
