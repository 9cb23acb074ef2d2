Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Builds one DataGridTableStyle holding sixty text columns and attaches it to RecordGrid. The
    ''' field names, headers and empty-cell texts are read from the tables when this method runs.
    ''' Calling it a second time adds another style with the same mapping name, and the grid's
    ''' TableStyles collection rejects that with an ArgumentException.
    ''' </summary>
    Private Sub InitializeGridColumns()
        ' The columns are added to this style first. The style is handed to the grid only after
        ' all sixty are in place.
        Dim tableStyle As New DataGridTableStyle
        ' Every other row is painted in this colour, and the rows in between keep the style's
        ' normal back colour.
        tableStyle.AlternatingBackColor = Color.AliceBlue
        ' Selected rows are painted in this colour in place of either the plain or the alternating
        ' shade.
        tableStyle.SelectionBackColor = Color.LightSteelBlue

        ' Every column below repeats the same steps: create, set field, header, width, empty-cell
        ' text, alignment and editability, then add. The order of the Add calls is the
        ' left-to-right order of the columns on screen, so moving a block moves its column.
        Dim column1 As New DataGridTextBoxColumn
        ' MappingName must equal the name of a column in the bound data table. A column style
        ' whose name matches no data column is not shown.
        column1.MappingName = StringTables.GetString(1577519910)
        ' HeaderText is only the caption. Changing it does not change which data field the column
        ' binds to.
        column1.HeaderText = LookupTables7.GetString(393195896)
        ' Width is in pixels. All sixty columns are 160 wide, so one row spans 60 × 160 = 9,600
        ' pixels plus the row header, and the grid scrolls sideways on any normal screen.
        column1.Width = 160
        ' NullText is drawn in cells whose value is DBNull.
        column1.NullText = LookupTables6.GetString(393197354)
        ' Left is already the alignment a new DataGridTextBoxColumn starts with, so this line and
        ' the matching line in each of the other 59 blocks state the setting without changing it.
        ' Each column style keeps its own Alignment, so a different value here would move only
        ' this column's text.
        column1.Alignment = HorizontalAlignment.Left
        ' This flag only opens the column itself. Editing is still blocked if the grid, the table
        ' style or the underlying data column is read-only.
        column1.ReadOnly = False
        ' After this call the column sits to the right of every column added before it.
        tableStyle.GridColumnStyles.Add(column1)

        ' Columns 1 to 3 draw their strings from a mix of tables and keys that follows no pattern.
        ' The fixed alternation starts at column 4 for even columns and column 5 for odd ones.
        Dim column2 As New DataGridTextBoxColumn
        ' Column 2 is the only column that takes its field name from LookupTables5. A change to
        ' that table's entry for this key therefore changes the binding of this one column and no
        ' other.
        column2.MappingName = LookupTables5.GetString(393195877)
        column2.HeaderText = LookupTables4.GetString(393196067)
        column2.Width = 160
        ' The column keeps whatever string the lookup returns at this moment and holds no link
        ' back to the table it came from. To show a different placeholder later, the style has to
        ' be built again.
        column2.NullText = StringTables.GetString(1577521140)
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = False
        ' After this Add the collection holds two entries, so column2 is at index 1. In general
        ' columnN sits at index N − 1, which is the number to use when reaching a column by
        ' position through GridColumnStyles.
        tableStyle.GridColumnStyles.Add(column2)

        Dim column3 As New DataGridTextBoxColumn
        ' LookupTables gives a field name only here. Later it is used only for the empty-cell text
        ' of the odd columns, so editing this key's entry affects column 3's binding alone.
        column3.MappingName = LookupTables.GetString(393195949)
        ' Column 3 is the first column whose header comes through LookupTables2.GetText rather
        ' than a GetString call. Every even column from 4 on uses the same GetText route for its
        ' header.
        column3.HeaderText = LookupTables2.GetText(393195870)
        column3.Width = 160
        ' The three empty-cell texts of columns 1 to 3 come from three different tables with three
        ' different keys: LookupTables6, StringTables and LookupTables5. Each of these columns can
        ' therefore show a placeholder different from the rest of the grid.
        column3.NullText = LookupTables5.GetString(393197341)
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column3)

        ' From here on, each even-numbered column takes its field name from LookupTables6 and its
        ' header from LookupTables2.GetText. Its empty-cell text comes from LookupTables3 with key
        ' 393197369.
        Dim column4 As New DataGridTextBoxColumn
        column4.MappingName = LookupTables6.GetString(393196787)
        column4.HeaderText = LookupTables2.GetText(393195869)
        column4.Width = 160
        ' Of the 57 columns from 4 to 60, the 29 even ones read this key from LookupTables3 and
        ' the 28 odd ones read it from LookupTables. Editing only one of those two tables changes
        ' the placeholder in 29 or in 28 columns, not in all 57.
        column4.NullText = LookupTables3.GetString(393197369)
        column4.Alignment = HorizontalAlignment.Left
        column4.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column4)

        ' From here on, each odd-numbered column takes its field name from LookupTables4 and its
        ' header from StringTables. Its empty-cell text comes from LookupTables with the same key
        ' 393197369 that the even columns use.
        Dim column5 As New DataGridTextBoxColumn
        ' The key 393195869 is the same number as column 4's header key. Here it goes to
        ' LookupTables4.GetString rather than LookupTables2.GetText, so these are two separate
        ' lookups, and the code does nothing to keep this field name and that header in step.
        column5.MappingName = LookupTables4.GetString(393195869)
        column5.HeaderText = StringTables.GetString(1577519433)
        column5.Width = 160
        column5.NullText = LookupTables.GetString(393197369)
        column5.Alignment = HorizontalAlignment.Left
        column5.ReadOnly = False
        ' Column 5 lands at index 4. Its left edge sits 4 × 160 = 640 pixels to the right of
        ' column 1's left edge, not counting the row header.
        tableStyle.GridColumnStyles.Add(column5)

        Dim column6 As New DataGridTextBoxColumn
        column6.MappingName = LookupTables6.GetString(393195823)
        column6.HeaderText = LookupTables2.GetText(393196079)
        column6.Width = 160
        column6.NullText = LookupTables3.GetString(393197369)
        column6.Alignment = HorizontalAlignment.Left
        column6.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column6)

        Dim column7 As New DataGridTextBoxColumn
        column7.MappingName = LookupTables4.GetString(393195935)
        column7.HeaderText = StringTables.GetString(1577519434)
        column7.Width = 160
        column7.NullText = LookupTables.GetString(393197369)
        column7.Alignment = HorizontalAlignment.Left
        column7.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column7)

        Dim column8 As New DataGridTextBoxColumn
        column8.MappingName = LookupTables6.GetString(393195822)
        column8.HeaderText = LookupTables2.GetText(393196539)
        column8.Width = 160
        column8.NullText = LookupTables3.GetString(393197369)
        column8.Alignment = HorizontalAlignment.Left
        column8.ReadOnly = False
        ' Even and odd blocks alternate strictly. Inserting one new block in the middle flips the
        ' parity of every later column, and the even/odd table pattern no longer matches the
        ' column numbers. No shown code reads that pattern, though, so the grid itself still
        ' works.
        tableStyle.GridColumnStyles.Add(column8)

        Dim column9 As New DataGridTextBoxColumn
        column9.MappingName = LookupTables4.GetString(393196505)
        column9.HeaderText = StringTables.GetString(1577519435)
        column9.Width = 160
        column9.NullText = LookupTables.GetString(393197369)
        column9.Alignment = HorizontalAlignment.Left
        column9.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column9)

        Dim column10 As New DataGridTextBoxColumn
        column10.MappingName = LookupTables6.GetString(393196272)
        column10.HeaderText = LookupTables2.GetText(393195868)
        column10.Width = 160
        column10.NullText = LookupTables3.GetString(393197369)
        column10.Alignment = HorizontalAlignment.Left
        column10.ReadOnly = False
        ' Column 10 is at index 9. Its left edge is 9 × 160 = 1,440 pixels from the first column's
        ' left edge, so on a screen narrower than that it starts out scrolled out of view.
        tableStyle.GridColumnStyles.Add(column10)

        Dim column11 As New DataGridTextBoxColumn
        column11.MappingName = LookupTables4.GetString(393195932)
        column11.HeaderText = StringTables.GetString(1577519476)
        column11.Width = 160
        column11.NullText = LookupTables.GetString(393197369)
        column11.Alignment = HorizontalAlignment.Left
        column11.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column11)

        Dim column12 As New DataGridTextBoxColumn
        column12.MappingName = LookupTables6.GetString(393196641)
        column12.HeaderText = LookupTables2.GetText(393195859)
        column12.Width = 160
        column12.NullText = LookupTables3.GetString(393197369)
        column12.Alignment = HorizontalAlignment.Left
        column12.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column12)

        Dim column13 As New DataGridTextBoxColumn
        column13.MappingName = LookupTables4.GetString(393196465)
        column13.HeaderText = StringTables.GetString(1577519477)
        column13.Width = 160
        column13.NullText = LookupTables.GetString(393197369)
        column13.Alignment = HorizontalAlignment.Left
        column13.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column13)

        Dim column14 As New DataGridTextBoxColumn
        column14.MappingName = LookupTables6.GetString(393196785)
        column14.HeaderText = LookupTables2.GetText(393196422)
        column14.Width = 160
        column14.NullText = LookupTables3.GetString(393197369)
        column14.Alignment = HorizontalAlignment.Left
        column14.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column14)

        Dim column15 As New DataGridTextBoxColumn
        ' This key 393195868 repeats the number used for column 10's header, but it is read from
        ' LookupTables4 rather than LookupTables2.GetText. The two results are independent, and
        ' changing one entry leaves the other column untouched.
        column15.MappingName = LookupTables4.GetString(393195868)
        column15.HeaderText = StringTables.GetString(1577519712)
        column15.Width = 160
        column15.NullText = LookupTables.GetString(393197369)
        column15.Alignment = HorizontalAlignment.Left
        column15.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column15)

        Dim column16 As New DataGridTextBoxColumn
        column16.MappingName = LookupTables6.GetString(393195820)
        column16.HeaderText = LookupTables2.GetText(393195858)
        column16.Width = 160
        column16.NullText = LookupTables3.GetString(393197369)
        column16.Alignment = HorizontalAlignment.Left
        column16.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column16)

        Dim column17 As New DataGridTextBoxColumn
        column17.MappingName = LookupTables4.GetString(393195922)
        column17.HeaderText = StringTables.GetString(1577519478)
        column17.Width = 160
        column17.NullText = LookupTables.GetString(393197369)
        column17.Alignment = HorizontalAlignment.Left
        column17.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column17)

        Dim column18 As New DataGridTextBoxColumn
        column18.MappingName = LookupTables6.GetString(393195811)
        column18.HeaderText = LookupTables2.GetText(393195857)
        column18.Width = 160
        column18.NullText = LookupTables3.GetString(393197369)
        column18.Alignment = HorizontalAlignment.Left
        column18.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column18)

        Dim column19 As New DataGridTextBoxColumn
        column19.MappingName = LookupTables4.GetString(393196510)
        column19.HeaderText = StringTables.GetString(1577519797)
        column19.Width = 160
        column19.NullText = LookupTables.GetString(393197369)
        column19.Alignment = HorizontalAlignment.Left
        column19.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column19)

        Dim column20 As New DataGridTextBoxColumn
        column20.MappingName = LookupTables6.GetString(393196279)
        column20.HeaderText = LookupTables2.GetText(393195856)
        column20.Width = 160
        column20.NullText = LookupTables3.GetString(393197369)
        column20.Alignment = HorizontalAlignment.Left
        column20.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column20)

        ' The local names column1 to column60 exist only inside this method. After Add, the grid
        ' reaches each column through the style's collection, so renaming a local variable changes
        ' nothing at run time.
        Dim column21 As New DataGridTextBoxColumn
        column21.MappingName = LookupTables4.GetString(393195927)
        column21.HeaderText = StringTables.GetString(1577519479)
        column21.Width = 160
        column21.NullText = LookupTables.GetString(393197369)
        column21.Alignment = HorizontalAlignment.Left
        column21.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column21)

        Dim column22 As New DataGridTextBoxColumn
        column22.MappingName = LookupTables6.GetString(393196635)
        column22.HeaderText = LookupTables2.GetText(393195863)
        column22.Width = 160
        column22.NullText = LookupTables3.GetString(393197369)
        column22.Alignment = HorizontalAlignment.Left
        column22.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column22)

        Dim column23 As New DataGridTextBoxColumn
        column23.MappingName = LookupTables4.GetString(393196470)
        column23.HeaderText = StringTables.GetString(1577519472)
        column23.Width = 160
        column23.NullText = LookupTables.GetString(393197369)
        column23.Alignment = HorizontalAlignment.Left
        column23.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column23)

        Dim column24 As New DataGridTextBoxColumn
        column24.MappingName = LookupTables6.GetString(393196791)
        column24.HeaderText = LookupTables2.GetText(393196467)
        column24.Width = 160
        column24.NullText = LookupTables3.GetString(393197369)
        column24.Alignment = HorizontalAlignment.Left
        column24.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column24)

        Dim column25 As New DataGridTextBoxColumn
        ' Column 25's field key 393195859 is the same number as column 12's header key. It goes to
        ' a different table through a different method, so the match in numbers links the two
        ' columns in no way.
        column25.MappingName = LookupTables4.GetString(393195859)
        column25.HeaderText = StringTables.GetString(1577519473)
        column25.Width = 160
        column25.NullText = LookupTables.GetString(393197369)
        column25.Alignment = HorizontalAlignment.Left
        column25.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column25)

        Dim column26 As New DataGridTextBoxColumn
        column26.MappingName = LookupTables6.GetString(393195809)
        column26.HeaderText = LookupTables2.GetText(393196416)
        column26.Width = 160
        column26.NullText = LookupTables3.GetString(393197369)
        column26.Alignment = HorizontalAlignment.Left
        column26.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column26)

        Dim column27 As New DataGridTextBoxColumn
        column27.MappingName = LookupTables4.GetString(393195925)
        column27.HeaderText = StringTables.GetString(1577519474)
        column27.Width = 160
        column27.NullText = LookupTables.GetString(393197369)
        column27.Alignment = HorizontalAlignment.Left
        column27.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column27)

        Dim column28 As New DataGridTextBoxColumn
        column28.MappingName = LookupTables6.GetString(393195808)
        column28.HeaderText = LookupTables2.GetText(393196418)
        column28.Width = 160
        column28.NullText = LookupTables3.GetString(393197369)
        column28.Alignment = HorizontalAlignment.Left
        column28.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column28)

        Dim column29 As New DataGridTextBoxColumn
        column29.MappingName = LookupTables4.GetString(393196499)
        column29.HeaderText = StringTables.GetString(1577519475)
        column29.Width = 160
        column29.NullText = LookupTables.GetString(393197369)
        column29.Alignment = HorizontalAlignment.Left
        column29.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column29)

        Dim column30 As New DataGridTextBoxColumn
        column30.MappingName = LookupTables6.GetString(393196278)
        column30.HeaderText = LookupTables2.GetText(393196428)
        column30.Width = 160
        column30.NullText = LookupTables3.GetString(393197369)
        column30.Alignment = HorizontalAlignment.Left
        column30.ReadOnly = False
        ' After column 30 is added, exactly half of the sixty columns are in place. They span 30 ×
        ' 160 = 4,800 pixels, which is where column 31's left edge falls.
        tableStyle.GridColumnStyles.Add(column30)

        Dim column31 As New DataGridTextBoxColumn
        column31.MappingName = LookupTables4.GetString(393195914)
        column31.HeaderText = StringTables.GetString(1577519852)
        column31.Width = 160
        column31.NullText = LookupTables.GetString(393197369)
        column31.Alignment = HorizontalAlignment.Left
        column31.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column31)

        Dim column32 As New DataGridTextBoxColumn
        column32.MappingName = LookupTables6.GetString(393196637)
        column32.HeaderText = LookupTables2.GetText(393195862)
        column32.Width = 160
        column32.NullText = LookupTables3.GetString(393197369)
        column32.Alignment = HorizontalAlignment.Left
        column32.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column32)

        Dim column33 As New DataGridTextBoxColumn
        column33.MappingName = LookupTables4.GetString(393196459)
        column33.HeaderText = StringTables.GetString(1577519484)
        column33.Width = 160
        column33.NullText = LookupTables.GetString(393197369)
        column33.Alignment = HorizontalAlignment.Left
        column33.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column33)

        Dim column34 As New DataGridTextBoxColumn
        column34.MappingName = LookupTables6.GetString(393196789)
        column34.HeaderText = LookupTables2.GetText(393195861)
        column34.Width = 160
        column34.NullText = LookupTables3.GetString(393197369)
        column34.Alignment = HorizontalAlignment.Left
        column34.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column34)

        Dim column35 As New DataGridTextBoxColumn
        ' The field key 393195858 matches the number of column 16's header key. As with the
        ' earlier pairs, LookupTables4 and LookupTables2.GetText are separate sources, and the
        ' code ties the two results together in no way.
        column35.MappingName = LookupTables4.GetString(393195858)
        column35.HeaderText = StringTables.GetString(1577519485)
        column35.Width = 160
        column35.NullText = LookupTables.GetString(393197369)
        column35.Alignment = HorizontalAlignment.Left
        column35.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column35)

        Dim column36 As New DataGridTextBoxColumn
        column36.MappingName = LookupTables6.GetString(393195814)
        column36.HeaderText = LookupTables2.GetText(393195860)
        column36.Width = 160
        column36.NullText = LookupTables3.GetString(393197369)
        column36.Alignment = HorizontalAlignment.Left
        column36.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column36)

        Dim column37 As New DataGridTextBoxColumn
        column37.MappingName = LookupTables4.GetString(393195912)
        column37.HeaderText = StringTables.GetString(1577519807)
        column37.Width = 160
        column37.NullText = LookupTables.GetString(393197369)
        column37.Alignment = HorizontalAlignment.Left
        column37.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column37)

        Dim column38 As New DataGridTextBoxColumn
        column38.MappingName = LookupTables6.GetString(393195813)
        column38.HeaderText = LookupTables2.GetText(393196460)
        column38.Width = 160
        column38.NullText = LookupTables3.GetString(393197369)
        column38.Alignment = HorizontalAlignment.Left
        column38.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column38)

        Dim column39 As New DataGridTextBoxColumn
        column39.MappingName = LookupTables4.GetString(393196496)
        column39.HeaderText = StringTables.GetString(1577519486)
        column39.Width = 160
        column39.NullText = LookupTables.GetString(393197369)
        column39.Alignment = HorizontalAlignment.Left
        column39.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column39)

        ' Deleting a block removes its column and shifts every later column one index lower and
        ' 160 pixels to the left. For example, dropping column 40 would put column 41 at index 39.
        Dim column40 As New DataGridTextBoxColumn
        column40.MappingName = LookupTables6.GetString(393196277)
        column40.HeaderText = LookupTables2.GetText(393195851)
        column40.Width = 160
        column40.NullText = LookupTables3.GetString(393197369)
        column40.Alignment = HorizontalAlignment.Left
        column40.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column40)

        Dim column41 As New DataGridTextBoxColumn
        column41.MappingName = LookupTables4.GetString(393195917)
        column41.HeaderText = StringTables.GetString(1577519487)
        column41.Width = 160
        column41.NullText = LookupTables.GetString(393197369)
        column41.Alignment = HorizontalAlignment.Left
        column41.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column41)

        Dim column42 As New DataGridTextBoxColumn
        column42.MappingName = LookupTables6.GetString(393196631)
        column42.HeaderText = LookupTables2.GetText(393195850)
        column42.Width = 160
        column42.NullText = LookupTables3.GetString(393197369)
        column42.Alignment = HorizontalAlignment.Left
        column42.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column42)

        Dim column43 As New DataGridTextBoxColumn
        column43.MappingName = LookupTables4.GetString(393196456)
        column43.HeaderText = StringTables.GetString(1577519806)
        column43.Width = 160
        column43.NullText = LookupTables.GetString(393197369)
        column43.Alignment = HorizontalAlignment.Left
        column43.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column43)

        Dim column44 As New DataGridTextBoxColumn
        column44.MappingName = LookupTables6.GetString(393196779)
        column44.HeaderText = LookupTables2.GetText(393195849)
        column44.Width = 160
        column44.NullText = LookupTables3.GetString(393197369)
        column44.Alignment = HorizontalAlignment.Left
        column44.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column44)

        Dim column45 As New DataGridTextBoxColumn
        ' Here the field key 393195857 has the same number as column 18's header key. The field
        ' name and the header text still come from different tables and can differ freely.
        column45.MappingName = LookupTables4.GetString(393195857)
        column45.HeaderText = StringTables.GetString(1577519480)
        column45.Width = 160
        column45.NullText = LookupTables.GetString(393197369)
        column45.Alignment = HorizontalAlignment.Left
        column45.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column45)

        Dim column46 As New DataGridTextBoxColumn
        column46.MappingName = LookupTables6.GetString(393195803)
        column46.HeaderText = LookupTables2.GetText(393195848)
        column46.Width = 160
        column46.NullText = LookupTables3.GetString(393197369)
        column46.Alignment = HorizontalAlignment.Left
        column46.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column46)

        Dim column47 As New DataGridTextBoxColumn
        column47.MappingName = LookupTables4.GetString(393195907)
        column47.HeaderText = StringTables.GetString(1577519481)
        column47.Width = 160
        column47.NullText = LookupTables.GetString(393197369)
        column47.Alignment = HorizontalAlignment.Left
        ' With every block setting ReadOnly to False, no column is locked on its own. Setting True
        ' in a single block locks only that column's cells, while the rest stay under the
        ' grid-level rules given at column 1.
        column47.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column47)

        Dim column48 As New DataGridTextBoxColumn
        column48.MappingName = LookupTables6.GetString(393195802)
        column48.HeaderText = LookupTables2.GetText(393196536)
        column48.Width = 160
        column48.NullText = LookupTables3.GetString(393197369)
        column48.Alignment = HorizontalAlignment.Left
        column48.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column48)

        Dim column49 As New DataGridTextBoxColumn
        column49.MappingName = LookupTables4.GetString(393196501)
        column49.HeaderText = StringTables.GetString(1577519482)
        column49.Width = 160
        column49.NullText = LookupTables.GetString(393197369)
        column49.Alignment = HorizontalAlignment.Left
        column49.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column49)

        Dim column50 As New DataGridTextBoxColumn
        ' Each block makes three lookups, so one run of this method makes 60 × 3 = 180 calls into
        ' the tables. If any of them throws, the method leaves before the final Add, and
        ' RecordGrid gets none of these columns.
        column50.MappingName = LookupTables6.GetString(393196276)
        column50.HeaderText = LookupTables2.GetText(393195855)
        column50.Width = 160
        column50.NullText = LookupTables3.GetString(393197369)
        column50.Alignment = HorizontalAlignment.Left
        column50.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column50)

        Dim column51 As New DataGridTextBoxColumn
        column51.MappingName = LookupTables4.GetString(393195904)
        column51.HeaderText = StringTables.GetString(1577519483)
        column51.Width = 160
        column51.NullText = LookupTables.GetString(393197369)
        column51.Alignment = HorizontalAlignment.Left
        column51.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column51)

        Dim column52 As New DataGridTextBoxColumn
        column52.MappingName = LookupTables6.GetString(393196617)
        column52.HeaderText = LookupTables2.GetText(393195854)
        column52.Width = 160
        column52.NullText = LookupTables3.GetString(393197369)
        column52.Alignment = HorizontalAlignment.Left
        column52.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column52)

        Dim column53 As New DataGridTextBoxColumn
        column53.MappingName = LookupTables4.GetString(393196461)
        column53.HeaderText = StringTables.GetString(1577519840)
        column53.Width = 160
        column53.NullText = LookupTables.GetString(393197369)
        column53.Alignment = HorizontalAlignment.Left
        column53.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column53)

        Dim column54 As New DataGridTextBoxColumn
        column54.MappingName = LookupTables6.GetString(393196777)
        column54.HeaderText = LookupTables2.GetText(393195853)
        column54.Width = 160
        column54.NullText = LookupTables3.GetString(393197369)
        column54.Alignment = HorizontalAlignment.Left
        column54.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column54)

        Dim column55 As New DataGridTextBoxColumn
        ' The field key 393195856 repeats the number of column 20's header key. This is the sixth
        ' such pairing of a field key with an earlier header key, and in each pair the tables and
        ' methods differ.
        column55.MappingName = LookupTables4.GetString(393195856)
        column55.HeaderText = StringTables.GetString(1577519460)
        column55.Width = 160
        column55.NullText = LookupTables.GetString(393197369)
        column55.Alignment = HorizontalAlignment.Left
        column55.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column55)

        Dim column56 As New DataGridTextBoxColumn
        column56.MappingName = LookupTables6.GetString(393195800)
        column56.HeaderText = LookupTables2.GetText(393195852)
        column56.Width = 160
        column56.NullText = LookupTables3.GetString(393197369)
        column56.Alignment = HorizontalAlignment.Left
        column56.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column56)

        Dim column57 As New DataGridTextBoxColumn
        column57.MappingName = LookupTables4.GetString(393195910)
        column57.HeaderText = StringTables.GetString(1577519461)
        column57.Width = 160
        column57.NullText = LookupTables.GetString(393197369)
        column57.Alignment = HorizontalAlignment.Left
        column57.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column57)

        Dim column58 As New DataGridTextBoxColumn
        column58.MappingName = LookupTables6.GetString(393195807)
        column58.HeaderText = LookupTables2.GetText(393195843)
        column58.Width = 160
        column58.NullText = LookupTables3.GetString(393197369)
        column58.Alignment = HorizontalAlignment.Left
        column58.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column58)

        Dim column59 As New DataGridTextBoxColumn
        ' Column 59 is the last odd column. Its LookupTables4 field name and StringTables header
        ' close the odd sequence that began at column 5, which is 28 columns in all.
        column59.MappingName = LookupTables4.GetString(393196491)
        column59.HeaderText = StringTables.GetString(1577519462)
        column59.Width = 160
        column59.NullText = LookupTables.GetString(393197369)
        column59.Alignment = HorizontalAlignment.Left
        column59.ReadOnly = False
        tableStyle.GridColumnStyles.Add(column59)

        Dim column60 As New DataGridTextBoxColumn
        column60.MappingName = LookupTables6.GetString(393196267)
        column60.HeaderText = LookupTables2.GetText(393195842)
        ' Changing any single width moves every column after it and changes the total scroll
        ' width.
        column60.Width = 160
        ' This placeholder lookup is the 29th and last read of key 393197369 from LookupTables3,
        ' one for each even column from 4 to 60.
        column60.NullText = LookupTables3.GetString(393197369)
        column60.Alignment = HorizontalAlignment.Left
        column60.ReadOnly = False
        ' After this Add the style holds sixty column styles at indexes 0 to 59. Column 60 is the
        ' rightmost, with its left edge at 59 × 160 = 9,440 pixels and its right edge at 9,600,
        ' the full row width.
        tableStyle.GridColumnStyles.Add(column60)

        ' Once a table style with column styles is in effect, the grid shows only the columns
        ' listed in it. Fields of the data source that have no column here are hidden.
        Me.RecordGrid.TableStyles.Add(tableStyle)
    End Sub
End Class
End Namespace
