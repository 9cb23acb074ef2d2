Imports System.IO
Imports App.Lookup

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes one line per selection box to the file chosen in the save dialog. Lines are matched
    ''' back to boxes by position only, so adding, removing or reordering any line shifts every
    ''' value after it.
    ''' </summary>
    Private Sub ExportToFile()

        ' Creates the file or overwrites an existing one, using UTF-8 encoding. An empty file name
        ' throws before anything is written.
        Dim writer As New StreamWriter(GetSaveDialog.FileName)


        ' The first line is always this fixed header, so box values start on line two.
        Dim AttribStr As String = LookupTables2.Decode(393196445)
        writer.WriteLine(AttribStr)

        ' Text is written as shown, so an empty box still writes an empty line and later positions
        ' stay aligned. A value containing a line break would become two lines and shift
        ' everything after it.
        writer.WriteLine(SortCombo.Text)
        writer.WriteLine(FilterCombo.Text)
        writer.WriteLine(KindCombo.Text)
        writer.WriteLine(ModeCombo.Text)
        writer.WriteLine(LevelCombo.Text)
        writer.WriteLine(ScaleCombo.Text)

        writer.WriteLine(ThemeCombo.Text)

        writer.WriteLine(LocaleCombo.Text)
        writer.WriteLine(TypeCombo.Text)
        writer.WriteLine(YearCombo.Text)

        writer.WriteLine(MonthCombo.Text)

        writer.WriteLine(GetRegionCombo.Text)
        writer.WriteLine(GetSizeCombo.Text)
        writer.WriteLine(GetZoneCombo.Text)
        writer.WriteLine(GetUnitCombo.Text)
        writer.WriteLine(GetFormatCombo.Text)
        writer.WriteLine(GetThemeCombo.Text)
        writer.WriteLine(GetLanguageCombo.Text)

        writer.WriteLine(GetComboBox17.Text)
        writer.WriteLine(GetComboBox18.Text)

        writer.WriteLine(GetGroupCombo.Text)
        writer.WriteLine(GetSortCombo.Text)
        writer.WriteLine(GetFilterCombo.Text)
        writer.WriteLine(GetTargetCombo.Text)
        writer.WriteLine(GetSourceCombo.Text)
        writer.WriteLine(GetScaleCombo.Text)
        writer.WriteLine(GetFontCombo.Text)
        writer.WriteLine(GetColorCombo.Text)
        writer.WriteLine(GetStyleCombo.Text)
        writer.WriteLine(GetLevelCombo.Text)
        writer.WriteLine(GetModeCombo.Text)

        ' Numbered boxes are written in descending order here and in several blocks below, and
        ' blocks from different naming groups are interleaved. File position follows this listing,
        ' not the names, so keep the order exactly as written.
        writer.WriteLine(get_Selector28.Text)
        writer.WriteLine(get_Selector27.Text)
        writer.WriteLine(get_Selector26.Text)
        writer.WriteLine(get_Selector25.Text)
        writer.WriteLine(get_Selector24.Text)
        writer.WriteLine(get_Selector23.Text)
        writer.WriteLine(get_Selector22.Text)
        writer.WriteLine(get_Selector21.Text)
        writer.WriteLine(get_Selector20.Text)

        writer.WriteLine(get_Selector19.Text)
        writer.WriteLine(get_Selector18.Text)
        writer.WriteLine(get_Selector17.Text)
        writer.WriteLine(get_Selector16.Text)
        writer.WriteLine(get_Selector15.Text)
        writer.WriteLine(get_Selector14.Text)
        writer.WriteLine(get_Selector13.Text)
        writer.WriteLine(get_Selector12.Text)
        writer.WriteLine(get_Selector11.Text)
        writer.WriteLine(get_Selector10.Text)

        writer.WriteLine(get_Selector09.Text)
        writer.WriteLine(get_Selector08.Text)
        writer.WriteLine(get_Selector07.Text)
        writer.WriteLine(get_Selector06.Text)
        writer.WriteLine(get_Selector05.Text)
        writer.WriteLine(get_Selector04.Text)
        writer.WriteLine(get_Selector03.Text)
        writer.WriteLine(get_Selector02.Text)
        writer.WriteLine(GetComboBoxSlot39.Text)
        writer.WriteLine(GetComboBoxSlot38.Text)

        writer.WriteLine(GetComboBoxSlot37.Text)


        writer.WriteLine(GetComboSlot21.Text)
        writer.WriteLine(GetComboSlot20.Text)
        writer.WriteLine(GetComboSlot19.Text)
        writer.WriteLine(GetComboSlot18.Text)
        writer.WriteLine(GetComboSlot17.Text)
        writer.WriteLine(GetComboSlot16.Text)
        writer.WriteLine(GetComboSlot15.Text)
        writer.WriteLine(GetComboSlot14.Text)
        writer.WriteLine(GetComboSlot13.Text)

        writer.WriteLine(GetComboSlot12.Text)
        writer.WriteLine(GetComboSlot11.Text)
        writer.WriteLine(GetComboSlot10.Text)
        writer.WriteLine(GetComboSlot9.Text)
        writer.WriteLine(GetComboSlot8.Text)
        writer.WriteLine(GetComboSlot7.Text)
        writer.WriteLine(GetComboSlot6.Text)
        writer.WriteLine(GetComboSlot5.Text)
        writer.WriteLine(GetComboSlot4.Text)
        writer.WriteLine(GetComboSlot3.Text)

        writer.WriteLine(GetComboSlot2.Text)
        writer.WriteLine(get_Selector38.Text)
        writer.WriteLine(get_Selector37.Text)
        writer.WriteLine(get_Selector36.Text)
        writer.WriteLine(get_Selector35.Text)
        writer.WriteLine(get_Selector34.Text)
        writer.WriteLine(get_Selector33.Text)
        writer.WriteLine(get_Selector32.Text)
        writer.WriteLine(get_Selector31.Text)
        writer.WriteLine(get_Selector30.Text)

        writer.WriteLine(get_Selector29.Text)


        writer.WriteLine(GetSizeComboBox.Text)
        writer.WriteLine(GetModeComboBox.Text)
        writer.WriteLine(GetZoneComboBox.Text)
        writer.WriteLine(GetRegionComboBox.Text)
        writer.WriteLine(GetThemeComboBox.Text)
        writer.WriteLine(GetLanguageComboBox.Text)
        writer.WriteLine(GetDayComboBox.Text)
        writer.WriteLine(GetMonthComboBox.Text)
        writer.WriteLine(GetYearComboBox.Text)

        writer.WriteLine(GetGroupComboBox.Text)
        writer.WriteLine(GetFilterComboBox.Text)
        writer.WriteLine(GetSortComboBox.Text)

        writer.WriteLine(GetOutputComboBox.Text)
        writer.WriteLine(GetFormatComboBox.Text)
        writer.WriteLine(GetEncodingComboBox.Text)
        writer.WriteLine(GetFontComboBox.Text)
        writer.WriteLine(GetColorComboBox.Text)

        writer.WriteLine(GetStyleComboBox.Text)

        writer.WriteLine(GetComboBoxSlot24.Text)
        writer.WriteLine(GetComboBoxSlot23.Text)
        writer.WriteLine(GetComboBoxSlot22.Text)
        writer.WriteLine(GetComboBoxSlot21.Text)
        writer.WriteLine(GetComboBoxSlot20.Text)
        writer.WriteLine(GetComboBoxSlot19.Text)
        writer.WriteLine(GetComboBoxSlot18.Text)

        writer.WriteLine(GetComboBoxSlot17.Text)
        writer.WriteLine(GetComboBoxSlot16.Text)
        writer.WriteLine(GetComboBoxSlot15.Text)
        writer.WriteLine(GetComboBoxSlot14.Text)
        writer.WriteLine(GetComboBoxSlot13.Text)

        writer.WriteLine(GetComboBoxSlot36.Text)
        writer.WriteLine(GetComboBoxSlot35.Text)
        writer.WriteLine(GetComboBoxSlot34.Text)
        writer.WriteLine(GetComboBoxSlot33.Text)
        writer.WriteLine(GetComboBoxSlot32.Text)
        writer.WriteLine(GetComboBoxSlot31.Text)
        writer.WriteLine(GetComboBoxSlot30.Text)
        writer.WriteLine(GetComboBoxSlot29.Text)
        writer.WriteLine(GetComboBoxSlot28.Text)

        writer.WriteLine(GetComboBoxSlot27.Text)


        writer.WriteLine(GetComboBoxSlot26.Text)
        writer.WriteLine(GetComboBoxSlot25.Text)

        writer.WriteLine(GetComboBoxSlot05.Text)
        writer.WriteLine(GetComboBoxSlot04.Text)
        writer.WriteLine(GetComboBoxSlot03.Text)
        writer.WriteLine(GetComboBoxSlot02.Text)
        writer.WriteLine(GetComboBoxSlot01.Text)
        writer.WriteLine(GetPriorityCombo.Text)
        writer.WriteLine(GetOrderCombo.Text)

        writer.WriteLine(GetComboBoxSlot12.Text)
        writer.WriteLine(GetComboBoxSlot11.Text)
        writer.WriteLine(GetComboBoxSlot10.Text)
        writer.WriteLine(GetComboBoxSlot09.Text)
        writer.WriteLine(GetComboBoxSlot08.Text)

        writer.WriteLine(GetComboBoxSlot07.Text)
        writer.WriteLine(GetComboBoxSlot06.Text)

        writer.WriteLine(GetComboBox16.Text)
        writer.WriteLine(GetComboBox15.Text)

        writer.WriteLine(GetComboBox14.Text)
        writer.WriteLine(GetComboBox13.Text)
        writer.WriteLine(GetComboBox12.Text)
        writer.WriteLine(GetComboBox11.Text)
        writer.WriteLine(GetComboBox10.Text)
        writer.WriteLine(GetComboBox09.Text)
        writer.WriteLine(GetComboBox08.Text)
        writer.WriteLine(GetComboBox07.Text)
        writer.WriteLine(GetComboBox06.Text)
        writer.WriteLine(GetComboBox05.Text)


        writer.WriteLine(GetComboBox04.Text)
        writer.WriteLine(GetComboBox03.Text)
        writer.WriteLine(GetComboBox02.Text)

        writer.WriteLine(GetComboBox19.Text)
        writer.WriteLine(GetComboBox01.Text)

        ' Closing flushes the buffered lines to disk and releases the file.
        writer.Close()

        ' Resets the cursor to the default once writing is done, whatever it was set to before.
        Me.Cursor = Windows.Forms.Cursors.Default

        ' Shown only after the file has been closed, so every line is written by the time the user
        ' sees it.
        MessageBox.Show(LookupTables6.GetString(393196453))
    End Sub


    ''' <summary>
    ''' Has the standard event handler signature and does nothing, so any event attached to it has
    ''' no effect.
    ''' </summary>
    Private Sub HandleIgnoredEvent(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
End Namespace
