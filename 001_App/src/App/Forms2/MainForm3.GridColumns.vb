Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the one table style used by ResultsGrid and fills it with text columns. The grid
    ''' draws column styles left to right in the order they are added, so moving a block moves that
    ''' column on screen. colInsuranceCompanyName is always the first column and col185 the last.
    ''' </summary>
    Private Sub InitializeGridColumns()

        ' One style serves the whole grid. The colours set on the next two lines apply to every
        ' column added below, and no column sets colours of its own.
        Dim tsListInsurance As New DataGridTableStyle
        ' Every second row is painted AliceBlue. Selected rows are drawn in LightSteelBlue
        ' instead, whichever row colour they would otherwise have.
        tsListInsurance.AlternatingBackColor = System.Drawing.Color.AliceBlue
        tsListInsurance.SelectionBackColor = System.Drawing.Color.LightSteelBlue

        ' Every block in this method follows the same steps. MappingName ties the column to a
        ' field of the bound rows, so the text it returns has to match that field's name.
        ' HeaderText is the caption and Width is in pixels. NullText is shown in place of a DBNull
        ' field. A column whose MappingName matches no bound field is not shown.
        Dim colInsuranceCompanyName As New DataGridTextBoxColumn
        ' Each lookup call runs once, when its line executes, and the property keeps the string
        ' that came back. If the text that LookupTables6 returns for this number changes later,
        ' this column keeps its old MappingName, and only another assignment to MappingName
        ' rebinds it.
        colInsuranceCompanyName.MappingName = LookupTables6.GetString(393196545)
        ' The caption comes from LookupTables and the field name above comes from LookupTables6,
        ' so caption and binding are independent: a different caption cannot break the binding,
        ' and a renamed field leaves the caption alone. The same number, 393196339, also goes to
        ' LookupTables5 for the Format of col112 and col118 and to LookupTables4 for col125's
        ' MappingName. Those are other tables, so their results are separate from this caption.
        colInsuranceCompanyName.HeaderText = LookupTables.GetString(393196339)
        ' Positions in these comments are measured from the left edge of the first column, before
        ' any sideways scrolling. This column covers pixels 0 to 120, so colAddress begins at
        ' pixel 120.
        colInsuranceCompanyName.Width = 120
        ' colPhone, colEmail, col9, col11, col20, col106, col108, col110 and col122 use this same
        ' NullText lookup. Changing that one entry changes the empty-field text of all ten
        ' columns.
        colInsuranceCompanyName.NullText = LookupTables6.GetString(393197354)
        ' All 185 columns in this method set Alignment to Left and ReadOnly to False, so neither
        ' setting tells one column from another. What differs between columns is MappingName,
        ' HeaderText, Width, NullText and, on 21 of them, Format.
        colInsuranceCompanyName.Alignment = HorizontalAlignment.Left
        ' ReadOnly False allows editing in this column only while the grid and the bound field
        ' also allow it. It cannot make an editable cell out of a read-only data column.
        colInsuranceCompanyName.ReadOnly = False
        ' Adding the column to the style is what puts it on the grid. Without this line the
        ' configured column object is never shown.
        tsListInsurance.GridColumnStyles.Add(colInsuranceCompanyName)


        ' The style is attached to the grid here, while it holds only the first column. The Add
        ' calls below still reach the grid because they go into the GridColumnStyles collection of
        ' this same tsListInsurance object. Moving this line to the end of the method would not
        ' change which columns the style holds.
        Me.ResultsGrid.TableStyles.Add(tsListInsurance)

        ' colAddress is added second and takes index 1 in GridColumnStyles. The same rule holds
        ' for every later block: a column's index is its screen position minus one, so col8 is
        ' index 7 and col185 is index 184. Adding or removing a block shifts the index of every
        ' column after it by one.
        Dim colAddress As New DataGridTextBoxColumn
        ' In this method LookupTables2 is always called through GetText, and every other table is
        ' called through GetString.
        colAddress.MappingName = LookupTables2.GetText(393196675)
        ' This caption passes 393196767 to StringTable, and col40's caption passes the same number
        ' to LookupTables5. The two captions come from different tables, so they are independent
        ' lookups and need not read alike. The same holds for col13 and col42, which both use
        ' 393196766.
        colAddress.HeaderText = StringTable.GetString(393196767)
        ' colAddress covers pixels 120 to 245, which puts colCityState's left edge at 245.
        colAddress.Width = 125
        ' This NullText lookup is shared with col12 and with col112 and col118.
        colAddress.NullText = LookupTables2.GetText(393197357)
        colAddress.Alignment = HorizontalAlignment.Left
        colAddress.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colAddress)

        ' colCityState takes index 2 and covers pixels 245 to 370.
        Dim colCityState As New DataGridTextBoxColumn
        ' The number 393196754 also goes to LookupTables5 for col50's caption, to StringTable for
        ' col115's Format and to LookupTables2 for col132's MappingName. Each call reads its own
        ' table, so changing one of these entries does not carry over to the others.
        colCityState.MappingName = LookupTables3.GetString(393196754)
        ' Captions come from StringTables for this column and for col15, col23, col115 and col125.
        ' StringTables is the only table in this method called with numbers that begin 15775.
        colCityState.HeaderText = StringTables.GetString(1577520080)
        colCityState.Width = 125
        ' col14, col16, col24 and col120 use this same NullText lookup.
        colCityState.NullText = LookupTables3.GetString(393197369)
        colCityState.Alignment = HorizontalAlignment.Left
        colCityState.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colCityState)

        ' colZipCode takes index 3 and covers pixels 370 to 445.
        Dim colZipCode As New DataGridTextBoxColumn
        ' This MappingName uses 393196674, one below colAddress's 393196675 in the same table, yet
        ' colCityState sits between the two columns on screen. Lookup numbers say nothing about
        ' column order; only the order of the Add calls places a column.
        colZipCode.MappingName = LookupTables2.GetText(393196674)
        ' LookupTables5 393196770 gives this caption, and LookupTables2 393196770 gives col80's
        ' MappingName. They are separate tables, so the two strings are unrelated.
        colZipCode.HeaderText = LookupTables5.GetString(393196770)
        ' 75 pixels is the narrowest width in this method; col12 and col13 use it too. Together
        ' with colInsuranceCompanyName, colAddress and colCityState, the first four columns take
        ' 120 + 125 + 125 + 75 = 445 pixels, so most of the later columns are reached by scrolling
        ' sideways.
        colZipCode.Width = 75
        ' colFax, col8, col10, col105, col107, col109, col111 and col117 use this same NullText
        ' lookup.
        colZipCode.NullText = LookupTables4.GetString(393197363)
        colZipCode.Alignment = HorizontalAlignment.Left
        colZipCode.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colZipCode)

        ' colPhone takes index 4 and covers pixels 445 to 575. It is the first column to the right
        ' of the 445 pixels taken by the four columns before it.
        Dim colPhone As New DataGridTextBoxColumn
        ' Nine columns bind through LookupTables5: colPhone, colEmail, col9, col11, col20, col106,
        ' col108, col110 and col122. They are the same nine whose captions come from
        ' LookupTables3, and all nine use the LookupTables6 NullText entry that
        ' colInsuranceCompanyName also uses.
        colPhone.MappingName = LookupTables5.GetString(393196769)
        ' LookupTables3 393196753 gives this caption. The same number captions col52 through
        ' LookupTables5, binds col134 through LookupTables2 and binds col119 through StringTable.
        ' Sharing a number across tables does not make these lookups related.
        colPhone.HeaderText = LookupTables3.GetString(393196753)
        colPhone.Width = 130
        colPhone.NullText = LookupTables6.GetString(393197354)
        colPhone.Alignment = HorizontalAlignment.Left
        colPhone.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colPhone)

        ' colFax takes index 5 and covers pixels 575 to 705. Its MappingName is the first in this
        ' method to come from Lexicon; later, Lexicon also supplies the caption of most
        ' odd-numbered columns from col25 on.
        Dim colFax As New DataGridTextBoxColumn
        ' Nine columns bind through Lexicon: colFax, col8, col10, col12, col105, col107, col109,
        ' col111 and col117. All of them take their caption from LookupTables, and all but col12
        ' use the LookupTables4 NullText entry.
        colFax.MappingName = Lexicon.GetString(393196341)
        ' LookupTables 393196338 gives this caption, and LookupTables5 393196338 gives col116's
        ' caption. They are two tables, so the two captions change independently.
        colFax.HeaderText = LookupTables.GetString(393196338)
        colFax.Width = 130
        colFax.NullText = LookupTables4.GetString(393197363)
        colFax.Alignment = HorizontalAlignment.Left
        colFax.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colFax)

        ' From colPhone to col12 the columns alternate between two recipes. One takes MappingName
        ' from LookupTables5 and the caption from LookupTables3; the other takes MappingName from
        ' Lexicon and the caption from LookupTables. NullText alternates the same way between the
        ' LookupTables6 and LookupTables4 entries up to col11, and col12 switches to the
        ' LookupTables2 entry. colEmail takes index 6 and covers pixels 705 to 835.
        Dim colEmail As New DataGridTextBoxColumn
        ' LookupTables2 393196768 binds col84, a lookup separate from this LookupTables5 call.
        colEmail.MappingName = LookupTables5.GetString(393196768)
        ' The caption number 393196752 also feeds StringTable for col123's caption, LookupTables5
        ' for col54's caption and LookupTables2 for col136's MappingName. Each of those reads
        ' another table.
        colEmail.HeaderText = LookupTables3.GetString(393196752)
        colEmail.Width = 130
        colEmail.NullText = LookupTables6.GetString(393197354)
        colEmail.Alignment = HorizontalAlignment.Left
        colEmail.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(colEmail)

        ' col8 takes index 7 and covers pixels 835 to 965. From this block on, the number in a
        ' column's name is its screen position, counting colInsuranceCompanyName as position 1.
        Dim col8 As New DataGridTextBoxColumn
        ' Lexicon 393196340 binds this column. LookupTables gets the same number for col107's
        ' caption, and LookupTables5 gets it for col134's caption.
        col8.MappingName = Lexicon.GetString(393196340)
        col8.HeaderText = LookupTables.GetString(393196337)
        col8.Width = 130
        col8.NullText = LookupTables4.GetString(393197363)
        col8.Alignment = HorizontalAlignment.Left
        col8.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col8)

        ' col9 covers pixels 965 to 1155, and col10 covers 1155 to 1345.
        Dim col9 As New DataGridTextBoxColumn
        ' LookupTables5 393197241 is used nowhere else in this method, so changing that entry
        ' changes only this column's binding.
        col9.MappingName = LookupTables5.GetString(393197241)
        col9.HeaderText = LookupTables3.GetString(393196942)
        ' 190 pixels is the widest width used here. col10, col64 and col76 also use it.
        col9.Width = 190
        col9.NullText = LookupTables6.GetString(393197354)
        col9.Alignment = HorizontalAlignment.Left
        col9.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col9)

        Dim col10 As New DataGridTextBoxColumn
        ' Lexicon 393196331 binds col10. The same number is passed to LookupTables for col109's
        ' caption and to LookupTables5 for col136's caption.
        col10.MappingName = Lexicon.GetString(393196331)
        col10.HeaderText = LookupTables.GetString(393196336)
        col10.Width = 190
        col10.NullText = LookupTables4.GetString(393197363)
        col10.Alignment = HorizontalAlignment.Left
        col10.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col10)

        ' col11 takes index 10 and covers pixels 1345 to 1475. It is the last column to use the
        ' LookupTables6 NullText entry until col20.
        Dim col11 As New DataGridTextBoxColumn
        col11.MappingName = LookupTables5.GetString(393196686)
        col11.HeaderText = LookupTables3.GetString(393196759)
        col11.Width = 130
        col11.NullText = LookupTables6.GetString(393197354)
        col11.Alignment = HorizontalAlignment.Left
        col11.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col11)

        ' col12 and col13 are 75 pixels each, covering 1475 to 1550 and 1550 to 1625.
        Dim col12 As New DataGridTextBoxColumn
        ' Lexicon 393196330 binds col12. The same number gives col111's caption through
        ' LookupTables and col138's caption through LookupTables5.
        col12.MappingName = Lexicon.GetString(393196330)
        col12.HeaderText = LookupTables.GetString(393196343)
        col12.Width = 75
        col12.NullText = LookupTables2.GetText(393197357)
        col12.Alignment = HorizontalAlignment.Left
        col12.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col12)

        Dim col13 As New DataGridTextBoxColumn
        ' Here LookupTables gives a MappingName rather than a caption for the first time; col21
        ' and col123 are the only other columns it binds.
        col13.MappingName = LookupTables.GetString(393197233)
        col13.HeaderText = StringTable.GetString(393196766)
        col13.Width = 75
        ' col22, col114 and col124 use this same NullText lookup.
        col13.NullText = LookupTables5.GetString(393197341)
        col13.Alignment = HorizontalAlignment.Left
        col13.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col13)

        ' col14 is the only 110-pixel column in this method and covers pixels 1625 to 1735.
        Dim col14 As New DataGridTextBoxColumn
        ' StringTable 393196765 gives this binding. The same number goes to LookupTables5 for
        ' col44's caption and to LookupTables2 for col120's caption.
        col14.MappingName = StringTable.GetString(393196765)
        ' LookupTables4 393196346 gives this caption, and LookupTables5 393196346 gives col98's
        ' caption: two tables, two independent strings.
        col14.HeaderText = LookupTables4.GetString(393196346)
        col14.Width = 110
        col14.NullText = LookupTables3.GetString(393197369)
        col14.Alignment = HorizontalAlignment.Left
        col14.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col14)

        ' col15 covers pixels 1735 to 1865. col15, col23, col115 and col125 share one recipe:
        ' MappingName from LookupTables4, caption from StringTables and the LookupTables NullText
        ' entry.
        Dim col15 As New DataGridTextBoxColumn
        ' LookupTables4 393196345 binds this column, and LookupTables5 with the same number gives
        ' col100's caption.
        col15.MappingName = LookupTables4.GetString(393196345)
        col15.HeaderText = StringTables.GetString(1577520081)
        col15.Width = 130
        ' col23 and col125 use this same NullText lookup, and col115 repeats it as well.
        col15.NullText = LookupTables.GetString(393197369)
        col15.Alignment = HorizontalAlignment.Left
        col15.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col15)

        ' col16 takes index 15, covers pixels 1865 to 1995 and is the first column with a Format.
        Dim col16 As New DataGridTextBoxColumn
        ' LookupTables6 393196548 is not used elsewhere here, so only this column's binding
        ' depends on it.
        col16.MappingName = LookupTables6.GetString(393196548)
        ' col16, col24 and col120 are the only columns captioned through LookupTables2. All three
        ' bind through LookupTables6 and share the same NullText and Format entries.
        col16.HeaderText = LookupTables2.GetText(393196673)
        col16.Width = 130
        col16.NullText = LookupTables3.GetString(393197369)
        ' Format is applied only to values that implement IFormattable, such as numbers and dates;
        ' a string field is shown as it is. Format is not applied to NullText. col24 and col120
        ' use this same Format lookup, so changing that entry reformats all three columns.
        col16.Format = LookupTables7.GetString(393196773)
        ' Left alignment is used even for the formatted columns, so formatted values line up on
        ' their first character rather than on their last digit.
        col16.Alignment = HorizontalAlignment.Left
        col16.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col16)

        ' col17 is 170 pixels wide and covers pixels 1995 to 2165; col81 is the only other
        ' 170-pixel column.
        Dim col17 As New DataGridTextBoxColumn
        ' col17 uses the recipe that the odd columns from col25 repeat: MappingName from
        ' StringTables, caption from Lexicon and the StringTable NullText entry. col18 uses the
        ' matching even recipe of LookupTables2, LookupTables5 and the LookupTables7 entry.
        col17.MappingName = StringTables.GetString(1577520082)
        ' Lexicon 393196329 captions col17. The same number goes to LookupTables for col117's
        ' caption and to LookupTables5 for col140's caption.
        col17.HeaderText = Lexicon.GetString(393196329)
        col17.Width = 170
        ' This NullText call uses the same number as the LookupTables4 calls on colZipCode and
        ' col8, but it reads a different table. It is a separate lookup and need not return the
        ' same text.
        col17.NullText = StringTable.GetString(393197363)
        col17.Alignment = HorizontalAlignment.Left
        col17.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col17)

        ' col18 covers pixels 2165 to 2295. No other call in this method passes 393196672 to
        ' LookupTables2.
        Dim col18 As New DataGridTextBoxColumn
        col18.MappingName = LookupTables2.GetText(393196672)
        ' LookupTables5 393196775 gives this caption, and LookupTables2 393196775 gives col88's
        ' MappingName; these are separate lookups.
        col18.HeaderText = LookupTables5.GetString(393196775)
        col18.Width = 130
        ' The number 393197369 goes to three tables for NullText: LookupTables3 for the
        ' colCityState group, LookupTables for the col15 group and LookupTables7 here. Only the
        ' LookupTables7 calls form a large group: col18, col116 and every even column from col26
        ' to col104 and from col126 to col184, 72 columns in all.
        col18.NullText = LookupTables7.GetString(393197369)
        col18.Alignment = HorizontalAlignment.Left
        col18.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col18)

        ' col19 takes index 18 and covers pixels 2295 to 2425.
        Dim col19 As New DataGridTextBoxColumn
        col19.MappingName = StringTables.GetString(1577520083)
        col19.HeaderText = Lexicon.GetString(393196328)
        col19.Width = 130
        ' The StringTable NullText entry is the most shared one in this method. col17, col19,
        ' col121 and every odd column from col25 to col103 and from col127 to col185 read it, 73
        ' columns in all. Together with the 72 LookupTables7 columns, these two entries set the
        ' empty-field text of 145 of the 185 columns.
        col19.NullText = StringTable.GetString(393197363)
        ' col121 uses this same Format lookup, so both columns change together.
        col19.Format = LookupTables4.GetString(393196344)
        col19.Alignment = HorizontalAlignment.Left
        col19.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col19)

        ' col20 covers pixels 2425 to 2555.
        Dim col20 As New DataGridTextBoxColumn
        col20.MappingName = LookupTables5.GetString(393196652)
        col20.HeaderText = LookupTables3.GetString(393197283)
        col20.Width = 130
        col20.NullText = LookupTables6.GetString(393197354)
        ' col122 uses the same Format lookup and the same NullText lookup as this column.
        col20.Format = LookupTables2.GetText(393196679)
        col20.Alignment = HorizontalAlignment.Left
        col20.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col20)

        ' col21 is 160 pixels wide and covers pixels 2555 to 2715.
        Dim col21 As New DataGridTextBoxColumn
        ' LookupTables 393196342 binds this column, and LookupTables5 393196342 gives col130's
        ' caption.
        col21.MappingName = LookupTables.GetString(393196342)
        ' StringTable 393196764 captions this column, and LookupTables2 393196764 binds col126.
        ' The tables are separate, so the two strings are unrelated.
        col21.HeaderText = StringTable.GetString(393196764)
        col21.Width = 160
        ' col123 repeats both this NullText lookup and the Format lookup on the next line.
        ' Changing either entry affects both columns.
        col21.NullText = StringTables.GetString(1577521140)
        ' Lexicon 393196335 is the Format here and in col123. LookupTables 393196335 is col123's
        ' MappingName, and LookupTables5 393196335 is col144's caption. Only the two Lexicon calls
        ' are the same lookup.
        col21.Format = Lexicon.GetString(393196335)
        col21.Alignment = HorizontalAlignment.Left
        col21.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col21)

        ' col22 covers pixels 2715 to 2845.
        Dim col22 As New DataGridTextBoxColumn
        ' col22, col114 and col124 are the only columns that bind through LookupTables7 and
        ' caption through LookupTables6. They also share NullText and Format entries, so they
        ' differ only in binding, caption and width.
        col22.MappingName = LookupTables7.GetString(393196772)
        col22.HeaderText = LookupTables6.GetString(393196864)
        col22.Width = 130
        col22.NullText = LookupTables5.GetString(393197341)
        ' col114 and col124 use this same Format lookup, and also this NullText lookup.
        col22.Format = LookupTables3.GetString(393196758)
        col22.Alignment = HorizontalAlignment.Left
        col22.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col22)

        ' col23 covers pixels 2845 to 2975.
        Dim col23 As New DataGridTextBoxColumn
        ' LookupTables4 393196351 binds this column, and LookupTables5 393196351 gives col104's
        ' caption.
        col23.MappingName = LookupTables4.GetString(393196351)
        col23.HeaderText = StringTables.GetString(1577520092)
        col23.Width = 130
        col23.NullText = LookupTables.GetString(393197369)
        col23.Alignment = HorizontalAlignment.Left
        col23.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col23)

        ' col24 takes index 23 and covers pixels 2975 to 3105. It is the last column before the
        ' long alternating run and repeats col16's NullText and Format exactly.
        Dim col24 As New DataGridTextBoxColumn
        col24.MappingName = LookupTables6.GetString(393196692)
        col24.HeaderText = LookupTables2.GetText(393196678)
        col24.Width = 130
        col24.NullText = LookupTables3.GetString(393197369)
        col24.Format = LookupTables7.GetString(393196773)
        col24.Alignment = HorizontalAlignment.Left
        col24.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col24)

        ' From here through col104, and again from col126 through col185, the columns come in
        ' pairs. An odd-numbered column takes MappingName from StringTables, HeaderText from
        ' Lexicon and NullText from StringTable.GetString(393197363). An even-numbered column
        ' takes them from LookupTables2.GetText, LookupTables5 and
        ' LookupTables7.GetString(393197369). Each of those two NullText lookups is shared by
        ' every column of its kind, so one change alters dozens of columns.
        Dim col25 As New DataGridTextBoxColumn
        ' col25 covers pixels 3105 to 3235. Up to col104 most columns are 130, 140 or 160 pixels
        ' wide. The exceptions are col64 and col76 at 190, col79 and col86 at 150, col81 at 170
        ' and col98 at 175.
        col25.MappingName = StringTables.GetString(1577520093)
        col25.HeaderText = Lexicon.GetString(393196334)
        col25.Width = 130
        col25.NullText = StringTable.GetString(393197363)
        col25.Alignment = HorizontalAlignment.Left
        col25.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col25)

        ' col26 covers pixels 3235 to 3365, and col27 covers 3365 to 3495.
        Dim col26 As New DataGridTextBoxColumn
        col26.MappingName = LookupTables2.GetText(393196677)
        col26.HeaderText = LookupTables5.GetString(393196774)
        col26.Width = 130
        col26.NullText = LookupTables7.GetString(393197369)
        col26.Alignment = HorizontalAlignment.Left
        col26.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col26)

        Dim col27 As New DataGridTextBoxColumn
        col27.MappingName = StringTables.GetString(1577520094)
        col27.HeaderText = Lexicon.GetString(393196333)
        col27.Width = 130
        col27.NullText = StringTable.GetString(393197363)
        col27.Alignment = HorizontalAlignment.Left
        col27.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col27)

        ' col28 is 160 pixels wide, unlike its 130-pixel neighbours, and covers pixels 3495 to
        ' 3655.
        Dim col28 As New DataGridTextBoxColumn
        col28.MappingName = LookupTables2.GetText(393196676)
        ' This header call uses the number that the Format lookups of col16, col24 and col120 pass
        ' to LookupTables7. It reads LookupTables5, a different table, so the header and that
        ' format are separate lookups.
        col28.HeaderText = LookupTables5.GetString(393196773)
        col28.Width = 160
        col28.NullText = LookupTables7.GetString(393197369)
        col28.Alignment = HorizontalAlignment.Left
        col28.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col28)

        Dim col29 As New DataGridTextBoxColumn
        col29.MappingName = StringTables.GetString(1577520095)
        col29.HeaderText = Lexicon.GetString(393196332)
        col29.Width = 130
        col29.NullText = StringTable.GetString(393197363)
        col29.Alignment = HorizontalAlignment.Left
        col29.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col29)

        Dim col30 As New DataGridTextBoxColumn
        col30.MappingName = LookupTables2.GetText(393196795)
        col30.HeaderText = LookupTables5.GetString(393196772)
        col30.Width = 130
        col30.NullText = LookupTables7.GetString(393197369)
        col30.Alignment = HorizontalAlignment.Left
        col30.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col30)

        Dim col31 As New DataGridTextBoxColumn
        ' To find the block for a given caption or binding, search for the exact pair of table and
        ' number, because the numbers in this run are not in column order. For example, col29
        ' reads StringTables 1577520095 and col31 reads 1577520088.
        col31.MappingName = StringTables.GetString(1577520088)
        col31.HeaderText = Lexicon.GetString(393196323)
        col31.Width = 130
        col31.NullText = StringTable.GetString(393197363)
        col31.Alignment = HorizontalAlignment.Left
        col31.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col31)

        ' col32 and col33 are both 160 pixels wide, covering pixels 4045 to 4205 and 4205 to 4365.
        Dim col32 As New DataGridTextBoxColumn
        col32.MappingName = LookupTables2.GetText(393196794)
        col32.HeaderText = LookupTables5.GetString(393196763)
        col32.Width = 160
        col32.NullText = LookupTables7.GetString(393197369)
        col32.Alignment = HorizontalAlignment.Left
        col32.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col32)

        Dim col33 As New DataGridTextBoxColumn
        col33.MappingName = StringTables.GetString(1577520089)
        col33.HeaderText = Lexicon.GetString(393196322)
        col33.Width = 160
        col33.NullText = StringTable.GetString(393197363)
        col33.Alignment = HorizontalAlignment.Left
        col33.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col33)

        ' col34 through col36 are 140 pixels each and together cover pixels 4365 to 4785.
        Dim col34 As New DataGridTextBoxColumn
        col34.MappingName = LookupTables2.GetText(393196793)
        col34.HeaderText = LookupTables5.GetString(393196762)
        col34.Width = 140
        col34.NullText = LookupTables7.GetString(393197369)
        col34.Alignment = HorizontalAlignment.Left
        col34.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col34)

        Dim col35 As New DataGridTextBoxColumn
        col35.MappingName = StringTables.GetString(1577520090)
        col35.HeaderText = Lexicon.GetString(393196321)
        col35.Width = 140
        col35.NullText = StringTable.GetString(393197363)
        col35.Alignment = HorizontalAlignment.Left
        col35.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col35)

        Dim col36 As New DataGridTextBoxColumn
        col36.MappingName = LookupTables2.GetText(393196792)
        col36.HeaderText = LookupTables5.GetString(393196761)
        col36.Width = 140
        col36.NullText = LookupTables7.GetString(393197369)
        col36.Alignment = HorizontalAlignment.Left
        col36.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col36)

        ' col37 and col38 go back to 130 pixels, covering pixels 4785 to 4915 and 4915 to 5045.
        Dim col37 As New DataGridTextBoxColumn
        col37.MappingName = StringTables.GetString(1577520091)
        col37.HeaderText = Lexicon.GetString(393196320)
        col37.Width = 130
        col37.NullText = StringTable.GetString(393197363)
        col37.Alignment = HorizontalAlignment.Left
        col37.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col37)

        Dim col38 As New DataGridTextBoxColumn
        col38.MappingName = LookupTables2.GetText(393196799)
        col38.HeaderText = LookupTables5.GetString(393196760)
        col38.Width = 130
        col38.NullText = LookupTables7.GetString(393197369)
        col38.Alignment = HorizontalAlignment.Left
        col38.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col38)

        ' col39 through col45 are seven 140-pixel columns covering pixels 5045 to 6025.
        Dim col39 As New DataGridTextBoxColumn
        col39.MappingName = StringTables.GetString(1577520068)
        col39.HeaderText = Lexicon.GetString(393196327)
        col39.Width = 140
        col39.NullText = StringTable.GetString(393197363)
        col39.Alignment = HorizontalAlignment.Left
        col39.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col39)

        Dim col40 As New DataGridTextBoxColumn
        col40.MappingName = LookupTables2.GetText(393196798)
        col40.HeaderText = LookupTables5.GetString(393196767)
        col40.Width = 140
        col40.NullText = LookupTables7.GetString(393197369)
        col40.Alignment = HorizontalAlignment.Left
        col40.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col40)

        Dim col41 As New DataGridTextBoxColumn
        col41.MappingName = StringTables.GetString(1577520069)
        col41.HeaderText = Lexicon.GetString(393196326)
        col41.Width = 140
        col41.NullText = StringTable.GetString(393197363)
        col41.Alignment = HorizontalAlignment.Left
        col41.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col41)

        Dim col42 As New DataGridTextBoxColumn
        col42.MappingName = LookupTables2.GetText(393196797)
        col42.HeaderText = LookupTables5.GetString(393196766)
        col42.Width = 140
        col42.NullText = LookupTables7.GetString(393197369)
        col42.Alignment = HorizontalAlignment.Left
        col42.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col42)

        Dim col43 As New DataGridTextBoxColumn
        col43.MappingName = StringTables.GetString(1577520070)
        col43.HeaderText = Lexicon.GetString(393196325)
        col43.Width = 140
        col43.NullText = StringTable.GetString(393197363)
        col43.Alignment = HorizontalAlignment.Left
        col43.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col43)

        Dim col44 As New DataGridTextBoxColumn
        col44.MappingName = LookupTables2.GetText(393196796)
        col44.HeaderText = LookupTables5.GetString(393196765)
        col44.Width = 140
        col44.NullText = LookupTables7.GetString(393197369)
        col44.Alignment = HorizontalAlignment.Left
        col44.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col44)

        Dim col45 As New DataGridTextBoxColumn
        col45.MappingName = StringTables.GetString(1577520071)
        col45.HeaderText = Lexicon.GetString(393196324)
        col45.Width = 140
        col45.NullText = StringTable.GetString(393197363)
        col45.Alignment = HorizontalAlignment.Left
        col45.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col45)

        ' col46 starts a run of eighteen 160-pixel columns, col46 to col63, covering pixels 6025
        ' to 8905.
        Dim col46 As New DataGridTextBoxColumn
        col46.MappingName = LookupTables2.GetText(393196787)
        col46.HeaderText = LookupTables5.GetString(393196764)
        col46.Width = 160
        col46.NullText = LookupTables7.GetString(393197369)
        col46.Alignment = HorizontalAlignment.Left
        col46.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col46)

        Dim col47 As New DataGridTextBoxColumn
        col47.MappingName = StringTables.GetString(1577520064)
        col47.HeaderText = Lexicon.GetString(393196315)
        col47.Width = 160
        col47.NullText = StringTable.GetString(393197363)
        col47.Alignment = HorizontalAlignment.Left
        col47.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col47)

        Dim col48 As New DataGridTextBoxColumn
        col48.MappingName = LookupTables2.GetText(393196786)
        col48.HeaderText = LookupTables5.GetString(393196755)
        col48.Width = 160
        col48.NullText = LookupTables7.GetString(393197369)
        col48.Alignment = HorizontalAlignment.Left
        col48.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col48)

        Dim col49 As New DataGridTextBoxColumn
        col49.MappingName = StringTables.GetString(1577520065)
        col49.HeaderText = Lexicon.GetString(393196314)
        col49.Width = 160
        col49.NullText = StringTable.GetString(393197363)
        col49.Alignment = HorizontalAlignment.Left
        col49.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col49)

        Dim col50 As New DataGridTextBoxColumn
        col50.MappingName = LookupTables2.GetText(393196785)
        col50.HeaderText = LookupTables5.GetString(393196754)
        col50.Width = 160
        col50.NullText = LookupTables7.GetString(393197369)
        col50.Alignment = HorizontalAlignment.Left
        col50.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col50)

        Dim col51 As New DataGridTextBoxColumn
        col51.MappingName = StringTables.GetString(1577520066)
        col51.HeaderText = Lexicon.GetString(393196313)
        col51.Width = 160
        col51.NullText = StringTable.GetString(393197363)
        col51.Alignment = HorizontalAlignment.Left
        col51.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col51)

        ' col52 takes index 51 and starts at pixel 6985.
        Dim col52 As New DataGridTextBoxColumn
        col52.MappingName = LookupTables2.GetText(393196784)
        col52.HeaderText = LookupTables5.GetString(393196753)
        col52.Width = 160
        col52.NullText = LookupTables7.GetString(393197369)
        col52.Alignment = HorizontalAlignment.Left
        col52.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col52)

        Dim col53 As New DataGridTextBoxColumn
        col53.MappingName = StringTables.GetString(1577520067)
        col53.HeaderText = Lexicon.GetString(393196312)
        col53.Width = 160
        col53.NullText = StringTable.GetString(393197363)
        col53.Alignment = HorizontalAlignment.Left
        col53.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col53)

        Dim col54 As New DataGridTextBoxColumn
        col54.MappingName = LookupTables2.GetText(393196791)
        col54.HeaderText = LookupTables5.GetString(393196752)
        col54.Width = 160
        col54.NullText = LookupTables7.GetString(393197369)
        col54.Alignment = HorizontalAlignment.Left
        col54.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col54)

        ' col55 takes index 54 and covers pixels 7465 to 7625.
        Dim col55 As New DataGridTextBoxColumn
        col55.MappingName = StringTables.GetString(1577520076)
        col55.HeaderText = Lexicon.GetString(393196319)
        col55.Width = 160
        col55.NullText = StringTable.GetString(393197363)
        col55.Alignment = HorizontalAlignment.Left
        col55.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col55)

        Dim col56 As New DataGridTextBoxColumn
        col56.MappingName = LookupTables2.GetText(393196790)
        col56.HeaderText = LookupTables5.GetString(393196759)
        col56.Width = 160
        col56.NullText = LookupTables7.GetString(393197369)
        col56.Alignment = HorizontalAlignment.Left
        col56.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col56)

        Dim col57 As New DataGridTextBoxColumn
        col57.MappingName = StringTables.GetString(1577520077)
        col57.HeaderText = Lexicon.GetString(393196318)
        col57.Width = 160
        col57.NullText = StringTable.GetString(393197363)
        col57.Alignment = HorizontalAlignment.Left
        col57.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col57)

        Dim col58 As New DataGridTextBoxColumn
        col58.MappingName = LookupTables2.GetText(393196789)
        col58.HeaderText = LookupTables5.GetString(393196758)
        col58.Width = 160
        col58.NullText = LookupTables7.GetString(393197369)
        col58.Alignment = HorizontalAlignment.Left
        col58.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col58)

        Dim col59 As New DataGridTextBoxColumn
        col59.MappingName = StringTables.GetString(1577520078)
        col59.HeaderText = Lexicon.GetString(393196317)
        col59.Width = 160
        col59.NullText = StringTable.GetString(393197363)
        col59.Alignment = HorizontalAlignment.Left
        col59.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col59)

        Dim col60 As New DataGridTextBoxColumn
        col60.MappingName = LookupTables2.GetText(393196788)
        col60.HeaderText = LookupTables5.GetString(393196757)
        col60.Width = 160
        col60.NullText = LookupTables7.GetString(393197369)
        col60.Alignment = HorizontalAlignment.Left
        col60.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col60)

        Dim col61 As New DataGridTextBoxColumn
        col61.MappingName = StringTables.GetString(1577520079)
        col61.HeaderText = Lexicon.GetString(393196316)
        col61.Width = 160
        col61.NullText = StringTable.GetString(393197363)
        col61.Alignment = HorizontalAlignment.Left
        col61.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col61)

        Dim col62 As New DataGridTextBoxColumn
        col62.MappingName = LookupTables2.GetText(393196779)
        col62.HeaderText = LookupTables5.GetString(393196756)
        col62.Width = 160
        col62.NullText = LookupTables7.GetString(393197369)
        col62.Alignment = HorizontalAlignment.Left
        col62.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col62)

        Dim col63 As New DataGridTextBoxColumn
        col63.MappingName = StringTables.GetString(1577520072)
        col63.HeaderText = Lexicon.GetString(393196307)
        col63.Width = 160
        col63.NullText = StringTable.GetString(393197363)
        col63.Alignment = HorizontalAlignment.Left
        col63.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col63)

        ' col64 is 190 pixels wide and covers pixels 8905 to 9095. After col10, only col64 and
        ' col76 are this wide.
        Dim col64 As New DataGridTextBoxColumn
        col64.MappingName = LookupTables2.GetText(393196778)
        col64.HeaderText = LookupTables5.GetString(393196747)
        col64.Width = 190
        col64.NullText = LookupTables7.GetString(393197369)
        col64.Alignment = HorizontalAlignment.Left
        col64.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col64)

        ' col65 through col74 are ten 140-pixel columns covering pixels 9095 to 10495.
        Dim col65 As New DataGridTextBoxColumn
        col65.MappingName = StringTables.GetString(1577520073)
        col65.HeaderText = Lexicon.GetString(393196306)
        col65.Width = 140
        col65.NullText = StringTable.GetString(393197363)
        col65.Alignment = HorizontalAlignment.Left
        col65.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col65)

        Dim col66 As New DataGridTextBoxColumn
        col66.MappingName = LookupTables2.GetText(393196777)
        col66.HeaderText = LookupTables5.GetString(393196746)
        col66.Width = 140
        col66.NullText = LookupTables7.GetString(393197369)
        col66.Alignment = HorizontalAlignment.Left
        col66.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col66)

        Dim col67 As New DataGridTextBoxColumn
        col67.MappingName = StringTables.GetString(1577520074)
        col67.HeaderText = Lexicon.GetString(393196305)
        col67.Width = 140
        col67.NullText = StringTable.GetString(393197363)
        col67.Alignment = HorizontalAlignment.Left
        col67.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col67)

        Dim col68 As New DataGridTextBoxColumn
        col68.MappingName = LookupTables2.GetText(393196776)
        col68.HeaderText = LookupTables5.GetString(393196745)
        col68.Width = 140
        col68.NullText = LookupTables7.GetString(393197369)
        col68.Alignment = HorizontalAlignment.Left
        col68.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col68)

        Dim col69 As New DataGridTextBoxColumn
        col69.MappingName = StringTables.GetString(1577520075)
        col69.HeaderText = Lexicon.GetString(393196304)
        col69.Width = 140
        col69.NullText = StringTable.GetString(393197363)
        col69.Alignment = HorizontalAlignment.Left
        col69.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col69)

        Dim col70 As New DataGridTextBoxColumn
        col70.MappingName = LookupTables2.GetText(393196783)
        col70.HeaderText = LookupTables5.GetString(393196744)
        col70.Width = 140
        col70.NullText = LookupTables7.GetString(393197369)
        col70.Alignment = HorizontalAlignment.Left
        col70.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col70)

        Dim col71 As New DataGridTextBoxColumn
        col71.MappingName = StringTables.GetString(1577520116)
        col71.HeaderText = Lexicon.GetString(393196311)
        col71.Width = 140
        col71.NullText = StringTable.GetString(393197363)
        col71.Alignment = HorizontalAlignment.Left
        col71.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col71)

        Dim col72 As New DataGridTextBoxColumn
        col72.MappingName = LookupTables2.GetText(393196782)
        col72.HeaderText = LookupTables5.GetString(393196751)
        col72.Width = 140
        col72.NullText = LookupTables7.GetString(393197369)
        col72.Alignment = HorizontalAlignment.Left
        col72.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col72)

        Dim col73 As New DataGridTextBoxColumn
        col73.MappingName = StringTables.GetString(1577520117)
        col73.HeaderText = Lexicon.GetString(393196310)
        col73.Width = 140
        col73.NullText = StringTable.GetString(393197363)
        col73.Alignment = HorizontalAlignment.Left
        col73.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col73)

        Dim col74 As New DataGridTextBoxColumn
        col74.MappingName = LookupTables2.GetText(393196781)
        col74.HeaderText = LookupTables5.GetString(393196750)
        col74.Width = 140
        col74.NullText = LookupTables7.GetString(393197369)
        col74.Alignment = HorizontalAlignment.Left
        col74.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col74)

        ' col75 is 160 pixels wide and covers pixels 10495 to 10655. col76 follows at 190 pixels,
        ' from 10655 to 10845.
        Dim col75 As New DataGridTextBoxColumn
        col75.MappingName = StringTables.GetString(1577520118)
        col75.HeaderText = Lexicon.GetString(393196309)
        col75.Width = 160
        col75.NullText = StringTable.GetString(393197363)
        col75.Alignment = HorizontalAlignment.Left
        col75.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col75)

        Dim col76 As New DataGridTextBoxColumn
        col76.MappingName = LookupTables2.GetText(393196780)
        col76.HeaderText = LookupTables5.GetString(393196749)
        col76.Width = 190
        col76.NullText = LookupTables7.GetString(393197369)
        col76.Alignment = HorizontalAlignment.Left
        col76.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col76)

        Dim col77 As New DataGridTextBoxColumn
        col77.MappingName = StringTables.GetString(1577520119)
        col77.HeaderText = Lexicon.GetString(393196308)
        col77.Width = 140
        col77.NullText = StringTable.GetString(393197363)
        col77.Alignment = HorizontalAlignment.Left
        col77.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col77)

        Dim col78 As New DataGridTextBoxColumn
        col78.MappingName = LookupTables2.GetText(393196771)
        col78.HeaderText = LookupTables5.GetString(393196748)
        col78.Width = 140
        col78.NullText = LookupTables7.GetString(393197369)
        col78.Alignment = HorizontalAlignment.Left
        col78.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col78)

        ' col79 is 150 pixels wide and covers pixels 11125 to 11275.
        Dim col79 As New DataGridTextBoxColumn
        col79.MappingName = StringTables.GetString(1577520112)
        col79.HeaderText = Lexicon.GetString(393196299)
        col79.Width = 150
        col79.NullText = StringTable.GetString(393197363)
        col79.Alignment = HorizontalAlignment.Left
        col79.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col79)

        Dim col80 As New DataGridTextBoxColumn
        col80.MappingName = LookupTables2.GetText(393196770)
        col80.HeaderText = LookupTables5.GetString(393196739)
        col80.Width = 140
        col80.NullText = LookupTables7.GetString(393197369)
        col80.Alignment = HorizontalAlignment.Left
        col80.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col80)

        ' col81 covers pixels 11415 to 11585.
        Dim col81 As New DataGridTextBoxColumn
        col81.MappingName = StringTables.GetString(1577520113)
        col81.HeaderText = Lexicon.GetString(393196298)
        col81.Width = 170
        col81.NullText = StringTable.GetString(393197363)
        col81.Alignment = HorizontalAlignment.Left
        col81.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col81)

        Dim col82 As New DataGridTextBoxColumn
        col82.MappingName = LookupTables2.GetText(393196769)
        col82.HeaderText = LookupTables5.GetString(393196738)
        col82.Width = 140
        col82.NullText = LookupTables7.GetString(393197369)
        col82.Alignment = HorizontalAlignment.Left
        col82.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col82)

        Dim col83 As New DataGridTextBoxColumn
        col83.MappingName = StringTables.GetString(1577520114)
        col83.HeaderText = Lexicon.GetString(393196297)
        col83.Width = 140
        col83.NullText = StringTable.GetString(393197363)
        col83.Alignment = HorizontalAlignment.Left
        col83.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col83)

        Dim col84 As New DataGridTextBoxColumn
        col84.MappingName = LookupTables2.GetText(393196768)
        col84.HeaderText = LookupTables5.GetString(393196737)
        col84.Width = 140
        col84.NullText = LookupTables7.GetString(393197369)
        col84.Alignment = HorizontalAlignment.Left
        col84.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col84)

        Dim col85 As New DataGridTextBoxColumn
        col85.MappingName = StringTables.GetString(1577520236)
        col85.HeaderText = Lexicon.GetString(393196296)
        col85.Width = 140
        col85.NullText = StringTable.GetString(393197363)
        col85.Alignment = HorizontalAlignment.Left
        col85.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col85)

        ' col86 is 150 pixels wide and covers pixels 12145 to 12295.
        Dim col86 As New DataGridTextBoxColumn
        col86.MappingName = LookupTables2.GetText(393196651)
        col86.HeaderText = LookupTables5.GetString(393196736)
        col86.Width = 150
        col86.NullText = LookupTables7.GetString(393197369)
        col86.Alignment = HorizontalAlignment.Left
        col86.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col86)

        Dim col87 As New DataGridTextBoxColumn
        col87.MappingName = StringTables.GetString(1577520237)
        col87.HeaderText = Lexicon.GetString(393196303)
        col87.Width = 160
        col87.NullText = StringTable.GetString(393197363)
        col87.Alignment = HorizontalAlignment.Left
        col87.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col87)

        Dim col88 As New DataGridTextBoxColumn
        col88.MappingName = LookupTables2.GetText(393196775)
        col88.HeaderText = LookupTables5.GetString(393196743)
        col88.Width = 160
        col88.NullText = LookupTables7.GetString(393197369)
        col88.Alignment = HorizontalAlignment.Left
        col88.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col88)

        ' col89 ends at pixel 12775. col90 through col94 are five 140-pixel columns that reach
        ' pixel 13475.
        Dim col89 As New DataGridTextBoxColumn
        col89.MappingName = StringTables.GetString(1577520115)
        col89.HeaderText = Lexicon.GetString(393196302)
        col89.Width = 160
        col89.NullText = StringTable.GetString(393197363)
        col89.Alignment = HorizontalAlignment.Left
        col89.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col89)

        Dim col90 As New DataGridTextBoxColumn
        col90.MappingName = LookupTables2.GetText(393196774)
        col90.HeaderText = LookupTables5.GetString(393196742)
        col90.Width = 140
        col90.NullText = LookupTables7.GetString(393197369)
        col90.Alignment = HorizontalAlignment.Left
        col90.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col90)

        Dim col91 As New DataGridTextBoxColumn
        col91.MappingName = StringTables.GetString(1577520124)
        col91.HeaderText = Lexicon.GetString(393196301)
        col91.Width = 140
        col91.NullText = StringTable.GetString(393197363)
        col91.Alignment = HorizontalAlignment.Left
        col91.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col91)

        Dim col92 As New DataGridTextBoxColumn
        ' LookupTables2 393196773 binds col92. LookupTables7 393196773 is the Format of col16,
        ' col24 and col120, and LookupTables5 393196773 captions col28. These are three tables,
        ' and none of those lookups follows a change to another.
        col92.MappingName = LookupTables2.GetText(393196773)
        col92.HeaderText = LookupTables5.GetString(393196741)
        col92.Width = 140
        col92.NullText = LookupTables7.GetString(393197369)
        col92.Alignment = HorizontalAlignment.Left
        col92.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col92)

        Dim col93 As New DataGridTextBoxColumn
        col93.MappingName = StringTables.GetString(1577520125)
        col93.HeaderText = Lexicon.GetString(393196300)
        col93.Width = 140
        col93.NullText = StringTable.GetString(393197363)
        col93.Alignment = HorizontalAlignment.Left
        col93.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col93)

        Dim col94 As New DataGridTextBoxColumn
        col94.MappingName = LookupTables2.GetText(393196772)
        col94.HeaderText = LookupTables5.GetString(393196740)
        col94.Width = 140
        col94.NullText = LookupTables7.GetString(393197369)
        col94.Alignment = HorizontalAlignment.Left
        col94.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col94)

        ' col95 takes index 94 and covers pixels 13475 to 13635.
        Dim col95 As New DataGridTextBoxColumn
        col95.MappingName = StringTables.GetString(1577520190)
        col95.HeaderText = Lexicon.GetString(393196291)
        col95.Width = 160
        col95.NullText = StringTable.GetString(393197363)
        col95.Alignment = HorizontalAlignment.Left
        col95.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col95)

        Dim col96 As New DataGridTextBoxColumn
        col96.MappingName = LookupTables2.GetText(393196763)
        col96.HeaderText = LookupTables5.GetString(393196347)
        col96.Width = 140
        col96.NullText = LookupTables7.GetString(393197369)
        col96.Alignment = HorizontalAlignment.Left
        col96.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col96)

        Dim col97 As New DataGridTextBoxColumn
        col97.MappingName = StringTables.GetString(1577520126)
        col97.HeaderText = Lexicon.GetString(393196290)
        col97.Width = 160
        col97.NullText = StringTable.GetString(393197363)
        col97.Alignment = HorizontalAlignment.Left
        col97.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col97)

        ' col98 is the only 175-pixel column in this method and covers pixels 13935 to 14110.
        Dim col98 As New DataGridTextBoxColumn
        col98.MappingName = LookupTables2.GetText(393196762)
        col98.HeaderText = LookupTables5.GetString(393196346)
        col98.Width = 175
        col98.NullText = LookupTables7.GetString(393197369)
        col98.Alignment = HorizontalAlignment.Left
        col98.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col98)

        Dim col99 As New DataGridTextBoxColumn
        col99.MappingName = StringTables.GetString(1577520127)
        col99.HeaderText = Lexicon.GetString(393196289)
        col99.Width = 160
        col99.NullText = StringTable.GetString(393197363)
        col99.Alignment = HorizontalAlignment.Left
        col99.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col99)

        Dim col100 As New DataGridTextBoxColumn
        col100.MappingName = LookupTables2.GetText(393196761)
        col100.HeaderText = LookupTables5.GetString(393196345)
        col100.Width = 160
        col100.NullText = LookupTables7.GetString(393197369)
        col100.Alignment = HorizontalAlignment.Left
        col100.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col100)

        Dim col101 As New DataGridTextBoxColumn
        col101.MappingName = StringTables.GetString(1577520120)
        col101.HeaderText = Lexicon.GetString(393196288)
        col101.Width = 160
        col101.NullText = StringTable.GetString(393197363)
        col101.Alignment = HorizontalAlignment.Left
        col101.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col101)

        Dim col102 As New DataGridTextBoxColumn
        col102.MappingName = LookupTables2.GetText(393196760)
        col102.HeaderText = LookupTables5.GetString(393196344)
        col102.Width = 160
        col102.NullText = LookupTables7.GetString(393197369)
        col102.Alignment = HorizontalAlignment.Left
        col102.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col102)

        ' col103 and col104 end the alternating run at 140 pixels each. col104 ends at pixel
        ' 15030, a little over half of the 27990 pixels that all 185 columns take together.
        Dim col103 As New DataGridTextBoxColumn
        col103.MappingName = StringTables.GetString(1577520121)
        col103.HeaderText = Lexicon.GetString(393196295)
        col103.Width = 140
        col103.NullText = StringTable.GetString(393197363)
        col103.Alignment = HorizontalAlignment.Left
        col103.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col103)

        Dim col104 As New DataGridTextBoxColumn
        col104.MappingName = LookupTables2.GetText(393196767)
        col104.HeaderText = LookupTables5.GetString(393196351)
        col104.Width = 140
        col104.NullText = LookupTables7.GetString(393197369)
        ' col104 is the only column in the long alternating run from col25 that sets a Format. Its
        ' Format lookup is used nowhere else in this method.
        col104.Format = LookupTables6.GetString(393197311)
        col104.Alignment = HorizontalAlignment.Left
        col104.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col104)

        ' col105 through col110 follow a different pairing. Odd columns take MappingName from
        ' Lexicon and NullText from LookupTables4. Even columns take MappingName from
        ' LookupTables5 and NullText from LookupTables6, the NullText lookup that
        ' colInsuranceCompanyName uses.
        Dim col105 As New DataGridTextBoxColumn
        ' Every column from col105 through col185 is 160 pixels wide, so a column's left edge in
        ' this stretch is 15030 plus 160 for each column before it. For example, col150 starts at
        ' 15030 + 45 × 160 = 22230.
        col105.MappingName = Lexicon.GetString(393196294)
        col105.HeaderText = LookupTables.GetString(393196341)
        col105.Width = 160
        col105.NullText = LookupTables4.GetString(393197363)
        col105.Alignment = HorizontalAlignment.Left
        col105.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col105)

        Dim col106 As New DataGridTextBoxColumn
        ' LookupTables5 393196350 binds col106, and LookupTables4 393196350 gives col113's
        ' caption.
        col106.MappingName = LookupTables5.GetString(393196350)
        col106.HeaderText = LookupTables3.GetString(393196757)
        col106.Width = 160
        col106.NullText = LookupTables6.GetString(393197354)
        col106.Alignment = HorizontalAlignment.Left
        col106.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col106)

        Dim col107 As New DataGridTextBoxColumn
        col107.MappingName = Lexicon.GetString(393196293)
        col107.HeaderText = LookupTables.GetString(393196340)
        col107.Width = 160
        col107.NullText = LookupTables4.GetString(393197363)
        col107.Alignment = HorizontalAlignment.Left
        col107.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col107)

        Dim col108 As New DataGridTextBoxColumn
        ' LookupTables5 393196349 binds col108, and LookupTables4 393196349 binds col115. The two
        ' columns bind to whatever separate strings those two tables return.
        col108.MappingName = LookupTables5.GetString(393196349)
        col108.HeaderText = LookupTables3.GetString(393196756)
        col108.Width = 160
        col108.NullText = LookupTables6.GetString(393197354)
        col108.Alignment = HorizontalAlignment.Left
        col108.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col108)

        Dim col109 As New DataGridTextBoxColumn
        col109.MappingName = Lexicon.GetString(393196292)
        col109.HeaderText = LookupTables.GetString(393196331)
        col109.Width = 160
        col109.NullText = LookupTables4.GetString(393197363)
        col109.Alignment = HorizontalAlignment.Left
        col109.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col109)

        Dim col110 As New DataGridTextBoxColumn
        ' LookupTables5 393196348 binds col110, and LookupTables4 393196348 gives col119's
        ' caption.
        col110.MappingName = LookupTables5.GetString(393196348)
        ' LookupTables3 393196747 captions col110. LookupTables5 393196747 captions col64, and
        ' LookupTables2 393196747 binds col150.
        col110.HeaderText = LookupTables3.GetString(393196747)
        col110.Width = 160
        col110.NullText = LookupTables6.GetString(393197354)
        col110.Alignment = HorizontalAlignment.Left
        col110.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col110)

        Dim col111 As New DataGridTextBoxColumn
        ' From col111 to col125, every column except col113 sets a Format. Several of these blocks
        ' follow recipes of their own rather than the alternating pairs around them.
        col111.MappingName = Lexicon.GetString(393196411)
        col111.HeaderText = LookupTables.GetString(393196330)
        col111.Width = 160
        col111.NullText = LookupTables4.GetString(393197363)
        ' col117 uses this same Format lookup. The two columns also share their NullText lookup.
        col111.Format = StringTables.GetString(1577520122)
        col111.Alignment = HorizontalAlignment.Left
        col111.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col111)

        Dim col112 As New DataGridTextBoxColumn
        ' col112 and col118 share one recipe: MappingName from LookupTables3, caption from
        ' LookupTables7, and shared NullText and Format entries. LookupTables5 393196746 captions
        ' col66, and LookupTables2 393196746 binds col152.
        col112.MappingName = LookupTables3.GetString(393196746)
        ' LookupTables7 393196763 captions col112. The same number binds col96 through
        ' LookupTables2 and captions col32 through LookupTables5.
        col112.HeaderText = LookupTables7.GetString(393196763)
        col112.Width = 160
        col112.NullText = LookupTables2.GetText(393197357)
        ' col118 uses this same Format lookup and the same NullText lookup.
        col112.Format = LookupTables5.GetString(393196339)
        col112.Alignment = HorizontalAlignment.Left
        col112.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col112)

        Dim col113 As New DataGridTextBoxColumn
        ' col113 and col119 share one recipe: MappingName from StringTable, caption from
        ' LookupTables4 and the Lexicon NullText entry. col113 sets no Format, while col119 does.
        ' LookupTables5 393196755 captions col48.
        col113.MappingName = StringTable.GetString(393196755)
        col113.HeaderText = LookupTables4.GetString(393196350)
        col113.Width = 160
        ' col119 uses this same NullText lookup; no other column here uses it.
        col113.NullText = Lexicon.GetString(393197374)
        col113.Alignment = HorizontalAlignment.Left
        col113.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col113)

        Dim col114 As New DataGridTextBoxColumn
        ' LookupTables7 393196762 binds col114. LookupTables2 393196762 binds col98, and
        ' LookupTables5 393196762 captions col34.
        col114.MappingName = LookupTables7.GetString(393196762)
        col114.HeaderText = LookupTables6.GetString(393196926)
        col114.Width = 160
        col114.NullText = LookupTables5.GetString(393197341)
        ' With this line col114 uses the same NullText and Format entries as col22, so empty and
        ' formatted values in the two columns follow the same lookups.
        col114.Format = LookupTables3.GetString(393196758)
        col114.Alignment = HorizontalAlignment.Left
        col114.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col114)

        Dim col115 As New DataGridTextBoxColumn
        col115.MappingName = LookupTables4.GetString(393196349)
        ' StringTables 1577520123 captions col115. col111 and col117 take their Format from
        ' 1577520122 in the same table.
        col115.HeaderText = StringTables.GetString(1577520123)
        col115.Width = 160
        col115.NullText = LookupTables.GetString(393197369)
        ' StringTable 393196754 is col115's Format and no other column's; col125 takes its Format
        ' from StringTable 393196759 instead.
        col115.Format = StringTable.GetString(393196754)
        col115.Alignment = HorizontalAlignment.Left
        col115.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col115)

        Dim col116 As New DataGridTextBoxColumn
        ' LookupTables2 393196766 binds col116. LookupTables5 393196766 captions col42, and
        ' StringTable 393196766 captions col13.
        col116.MappingName = LookupTables2.GetText(393196766)
        col116.HeaderText = LookupTables5.GetString(393196338)
        col116.Width = 160
        col116.NullText = LookupTables7.GetString(393197369)
        ' col116 uses the even recipe of LookupTables2, LookupTables5 and the LookupTables7
        ' NullText entry, as col104 does. Like col104 it adds a Format, but from a different
        ' LookupTables6 entry, 393196683, which nothing else here uses.
        col116.Format = LookupTables6.GetString(393196683)
        col116.Alignment = HorizontalAlignment.Left
        col116.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col116)

        Dim col117 As New DataGridTextBoxColumn
        ' Lexicon 393196410 binds col117, and Lexicon 393196411 binds col111. The two blocks
        ' differ only in binding and caption, since they share width, NullText and Format.
        col117.MappingName = Lexicon.GetString(393196410)
        col117.HeaderText = LookupTables.GetString(393196329)
        col117.Width = 160
        col117.NullText = LookupTables4.GetString(393197363)
        col117.Format = StringTables.GetString(1577520122)
        col117.Alignment = HorizontalAlignment.Left
        col117.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col117)

        Dim col118 As New DataGridTextBoxColumn
        ' LookupTables3 393196745 binds col118. LookupTables2 393196745 binds col154, and
        ' LookupTables5 393196745 captions col68.
        col118.MappingName = LookupTables3.GetString(393196745)
        ' LookupTables7 393196761 captions col118. LookupTables2 393196761 binds col100, and
        ' LookupTables5 393196761 captions col36.
        col118.HeaderText = LookupTables7.GetString(393196761)
        col118.Width = 160
        col118.NullText = LookupTables2.GetText(393197357)
        col118.Format = LookupTables5.GetString(393196339)
        col118.Alignment = HorizontalAlignment.Left
        col118.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col118)

        Dim col119 As New DataGridTextBoxColumn
        col119.MappingName = StringTable.GetString(393196753)
        col119.HeaderText = LookupTables4.GetString(393196348)
        col119.Width = 160
        col119.NullText = Lexicon.GetString(393197374)
        ' LookupTables 393196328 is the Format of col119 alone. Lexicon 393196328 captions col19,
        ' and LookupTables5 393196328 captions col142.
        col119.Format = LookupTables.GetString(393196328)
        col119.Alignment = HorizontalAlignment.Left
        col119.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col119)

        ' col120 through col124 set up the same Format lookups as col16, col19, col20, col21 and
        ' col22, in that order. The two groups share those lookup entries, so a format change in
        ' one group changes the other.
        Dim col120 As New DataGridTextBoxColumn
        ' LookupTables6 393196682 binds col120, and LookupTables6 393196683 is col116's Format.
        ' These are neighbouring numbers in one table used for different properties, so changing
        ' one entry does not touch the other.
        col120.MappingName = LookupTables6.GetString(393196682)
        col120.HeaderText = LookupTables2.GetText(393196765)
        col120.Width = 160
        col120.NullText = LookupTables3.GetString(393197369)
        col120.Format = LookupTables7.GetString(393196773)
        col120.Alignment = HorizontalAlignment.Left
        col120.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col120)

        Dim col121 As New DataGridTextBoxColumn
        ' col121 uses col19's recipe: it binds through StringTables, takes its caption from
        ' Lexicon, uses the StringTable NullText entry and shares col19's Format.
        col121.MappingName = StringTables.GetString(1577520100)
        col121.HeaderText = Lexicon.GetString(393196409)
        col121.Width = 160
        col121.NullText = StringTable.GetString(393197363)
        col121.Format = LookupTables4.GetString(393196344)
        col121.Alignment = HorizontalAlignment.Left
        col121.ReadOnly = False
        ' No column from here to the end sets a Format. All of them are 160 pixels wide.
        tsListInsurance.GridColumnStyles.Add(col121)

        Dim col122 As New DataGridTextBoxColumn
        ' LookupTables5 393196337 binds col122, and LookupTables 393196337 captions col8.
        col122.MappingName = LookupTables5.GetString(393196337)
        col122.HeaderText = LookupTables3.GetString(393196744)
        col122.Width = 160
        col122.NullText = LookupTables6.GetString(393197354)
        col122.Format = LookupTables2.GetText(393196679)
        col122.Alignment = HorizontalAlignment.Left
        col122.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col122)

        Dim col123 As New DataGridTextBoxColumn
        ' col123 uses col21's recipe: it binds through LookupTables, takes its caption from
        ' StringTable, and shares col21's NullText and Format entries.
        col123.MappingName = LookupTables.GetString(393196335)
        col123.HeaderText = StringTable.GetString(393196752)
        col123.Width = 160
        col123.NullText = StringTables.GetString(1577521140)
        col123.Format = Lexicon.GetString(393196335)
        col123.Alignment = HorizontalAlignment.Left
        col123.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col123)

        Dim col124 As New DataGridTextBoxColumn
        ' LookupTables7 393196760 binds col124. LookupTables2 393196760 binds col102, and
        ' LookupTables5 393196760 captions col38.
        col124.MappingName = LookupTables7.GetString(393196760)
        col124.HeaderText = LookupTables6.GetString(393196681)
        col124.Width = 160
        col124.NullText = LookupTables5.GetString(393197341)
        col124.Format = LookupTables3.GetString(393196758)
        col124.Alignment = HorizontalAlignment.Left
        col124.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col124)

        Dim col125 As New DataGridTextBoxColumn
        ' col125 follows the recipe of col15 and col23, but unlike them it also sets a Format.
        col125.MappingName = LookupTables4.GetString(393196339)
        col125.HeaderText = StringTables.GetString(1577520101)
        col125.Width = 160
        col125.NullText = LookupTables.GetString(393197369)
        ' StringTable 393196759 is used only here. LookupTables5 393196759 captions col56, and
        ' LookupTables2 393196759 binds col140.
        col125.Format = StringTable.GetString(393196759)
        col125.Alignment = HorizontalAlignment.Left
        col125.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col125)

        Dim col126 As New DataGridTextBoxColumn
        ' col126 restarts the alternating even recipe. It starts at pixel 18390, after the 21
        ' columns of 160 pixels from col105 to col125.
        col126.MappingName = LookupTables2.GetText(393196764)
        ' LookupTables5 393196336 captions col126, and LookupTables 393196336 captions col10.
        col126.HeaderText = LookupTables5.GetString(393196336)
        col126.Width = 160
        col126.NullText = LookupTables7.GetString(393197369)
        col126.Alignment = HorizontalAlignment.Left
        col126.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col126)

        Dim col127 As New DataGridTextBoxColumn
        col127.MappingName = StringTables.GetString(1577520102)
        col127.HeaderText = Lexicon.GetString(393196408)
        col127.Width = 160
        col127.NullText = StringTable.GetString(393197363)
        col127.Alignment = HorizontalAlignment.Left
        col127.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col127)

        Dim col128 As New DataGridTextBoxColumn
        col128.MappingName = LookupTables2.GetText(393196639)
        col128.HeaderText = LookupTables5.GetString(393196343)
        col128.Width = 160
        col128.NullText = LookupTables7.GetString(393197369)
        col128.Alignment = HorizontalAlignment.Left
        col128.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col128)

        Dim col129 As New DataGridTextBoxColumn
        col129.MappingName = StringTables.GetString(1577520103)
        col129.HeaderText = Lexicon.GetString(393196415)
        col129.Width = 160
        col129.NullText = StringTable.GetString(393197363)
        col129.Alignment = HorizontalAlignment.Left
        col129.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col129)

        Dim col130 As New DataGridTextBoxColumn
        ' From col130 on, most even columns bind through LookupTables2 with a number that
        ' LookupTables5 receives for the caption of an earlier even column. For example, col130
        ' uses 393196755 like col48's caption, col150 uses 393196747 like col64's, and col184 uses
        ' 393196741 like col92's. The exceptions in this stretch are col138, col148, col158,
        ' col168 and col178. These are different tables, so a binding and a caption that share a
        ' number stay independent.
        col130.MappingName = LookupTables2.GetText(393196755)
        col130.HeaderText = LookupTables5.GetString(393196342)
        col130.Width = 160
        col130.NullText = LookupTables7.GetString(393197369)
        col130.Alignment = HorizontalAlignment.Left
        col130.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col130)

        Dim col131 As New DataGridTextBoxColumn
        ' col131 takes index 130 and starts at pixel 19190.
        col131.MappingName = StringTables.GetString(1577520096)
        col131.HeaderText = Lexicon.GetString(393196414)
        col131.Width = 160
        col131.NullText = StringTable.GetString(393197363)
        col131.Alignment = HorizontalAlignment.Left
        col131.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col131)

        Dim col132 As New DataGridTextBoxColumn
        col132.MappingName = LookupTables2.GetText(393196754)
        col132.HeaderText = LookupTables5.GetString(393196341)
        col132.Width = 160
        col132.NullText = LookupTables7.GetString(393197369)
        col132.Alignment = HorizontalAlignment.Left
        col132.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col132)

        Dim col133 As New DataGridTextBoxColumn
        col133.MappingName = StringTables.GetString(1577520097)
        col133.HeaderText = Lexicon.GetString(393196413)
        col133.Width = 160
        col133.NullText = StringTable.GetString(393197363)
        col133.Alignment = HorizontalAlignment.Left
        col133.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col133)

        Dim col134 As New DataGridTextBoxColumn
        col134.MappingName = LookupTables2.GetText(393196753)
        col134.HeaderText = LookupTables5.GetString(393196340)
        col134.Width = 160
        col134.NullText = LookupTables7.GetString(393197369)
        col134.Alignment = HorizontalAlignment.Left
        col134.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col134)

        Dim col135 As New DataGridTextBoxColumn
        col135.MappingName = StringTables.GetString(1577520098)
        col135.HeaderText = Lexicon.GetString(393196412)
        col135.Width = 160
        col135.NullText = StringTable.GetString(393197363)
        col135.Alignment = HorizontalAlignment.Left
        col135.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col135)

        Dim col136 As New DataGridTextBoxColumn
        col136.MappingName = LookupTables2.GetText(393196752)
        col136.HeaderText = LookupTables5.GetString(393196331)
        col136.Width = 160
        col136.NullText = LookupTables7.GetString(393197369)
        col136.Alignment = HorizontalAlignment.Left
        col136.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col136)

        Dim col137 As New DataGridTextBoxColumn
        col137.MappingName = StringTables.GetString(1577520099)
        col137.HeaderText = Lexicon.GetString(393196403)
        col137.Width = 160
        col137.NullText = StringTable.GetString(393197363)
        col137.Alignment = HorizontalAlignment.Left
        col137.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col137)

        Dim col138 As New DataGridTextBoxColumn
        col138.MappingName = LookupTables2.GetText(393196625)
        col138.HeaderText = LookupTables5.GetString(393196330)
        col138.Width = 160
        col138.NullText = LookupTables7.GetString(393197369)
        col138.Alignment = HorizontalAlignment.Left
        col138.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col138)

        Dim col139 As New DataGridTextBoxColumn
        col139.MappingName = StringTables.GetString(1577520108)
        col139.HeaderText = Lexicon.GetString(393196402)
        col139.Width = 160
        col139.NullText = StringTable.GetString(393197363)
        col139.Alignment = HorizontalAlignment.Left
        col139.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col139)

        Dim col140 As New DataGridTextBoxColumn
        col140.MappingName = LookupTables2.GetText(393196759)
        col140.HeaderText = LookupTables5.GetString(393196329)
        col140.Width = 160
        col140.NullText = LookupTables7.GetString(393197369)
        col140.Alignment = HorizontalAlignment.Left
        col140.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col140)

        Dim col141 As New DataGridTextBoxColumn
        col141.MappingName = StringTables.GetString(1577520109)
        col141.HeaderText = Lexicon.GetString(393196401)
        col141.Width = 160
        col141.NullText = StringTable.GetString(393197363)
        col141.Alignment = HorizontalAlignment.Left
        col141.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col141)

        Dim col142 As New DataGridTextBoxColumn
        col142.MappingName = LookupTables2.GetText(393196758)
        col142.HeaderText = LookupTables5.GetString(393196328)
        col142.Width = 160
        col142.NullText = LookupTables7.GetString(393197369)
        col142.Alignment = HorizontalAlignment.Left
        col142.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col142)

        Dim col143 As New DataGridTextBoxColumn
        col143.MappingName = StringTables.GetString(1577520110)
        col143.HeaderText = Lexicon.GetString(393196400)
        col143.Width = 160
        col143.NullText = StringTable.GetString(393197363)
        col143.Alignment = HorizontalAlignment.Left
        col143.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col143)

        Dim col144 As New DataGridTextBoxColumn
        col144.MappingName = LookupTables2.GetText(393196757)
        col144.HeaderText = LookupTables5.GetString(393196335)
        col144.Width = 160
        col144.NullText = LookupTables7.GetString(393197369)
        col144.Alignment = HorizontalAlignment.Left
        col144.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col144)

        Dim col145 As New DataGridTextBoxColumn
        col145.MappingName = StringTables.GetString(1577520111)
        col145.HeaderText = Lexicon.GetString(393196407)
        col145.Width = 160
        col145.NullText = StringTable.GetString(393197363)
        col145.Alignment = HorizontalAlignment.Left
        col145.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col145)

        Dim col146 As New DataGridTextBoxColumn
        col146.MappingName = LookupTables2.GetText(393196756)
        ' From col146 to col184, each even column's caption passes to LookupTables5 the number
        ' that Lexicon receives for the caption 121 positions earlier. col146 uses 393196334 like
        ' col25, and col184 uses 393196307 like col63. The tables differ, so editing one entry
        ' leaves the paired column's caption alone.
        col146.HeaderText = LookupTables5.GetString(393196334)
        col146.Width = 160
        col146.NullText = LookupTables7.GetString(393197369)
        col146.Alignment = HorizontalAlignment.Left
        col146.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col146)

        Dim col147 As New DataGridTextBoxColumn
        col147.MappingName = StringTables.GetString(1577520104)
        col147.HeaderText = Lexicon.GetString(393196406)
        col147.Width = 160
        col147.NullText = StringTable.GetString(393197363)
        col147.Alignment = HorizontalAlignment.Left
        col147.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col147)

        Dim col148 As New DataGridTextBoxColumn
        col148.MappingName = LookupTables2.GetText(393196619)
        col148.HeaderText = LookupTables5.GetString(393196333)
        col148.Width = 160
        col148.NullText = LookupTables7.GetString(393197369)
        col148.Alignment = HorizontalAlignment.Left
        col148.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col148)

        Dim col149 As New DataGridTextBoxColumn
        col149.MappingName = StringTables.GetString(1577520105)
        col149.HeaderText = Lexicon.GetString(393196405)
        col149.Width = 160
        col149.NullText = StringTable.GetString(393197363)
        col149.Alignment = HorizontalAlignment.Left
        col149.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col149)

        ' col150 takes index 149 and covers pixels 22230 to 22390.
        Dim col150 As New DataGridTextBoxColumn
        col150.MappingName = LookupTables2.GetText(393196747)
        col150.HeaderText = LookupTables5.GetString(393196332)
        col150.Width = 160
        col150.NullText = LookupTables7.GetString(393197369)
        col150.Alignment = HorizontalAlignment.Left
        col150.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col150)

        Dim col151 As New DataGridTextBoxColumn
        col151.MappingName = StringTables.GetString(1577520106)
        col151.HeaderText = Lexicon.GetString(393196404)
        col151.Width = 160
        col151.NullText = StringTable.GetString(393197363)
        col151.Alignment = HorizontalAlignment.Left
        col151.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col151)

        Dim col152 As New DataGridTextBoxColumn
        col152.MappingName = LookupTables2.GetText(393196746)
        col152.HeaderText = LookupTables5.GetString(393196323)
        col152.Width = 160
        col152.NullText = LookupTables7.GetString(393197369)
        col152.Alignment = HorizontalAlignment.Left
        col152.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col152)

        Dim col153 As New DataGridTextBoxColumn
        col153.MappingName = StringTables.GetString(1577520107)
        col153.HeaderText = Lexicon.GetString(393196395)
        col153.Width = 160
        col153.NullText = StringTable.GetString(393197363)
        col153.Alignment = HorizontalAlignment.Left
        col153.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col153)

        Dim col154 As New DataGridTextBoxColumn
        col154.MappingName = LookupTables2.GetText(393196745)
        col154.HeaderText = LookupTables5.GetString(393196322)
        col154.Width = 160
        col154.NullText = LookupTables7.GetString(393197369)
        col154.Alignment = HorizontalAlignment.Left
        col154.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col154)

        Dim col155 As New DataGridTextBoxColumn
        col155.MappingName = StringTables.GetString(1577520020)
        col155.HeaderText = Lexicon.GetString(393196394)
        col155.Width = 160
        col155.NullText = StringTable.GetString(393197363)
        col155.Alignment = HorizontalAlignment.Left
        col155.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col155)

        Dim col156 As New DataGridTextBoxColumn
        col156.MappingName = LookupTables2.GetText(393196744)
        col156.HeaderText = LookupTables5.GetString(393196321)
        col156.Width = 160
        col156.NullText = LookupTables7.GetString(393197369)
        col156.Alignment = HorizontalAlignment.Left
        col156.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col156)

        Dim col157 As New DataGridTextBoxColumn
        col157.MappingName = StringTables.GetString(1577520021)
        col157.HeaderText = Lexicon.GetString(393196393)
        col157.Width = 160
        col157.NullText = StringTable.GetString(393197363)
        col157.Alignment = HorizontalAlignment.Left
        col157.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col157)

        Dim col158 As New DataGridTextBoxColumn
        col158.MappingName = LookupTables2.GetText(393196621)
        col158.HeaderText = LookupTables5.GetString(393196320)
        col158.Width = 160
        col158.NullText = LookupTables7.GetString(393197369)
        col158.Alignment = HorizontalAlignment.Left
        col158.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col158)

        ' col159 takes index 158 and starts at pixel 23670.
        Dim col159 As New DataGridTextBoxColumn
        col159.MappingName = StringTables.GetString(1577520022)
        col159.HeaderText = Lexicon.GetString(393196392)
        col159.Width = 160
        col159.NullText = StringTable.GetString(393197363)
        col159.Alignment = HorizontalAlignment.Left
        col159.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col159)

        Dim col160 As New DataGridTextBoxColumn
        col160.MappingName = LookupTables2.GetText(393196751)
        col160.HeaderText = LookupTables5.GetString(393196327)
        col160.Width = 160
        col160.NullText = LookupTables7.GetString(393197369)
        col160.Alignment = HorizontalAlignment.Left
        col160.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col160)

        Dim col161 As New DataGridTextBoxColumn
        col161.MappingName = StringTables.GetString(1577520023)
        col161.HeaderText = Lexicon.GetString(393196399)
        col161.Width = 160
        col161.NullText = StringTable.GetString(393197363)
        col161.Alignment = HorizontalAlignment.Left
        col161.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col161)

        Dim col162 As New DataGridTextBoxColumn
        col162.MappingName = LookupTables2.GetText(393196750)
        col162.HeaderText = LookupTables5.GetString(393196326)
        col162.Width = 160
        col162.NullText = LookupTables7.GetString(393197369)
        col162.Alignment = HorizontalAlignment.Left
        col162.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col162)

        Dim col163 As New DataGridTextBoxColumn
        col163.MappingName = StringTables.GetString(1577520016)
        col163.HeaderText = Lexicon.GetString(393196398)
        col163.Width = 160
        col163.NullText = StringTable.GetString(393197363)
        col163.Alignment = HorizontalAlignment.Left
        col163.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col163)

        Dim col164 As New DataGridTextBoxColumn
        col164.MappingName = LookupTables2.GetText(393196749)
        col164.HeaderText = LookupTables5.GetString(393196325)
        col164.Width = 160
        col164.NullText = LookupTables7.GetString(393197369)
        col164.Alignment = HorizontalAlignment.Left
        col164.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col164)

        ' col165 takes index 164 and starts at pixel 24630.
        Dim col165 As New DataGridTextBoxColumn
        col165.MappingName = StringTables.GetString(1577520017)
        col165.HeaderText = Lexicon.GetString(393196397)
        col165.Width = 160
        col165.NullText = StringTable.GetString(393197363)
        col165.Alignment = HorizontalAlignment.Left
        col165.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col165)

        Dim col166 As New DataGridTextBoxColumn
        col166.MappingName = LookupTables2.GetText(393196748)
        col166.HeaderText = LookupTables5.GetString(393196324)
        col166.Width = 160
        col166.NullText = LookupTables7.GetString(393197369)
        col166.Alignment = HorizontalAlignment.Left
        col166.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col166)

        Dim col167 As New DataGridTextBoxColumn
        col167.MappingName = StringTables.GetString(1577520018)
        col167.HeaderText = Lexicon.GetString(393196396)
        col167.Width = 160
        col167.NullText = StringTable.GetString(393197363)
        col167.Alignment = HorizontalAlignment.Left
        col167.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col167)

        Dim col168 As New DataGridTextBoxColumn
        col168.MappingName = LookupTables2.GetText(393196615)
        col168.HeaderText = LookupTables5.GetString(393196315)
        col168.Width = 160
        col168.NullText = LookupTables7.GetString(393197369)
        col168.Alignment = HorizontalAlignment.Left
        col168.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col168)

        Dim col169 As New DataGridTextBoxColumn
        col169.MappingName = StringTables.GetString(1577520019)
        col169.HeaderText = Lexicon.GetString(393196387)
        col169.Width = 160
        col169.NullText = StringTable.GetString(393197363)
        col169.Alignment = HorizontalAlignment.Left
        col169.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col169)

        Dim col170 As New DataGridTextBoxColumn
        col170.MappingName = LookupTables2.GetText(393196739)
        col170.HeaderText = LookupTables5.GetString(393196314)
        col170.Width = 160
        col170.NullText = LookupTables7.GetString(393197369)
        col170.Alignment = HorizontalAlignment.Left
        col170.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col170)

        ' col171 takes index 170 and starts at pixel 25590.
        Dim col171 As New DataGridTextBoxColumn
        col171.MappingName = StringTables.GetString(1577520028)
        col171.HeaderText = Lexicon.GetString(393196386)
        col171.Width = 160
        col171.NullText = StringTable.GetString(393197363)
        col171.Alignment = HorizontalAlignment.Left
        col171.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col171)

        Dim col172 As New DataGridTextBoxColumn
        col172.MappingName = LookupTables2.GetText(393196738)
        col172.HeaderText = LookupTables5.GetString(393196313)
        col172.Width = 160
        col172.NullText = LookupTables7.GetString(393197369)
        col172.Alignment = HorizontalAlignment.Left
        col172.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col172)

        Dim col173 As New DataGridTextBoxColumn
        col173.MappingName = StringTables.GetString(1577520029)
        col173.HeaderText = Lexicon.GetString(393196385)
        col173.Width = 160
        col173.NullText = StringTable.GetString(393197363)
        col173.Alignment = HorizontalAlignment.Left
        col173.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col173)

        Dim col174 As New DataGridTextBoxColumn
        col174.MappingName = LookupTables2.GetText(393196737)
        col174.HeaderText = LookupTables5.GetString(393196312)
        col174.Width = 160
        col174.NullText = LookupTables7.GetString(393197369)
        col174.Alignment = HorizontalAlignment.Left
        col174.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col174)

        Dim col175 As New DataGridTextBoxColumn
        col175.MappingName = StringTables.GetString(1577520030)
        col175.HeaderText = Lexicon.GetString(393196384)
        col175.Width = 160
        col175.NullText = StringTable.GetString(393197363)
        col175.Alignment = HorizontalAlignment.Left
        col175.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col175)

        Dim col176 As New DataGridTextBoxColumn
        col176.MappingName = LookupTables2.GetText(393196736)
        col176.HeaderText = LookupTables5.GetString(393196319)
        col176.Width = 160
        col176.NullText = LookupTables7.GetString(393197369)
        col176.Alignment = HorizontalAlignment.Left
        col176.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col176)

        ' col177 takes index 176 and starts at pixel 26550.
        Dim col177 As New DataGridTextBoxColumn
        col177.MappingName = StringTables.GetString(1577520031)
        col177.HeaderText = Lexicon.GetString(393196391)
        col177.Width = 160
        col177.NullText = StringTable.GetString(393197363)
        col177.Alignment = HorizontalAlignment.Left
        col177.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col177)

        Dim col178 As New DataGridTextBoxColumn
        col178.MappingName = LookupTables2.GetText(393196729)
        col178.HeaderText = LookupTables5.GetString(393196318)
        col178.Width = 160
        col178.NullText = LookupTables7.GetString(393197369)
        col178.Alignment = HorizontalAlignment.Left
        col178.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col178)

        Dim col179 As New DataGridTextBoxColumn
        col179.MappingName = StringTables.GetString(1577520024)
        col179.HeaderText = Lexicon.GetString(393196390)
        col179.Width = 160
        col179.NullText = StringTable.GetString(393197363)
        col179.Alignment = HorizontalAlignment.Left
        col179.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col179)

        Dim col180 As New DataGridTextBoxColumn
        col180.MappingName = LookupTables2.GetText(393196743)
        col180.HeaderText = LookupTables5.GetString(393196317)
        col180.Width = 160
        col180.NullText = LookupTables7.GetString(393197369)
        col180.Alignment = HorizontalAlignment.Left
        col180.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col180)

        Dim col181 As New DataGridTextBoxColumn
        col181.MappingName = StringTables.GetString(1577520025)
        col181.HeaderText = Lexicon.GetString(393196389)
        col181.Width = 160
        col181.NullText = StringTable.GetString(393197363)
        col181.Alignment = HorizontalAlignment.Left
        col181.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col181)

        Dim col182 As New DataGridTextBoxColumn
        col182.MappingName = LookupTables2.GetText(393196742)
        col182.HeaderText = LookupTables5.GetString(393196316)
        col182.Width = 160
        col182.NullText = LookupTables7.GetString(393197369)
        col182.Alignment = HorizontalAlignment.Left
        col182.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col182)

        Dim col183 As New DataGridTextBoxColumn
        col183.MappingName = StringTables.GetString(1577520026)
        col183.HeaderText = Lexicon.GetString(393196388)
        col183.Width = 160
        col183.NullText = StringTable.GetString(393197363)
        col183.Alignment = HorizontalAlignment.Left
        col183.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col183)

        Dim col184 As New DataGridTextBoxColumn
        col184.MappingName = LookupTables2.GetText(393196741)
        col184.HeaderText = LookupTables5.GetString(393196307)
        col184.Width = 160
        col184.NullText = LookupTables7.GetString(393197369)
        col184.Alignment = HorizontalAlignment.Left
        col184.ReadOnly = False
        tsListInsurance.GridColumnStyles.Add(col184)

        ' col185 takes index 184 and covers pixels 27830 to 27990; 27990 pixels is the width of
        ' all 185 columns together.
        Dim col185 As New DataGridTextBoxColumn
        col185.MappingName = StringTables.GetString(1577520027)
        col185.HeaderText = Lexicon.GetString(393196379)
        col185.Width = 160
        col185.NullText = StringTable.GetString(393197363)
        col185.Alignment = HorizontalAlignment.Left
        col185.ReadOnly = False
        ' After this Add, the new style holds 185 column styles at indexes 0 to 184. The local
        ' variables go out of scope when the method returns, so the columns stay reachable only
        ' through ResultsGrid's TableStyles. Code that changes a column later must find it in that
        ' style's GridColumnStyles by index or by MappingName.
        tsListInsurance.GridColumnStyles.Add(col185)
    End Sub

End Class
End Namespace
