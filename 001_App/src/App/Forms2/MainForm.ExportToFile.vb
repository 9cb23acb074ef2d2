' Saves the form's current choices to a text file, one value per line. The method opens the path
' already held by SaveDialog, writes a looked-up header line, then writes the Text of each combo
' box in a fixed sequence. Nothing marks which control a line came from, so a value is identified
' only by its position. Several controls appear at more than one position. After closing the
' writer, it restores the default cursor and shows a looked-up confirmation message.
Imports System.IO
Imports App.Lookup

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Precondition: SaveDialog.FileName must hold a usable path, because a StreamWriter built from
    ''' a path creates the file or overwrites an existing one. No exception is caught here, so a
    ''' failed open or write propagates to the caller and skips the cursor reset and the message.
    ''' </summary>
    Private Sub ExportToFile()

        Dim writer As New StreamWriter(SaveDialog.FileName)


        ' This header is the file's first line, written before any control value, so code reading
        ' the file must skip or check it before taking values by position.
        Dim AttribStr As String = LookupTables2.Decode(393196445)
        writer.WriteLine(AttribStr)

        ' From here on, each line is one control's Text. Moving, adding or removing a line shifts
        ' every later value, and an empty selection still writes an empty line that keeps later
        ' positions aligned.
        writer.WriteLine(SortCombo.Text)
        writer.WriteLine(FilterCombo.Text)
        writer.WriteLine(KindCombo.Text)
        writer.WriteLine(ModeCombo.Text)
        writer.WriteLine(LevelCombo.Text)
        writer.WriteLine(ScaleCombo.Text)

        ' ThemeCombo is written here and again further down, and both lines are part of the
        ' layout.
        writer.WriteLine(ThemeCombo.Text)

        writer.WriteLine(LocaleCombo.Text)
        writer.WriteLine(TypeCombo.Text)
        writer.WriteLine(YearCombo.Text)

        writer.WriteLine(MonthCombo.Text)

        writer.WriteLine(RegionCombo.Text)
        writer.WriteLine(SizeCombo.Text)
        writer.WriteLine(ZoneCombo.Text)
        writer.WriteLine(UnitCombo.Text)
        writer.WriteLine(FormatCombo.Text)
        writer.WriteLine(ThemeCombo.Text)
        writer.WriteLine(LanguageCombo.Text)

        ' ComboBox17 and ComboBox18 sit here, apart from the descending ComboBox run near the end
        ' of the file.
        writer.WriteLine(ComboBox17.Text)
        writer.WriteLine(ComboBox18.Text)

        writer.WriteLine(GroupCombo.Text)
        ' This run repeats SortCombo, FilterCombo, ScaleCombo, LevelCombo and ModeCombo from the
        ' first run, each repeat taking a new line.
        writer.WriteLine(SortCombo.Text)
        writer.WriteLine(FilterCombo.Text)
        writer.WriteLine(TargetCombo.Text)
        writer.WriteLine(SourceCombo.Text)
        writer.WriteLine(ScaleCombo.Text)
        writer.WriteLine(FontCombo.Text)
        writer.WriteLine(ColorCombo.Text)
        writer.WriteLine(StyleCombo.Text)
        writer.WriteLine(LevelCombo.Text)
        writer.WriteLine(ModeCombo.Text)

        ' Selectors are written in descending order, 28 down to 02. A second descending run, 38
        ' down to 29, comes later after ComboSlot2.
        writer.WriteLine(Selector28.Text)
        writer.WriteLine(Selector27.Text)
        writer.WriteLine(Selector26.Text)
        writer.WriteLine(Selector25.Text)
        writer.WriteLine(Selector24.Text)
        writer.WriteLine(Selector23.Text)
        writer.WriteLine(Selector22.Text)
        writer.WriteLine(Selector21.Text)
        writer.WriteLine(Selector20.Text)

        writer.WriteLine(Selector19.Text)
        writer.WriteLine(Selector18.Text)
        writer.WriteLine(Selector17.Text)
        writer.WriteLine(Selector16.Text)
        writer.WriteLine(Selector15.Text)
        writer.WriteLine(Selector14.Text)
        writer.WriteLine(Selector13.Text)
        writer.WriteLine(Selector12.Text)
        writer.WriteLine(Selector11.Text)
        writer.WriteLine(Selector10.Text)

        writer.WriteLine(Selector09.Text)
        writer.WriteLine(Selector08.Text)
        writer.WriteLine(Selector07.Text)
        writer.WriteLine(Selector06.Text)
        writer.WriteLine(Selector05.Text)
        writer.WriteLine(Selector04.Text)
        writer.WriteLine(Selector03.Text)
        writer.WriteLine(Selector02.Text)
        ' Three ComboBoxSlot controls are placed between the Selector runs. Other ComboBoxSlot
        ' lines appear further down in separate runs.
        writer.WriteLine(ComboBoxSlot39.Text)
        writer.WriteLine(ComboBoxSlot38.Text)

        writer.WriteLine(ComboBoxSlot37.Text)


        ' The ComboSlot controls go from 21 down to 2 in one unbroken run.
        writer.WriteLine(ComboSlot21.Text)
        writer.WriteLine(ComboSlot20.Text)
        writer.WriteLine(ComboSlot19.Text)
        writer.WriteLine(ComboSlot18.Text)
        writer.WriteLine(ComboSlot17.Text)
        writer.WriteLine(ComboSlot16.Text)
        writer.WriteLine(ComboSlot15.Text)
        writer.WriteLine(ComboSlot14.Text)
        writer.WriteLine(ComboSlot13.Text)

        writer.WriteLine(ComboSlot12.Text)
        writer.WriteLine(ComboSlot11.Text)
        writer.WriteLine(ComboSlot10.Text)
        writer.WriteLine(ComboSlot9.Text)
        writer.WriteLine(ComboSlot8.Text)
        writer.WriteLine(ComboSlot7.Text)
        writer.WriteLine(ComboSlot6.Text)
        writer.WriteLine(ComboSlot5.Text)
        writer.WriteLine(ComboSlot4.Text)
        writer.WriteLine(ComboSlot3.Text)

        writer.WriteLine(ComboSlot2.Text)
        writer.WriteLine(Selector38.Text)
        writer.WriteLine(Selector37.Text)
        writer.WriteLine(Selector36.Text)
        writer.WriteLine(Selector35.Text)
        writer.WriteLine(Selector34.Text)
        writer.WriteLine(Selector33.Text)
        writer.WriteLine(Selector32.Text)
        writer.WriteLine(Selector31.Text)
        writer.WriteLine(Selector30.Text)

        writer.WriteLine(Selector29.Text)


        ' This group of controls with the ComboBox suffix is written in its own fixed order, which
        ' is not alphabetical.
        writer.WriteLine(SizeComboBox.Text)
        writer.WriteLine(ModeComboBox.Text)
        writer.WriteLine(ZoneComboBox.Text)
        writer.WriteLine(RegionComboBox.Text)
        writer.WriteLine(ThemeComboBox.Text)
        writer.WriteLine(LanguageComboBox.Text)
        writer.WriteLine(DayComboBox.Text)
        writer.WriteLine(MonthComboBox.Text)
        writer.WriteLine(YearComboBox.Text)

        writer.WriteLine(GroupComboBox.Text)
        writer.WriteLine(FilterComboBox.Text)
        writer.WriteLine(SortComboBox.Text)

        writer.WriteLine(OutputComboBox.Text)
        writer.WriteLine(FormatComboBox.Text)
        writer.WriteLine(EncodingComboBox.Text)
        writer.WriteLine(FontComboBox.Text)
        writer.WriteLine(ColorComboBox.Text)

        writer.WriteLine(StyleComboBox.Text)

        ' The ComboBoxSlot runs are not in numeric order: 24 to 13, then 36 to 25, then 05 to 01,
        ' then 12 to 06. A reader must follow this exact sequence.
        writer.WriteLine(ComboBoxSlot24.Text)
        writer.WriteLine(ComboBoxSlot23.Text)
        writer.WriteLine(ComboBoxSlot22.Text)
        writer.WriteLine(ComboBoxSlot21.Text)
        writer.WriteLine(ComboBoxSlot20.Text)
        writer.WriteLine(ComboBoxSlot19.Text)
        writer.WriteLine(ComboBoxSlot18.Text)

        writer.WriteLine(ComboBoxSlot17.Text)
        writer.WriteLine(ComboBoxSlot16.Text)
        writer.WriteLine(ComboBoxSlot15.Text)
        writer.WriteLine(ComboBoxSlot14.Text)
        writer.WriteLine(ComboBoxSlot13.Text)

        writer.WriteLine(ComboBoxSlot36.Text)
        writer.WriteLine(ComboBoxSlot35.Text)
        writer.WriteLine(ComboBoxSlot34.Text)
        writer.WriteLine(ComboBoxSlot33.Text)
        writer.WriteLine(ComboBoxSlot32.Text)
        writer.WriteLine(ComboBoxSlot31.Text)
        writer.WriteLine(ComboBoxSlot30.Text)
        writer.WriteLine(ComboBoxSlot29.Text)
        writer.WriteLine(ComboBoxSlot28.Text)

        writer.WriteLine(ComboBoxSlot27.Text)


        writer.WriteLine(ComboBoxSlot26.Text)
        writer.WriteLine(ComboBoxSlot25.Text)

        writer.WriteLine(ComboBoxSlot05.Text)
        writer.WriteLine(ComboBoxSlot04.Text)
        writer.WriteLine(ComboBoxSlot03.Text)
        writer.WriteLine(ComboBoxSlot02.Text)
        writer.WriteLine(ComboBoxSlot01.Text)
        ' PriorityCombo and OrderCombo fall between two ComboBoxSlot runs.
        writer.WriteLine(PriorityCombo.Text)
        writer.WriteLine(OrderCombo.Text)

        writer.WriteLine(ComboBoxSlot12.Text)
        writer.WriteLine(ComboBoxSlot11.Text)
        writer.WriteLine(ComboBoxSlot10.Text)
        writer.WriteLine(ComboBoxSlot09.Text)
        writer.WriteLine(ComboBoxSlot08.Text)

        writer.WriteLine(ComboBoxSlot07.Text)
        writer.WriteLine(ComboBoxSlot06.Text)

        ' The numbered ComboBox run descends from 16 to 02, and ComboBox19 is placed just before
        ' ComboBox01 as the second-to-last value.
        writer.WriteLine(ComboBox16.Text)
        writer.WriteLine(ComboBox15.Text)

        writer.WriteLine(ComboBox14.Text)
        writer.WriteLine(ComboBox13.Text)
        writer.WriteLine(ComboBox12.Text)
        writer.WriteLine(ComboBox11.Text)
        writer.WriteLine(ComboBox10.Text)
        writer.WriteLine(ComboBox09.Text)
        writer.WriteLine(ComboBox08.Text)
        writer.WriteLine(ComboBox07.Text)
        writer.WriteLine(ComboBox06.Text)
        writer.WriteLine(ComboBox05.Text)


        writer.WriteLine(ComboBox04.Text)
        writer.WriteLine(ComboBox03.Text)
        writer.WriteLine(ComboBox02.Text)

        writer.WriteLine(ComboBox19.Text)
        writer.WriteLine(ComboBox01.Text)

        ' Closing flushes the buffered text and releases the file, so the file is complete before
        ' the confirmation appears.
        writer.Close()

        ' This line is reached only when every write succeeded, since any exception leaves the
        ' method before it.
        Me.Cursor = Windows.Forms.Cursors.Default

        MessageBox.Show(LookupTables6.GetString(393196453))
    End Sub


    Private Sub OnCancelActionClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelActionButton.Click

    End Sub
End Class
End Namespace
