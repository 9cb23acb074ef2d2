' Builds the two column layouts that the form's RecordGrid can display: a wide main layout and a
' short summary layout. Each method makes a fresh DataGridTableStyle, gives it the same
' alternating-row and selection colours, then adds a DataGridTextBoxColumn for each field in
' left-to-right display order. Column bindings, header captions, null placeholders and display
' formats are not written as literals; they come from the lookup classes, keyed by numeric ids.
' Neither method keeps state between calls; the only shared object is RecordGrid, whose
' TableStyles collection gains one style per call.
Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Lays out the main record view as 41 text columns, col1 through col41, each added once in
    ''' order. Their widths add up to 5925 pixels: 120+125+125+75, four at 130, 110, 170, three at
    ''' 130, eighteen at 160, four at 140, 150 and five at 140. The grid is therefore far wider than
    ''' a normal form and depends on horizontal scrolling. RecordGrid must already exist when this
    ''' runs, since the finished style is added to Me.RecordGrid at the end.
    ''' </summary>
    Private Sub CreateMainGridStyle()

        'This formats the grid...

        Dim tableStyle As New DataGridTableStyle

        ' AlternatingBackColor paints every second row, so long rows stay readable across the wide
        ' layout; the summary style repeats both colours so the two views look the same.
        tableStyle.AlternatingBackColor = System.Drawing.Color.AliceBlue
        tableStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue

        ' Each column follows one recipe: bind, caption, size, null text, alignment, editability,
        ' then add. The position of each Add call sets where the column appears, so moving a block
        ' reorders the grid.
        Dim col1 As New DataGridTextBoxColumn
        ' MappingName must equal a column name in the bound data source exactly, or the column
        ' shows nothing. Because the name comes from a lookup, changing the entry behind this id
        ' changes which data field the column binds to.
        col1.MappingName = LookupTables2.Resolve(393196283)
        col1.HeaderText = StringTable.GetText(393197002)
        col1.Width = 120
        ' NullText is what the cell shows when the underlying value is DBNull. Columns use several
        ' different lookup ids for it, so the empty placeholder is not the same in every column.
        col1.NullText = LookupTables2.Resolve(393197357)
        col1.Alignment = HorizontalAlignment.Left
        ' ReadOnly False allows editing at the column level only; the grid or its data source can
        ' still block edits on their own.
        col1.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col1)

        Dim col2 As New DataGridTextBoxColumn
        col2.MappingName = LookupTables3.GetText(393196171)
        col2.HeaderText = StringTables.GetText(1577519500)
        col2.Width = 125
        col2.NullText = LookupTables3.GetText(393197369)
        col2.Alignment = HorizontalAlignment.Left
        col2.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col2)

        Dim col3 As New DataGridTextBoxColumn
        col3.MappingName = LookupTables6.GetText(393196544)
        col3.HeaderText = LookupTables.GetText(393195786)
        col3.Width = 125
        col3.NullText = LookupTables6.GetText(393197354)
        col3.Alignment = HorizontalAlignment.Left
        col3.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col3)

        Dim col4 As New DataGridTextBoxColumn
        col4.MappingName = LookupTables3.GetText(393196170)
        col4.HeaderText = LookupTables7.GetText(393196767)
        col4.Width = 75
        col4.NullText = Lexicon.GetText(393197374)
        col4.Alignment = HorizontalAlignment.Left
        col4.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col4)

        Dim col5 As New DataGridTextBoxColumn
        col5.MappingName = LookupTables7.GetText(393196197)
        col5.HeaderText = LookupTables6.GetText(393196938)
        col5.Width = 130
        col5.NullText = LookupTables5.GetText(393197341)
        col5.Alignment = HorizontalAlignment.Left
        col5.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col5)

        Dim col6 As New DataGridTextBoxColumn
        col6.MappingName = StringTable.GetText(393196313)
        col6.HeaderText = LookupTables4.GetText(393195877)
        col6.Width = 130
        col6.NullText = Lexicon.GetText(393197374)
        col6.Alignment = HorizontalAlignment.Left
        col6.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col6)

        Dim col7 As New DataGridTextBoxColumn
        col7.MappingName = LookupTables7.GetText(393196196)
        col7.HeaderText = LookupTables6.GetText(393196133)
        col7.Width = 130
        col7.NullText = LookupTables5.GetText(393197341)
        col7.Alignment = HorizontalAlignment.Left
        col7.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col7)

        Dim col8 As New DataGridTextBoxColumn
        col8.MappingName = StringTable.GetText(393195817)
        col8.HeaderText = LookupTables4.GetText(393195876)
        col8.Width = 130
        col8.NullText = Lexicon.GetText(393197374)
        col8.Alignment = HorizontalAlignment.Left
        col8.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col8)

        Dim col9 As New DataGridTextBoxColumn
        col9.MappingName = LookupTables7.GetText(393196187)
        col9.HeaderText = LookupTables6.GetText(393196113)
        col9.Width = 110
        col9.NullText = LookupTables.GetText(393197369)
        col9.Alignment = HorizontalAlignment.Left
        col9.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col9)

        Dim col10 As New DataGridTextBoxColumn
        col10.MappingName = LookupTables6.GetText(393196194)
        col10.HeaderText = LookupTables2.Resolve(393196282)
        col10.Width = 170
        col10.NullText = LookupTables3.GetText(393197369)
        col10.Alignment = HorizontalAlignment.Left
        col10.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col10)

        Dim col11 As New DataGridTextBoxColumn
        col11.MappingName = LookupTables4.GetText(393196360)
        col11.HeaderText = StringTables.GetText(1577519501)
        col11.Width = 130
        col11.NullText = LookupTables.GetText(393197369)
        col11.Alignment = HorizontalAlignment.Left
        col11.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col11)

        Dim col12 As New DataGridTextBoxColumn
        col12.MappingName = LookupTables6.GetText(393196193)
        col12.HeaderText = LookupTables2.Resolve(393196452)
        col12.Width = 130
        col12.NullText = LookupTables3.GetText(393197369)
        ' Only col12, col13 and col41 in this style set Format. DataGridTextBoxColumn applies that
        ' format string to values that implement IFormattable, such as dates or numbers; other
        ' columns show the value's default text.
        col12.Format = LookupTables7.GetText(393196773)
        col12.Alignment = HorizontalAlignment.Left
        col12.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col12)

        Dim col13 As New DataGridTextBoxColumn
        col13.MappingName = StringTables.GetText(1577520061)
        col13.HeaderText = Lexicon.GetText(393195900)
        col13.Width = 130
        col13.NullText = StringTable.GetText(393197363)
        col13.Format = LookupTables4.GetText(393196344)
        col13.Alignment = HorizontalAlignment.Left
        col13.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col13)

        ' From col14 to col41 the columns come in alternating pairs. Even-numbered columns take
        ' their binding from LookupTables5 and their null text from LookupTables6 id 393197354.
        ' Odd-numbered columns take their binding from Lexicon and their null text from
        ' LookupTables4 id 393197363. Keep that pairing if a pair is inserted or removed, or
        ' neighbouring columns will end up with mismatched placeholders.
        Dim col14 As New DataGridTextBoxColumn
        col14.MappingName = LookupTables5.GetText(393196290)
        col14.HeaderText = LookupTables3.GetText(393196169)
        col14.Width = 160
        col14.NullText = LookupTables6.GetText(393197354)
        col14.Alignment = HorizontalAlignment.Left
        col14.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col14)

        Dim col15 As New DataGridTextBoxColumn
        col15.MappingName = Lexicon.GetText(393196469)
        col15.HeaderText = LookupTables.GetText(393195785)
        col15.Width = 160
        col15.NullText = LookupTables4.GetText(393197363)
        col15.Alignment = HorizontalAlignment.Left
        col15.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col15)

        Dim col16 As New DataGridTextBoxColumn
        col16.MappingName = LookupTables5.GetText(393196164)
        col16.HeaderText = LookupTables3.GetText(393196168)
        col16.Width = 160
        col16.NullText = LookupTables6.GetText(393197354)
        col16.Alignment = HorizontalAlignment.Left
        col16.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col16)

        Dim col17 As New DataGridTextBoxColumn
        col17.MappingName = Lexicon.GetText(393195891)
        col17.HeaderText = LookupTables.GetText(393195784)
        col17.Width = 160
        col17.NullText = LookupTables4.GetText(393197363)
        col17.Alignment = HorizontalAlignment.Left
        col17.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col17)


        ' Like the pairs before and after it, this block sits between blank lines but follows the
        ' same pattern. The widths stay at 160 up to col31.
        Dim col18 As New DataGridTextBoxColumn
        col18.MappingName = LookupTables5.GetText(393196283)
        col18.HeaderText = LookupTables3.GetText(393196048)
        col18.Width = 160
        col18.NullText = LookupTables6.GetText(393197354)
        col18.Alignment = HorizontalAlignment.Left
        col18.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col18)

        Dim col19 As New DataGridTextBoxColumn
        col19.MappingName = Lexicon.GetText(393195890)
        col19.HeaderText = LookupTables.GetText(393195791)
        col19.Width = 160
        col19.NullText = LookupTables4.GetText(393197363)
        col19.Alignment = HorizontalAlignment.Left
        col19.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col19)


        Dim col20 As New DataGridTextBoxColumn
        col20.MappingName = LookupTables5.GetText(393196282)
        col20.HeaderText = LookupTables3.GetText(393196175)
        col20.Width = 160
        col20.NullText = LookupTables6.GetText(393197354)
        col20.Alignment = HorizontalAlignment.Left
        col20.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col20)

        Dim col21 As New DataGridTextBoxColumn
        col21.MappingName = Lexicon.GetText(393196495)
        col21.HeaderText = LookupTables.GetText(393195790)
        col21.Width = 160
        col21.NullText = LookupTables4.GetText(393197363)
        col21.Alignment = HorizontalAlignment.Left
        col21.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col21)

        Dim col22 As New DataGridTextBoxColumn
        col22.MappingName = LookupTables5.GetText(393196281)
        col22.HeaderText = LookupTables3.GetText(393196174)
        col22.Width = 160
        col22.NullText = LookupTables6.GetText(393197354)
        col22.Alignment = HorizontalAlignment.Left
        col22.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col22)

        Dim col23 As New DataGridTextBoxColumn
        col23.MappingName = Lexicon.GetText(393196416)
        col23.HeaderText = LookupTables.GetText(393195789)
        col23.Width = 160
        col23.NullText = LookupTables4.GetText(393197363)
        col23.Alignment = HorizontalAlignment.Left
        col23.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col23)

        Dim col24 As New DataGridTextBoxColumn
        col24.MappingName = LookupTables5.GetText(393196288)
        col24.HeaderText = LookupTables3.GetText(393196173)
        col24.Width = 160
        col24.NullText = LookupTables6.GetText(393197354)
        col24.Alignment = HorizontalAlignment.Left
        col24.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col24)

        Dim col25 As New DataGridTextBoxColumn
        col25.MappingName = Lexicon.GetText(393196459)
        col25.HeaderText = LookupTables.GetText(393196058)
        col25.Width = 160
        col25.NullText = LookupTables4.GetText(393197363)
        col25.Alignment = HorizontalAlignment.Left
        col25.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col25)

        Dim col26 As New DataGridTextBoxColumn
        col26.MappingName = LookupTables5.GetText(393196356)
        col26.HeaderText = LookupTables3.GetText(393196172)
        col26.Width = 160
        col26.NullText = LookupTables6.GetText(393197354)
        col26.Alignment = HorizontalAlignment.Left
        col26.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col26)

        Dim col27 As New DataGridTextBoxColumn
        col27.MappingName = Lexicon.GetText(393196422)
        col27.HeaderText = LookupTables.GetText(393195788)
        col27.Width = 160
        col27.NullText = LookupTables4.GetText(393197363)
        col27.Alignment = HorizontalAlignment.Left
        col27.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col27)

        Dim col28 As New DataGridTextBoxColumn
        col28.MappingName = LookupTables5.GetText(393196475)
        col28.HeaderText = LookupTables3.GetText(393196163)
        col28.Width = 160
        col28.NullText = LookupTables6.GetText(393197354)
        col28.Alignment = HorizontalAlignment.Left
        col28.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col28)

        Dim col29 As New DataGridTextBoxColumn
        col29.MappingName = Lexicon.GetText(393196420)
        col29.HeaderText = LookupTables.GetText(393195779)
        col29.Width = 160
        col29.NullText = LookupTables4.GetText(393197363)
        col29.Alignment = HorizontalAlignment.Left
        col29.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col29)

        Dim col30 As New DataGridTextBoxColumn
        col30.MappingName = LookupTables5.GetText(393196473)
        col30.HeaderText = LookupTables3.GetText(393196450)
        col30.Width = 160
        col30.NullText = LookupTables6.GetText(393197354)
        col30.Alignment = HorizontalAlignment.Left
        col30.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col30)

        Dim col31 As New DataGridTextBoxColumn
        col31.MappingName = Lexicon.GetText(393196676)
        col31.HeaderText = LookupTables.GetText(393195778)
        col31.Width = 160
        col31.NullText = LookupTables4.GetText(393197363)
        col31.Alignment = HorizontalAlignment.Left
        col31.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col31)

        ' From col32 on the widths drop to 140. The one exception is col36 at 150, which is why
        ' the total comes to 5925 rather than a round multiple.
        Dim col32 As New DataGridTextBoxColumn
        col32.MappingName = LookupTables5.GetText(393196280)
        col32.HeaderText = LookupTables3.GetText(393196162)
        col32.Width = 140
        col32.NullText = LookupTables6.GetText(393197354)
        col32.Alignment = HorizontalAlignment.Left
        col32.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col32)

        Dim col33 As New DataGridTextBoxColumn
        col33.MappingName = Lexicon.GetText(393196457)
        col33.HeaderText = LookupTables.GetText(393195777)
        col33.Width = 140
        col33.NullText = LookupTables4.GetText(393197363)
        col33.Alignment = HorizontalAlignment.Left
        col33.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col33)

        Dim col34 As New DataGridTextBoxColumn
        col34.MappingName = LookupTables5.GetText(393196287)
        col34.HeaderText = LookupTables3.GetText(393196161)
        col34.Width = 140
        col34.NullText = LookupTables6.GetText(393197354)
        col34.Alignment = HorizontalAlignment.Left
        col34.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col34)

        Dim col35 As New DataGridTextBoxColumn
        col35.MappingName = Lexicon.GetText(393196472)
        col35.HeaderText = LookupTables.GetText(393195776)
        col35.Width = 140
        col35.NullText = LookupTables4.GetText(393197363)
        col35.Alignment = HorizontalAlignment.Left
        col35.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col35)

        Dim col36 As New DataGridTextBoxColumn
        col36.MappingName = LookupTables5.GetText(393196286)
        col36.HeaderText = LookupTables3.GetText(393196160)
        col36.Width = 150
        col36.NullText = LookupTables6.GetText(393197354)
        col36.Alignment = HorizontalAlignment.Left
        col36.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col36)

        Dim col37 As New DataGridTextBoxColumn
        col37.MappingName = Lexicon.GetText(393195889)
        col37.HeaderText = LookupTables.GetText(393195783)
        col37.Width = 140
        col37.NullText = LookupTables4.GetText(393197363)
        col37.Alignment = HorizontalAlignment.Left
        col37.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col37)

        Dim col38 As New DataGridTextBoxColumn
        col38.MappingName = LookupTables5.GetText(393196285)
        col38.HeaderText = LookupTables3.GetText(393196167)
        col38.Width = 140
        col38.NullText = LookupTables6.GetText(393197354)
        col38.Alignment = HorizontalAlignment.Left
        col38.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col38)

        Dim col39 As New DataGridTextBoxColumn
        col39.MappingName = Lexicon.GetText(393196536)
        col39.HeaderText = LookupTables.GetText(393195782)
        col39.Width = 140
        col39.NullText = LookupTables4.GetText(393197363)
        col39.Alignment = HorizontalAlignment.Left
        col39.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col39)

        Dim col40 As New DataGridTextBoxColumn
        col40.MappingName = LookupTables5.GetText(393196617)
        col40.HeaderText = LookupTables3.GetText(393196166)
        col40.Width = 140
        col40.NullText = LookupTables6.GetText(393197354)
        col40.Alignment = HorizontalAlignment.Left
        col40.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col40)

        ' col41 is the last column of the main layout and the only one in the later pairs that
        ' sets a Format. Its format string comes from StringTables rather than from the lookup
        ' tables used by col12 and col13.
        Dim col41 As New DataGridTextBoxColumn
        col41.MappingName = Lexicon.GetText(393196529)
        col41.HeaderText = LookupTables.GetText(393195831)
        col41.Width = 140
        col41.NullText = LookupTables4.GetText(393197363)
        col41.Format = StringTables.GetText(1577520518)
        col41.Alignment = HorizontalAlignment.Left
        col41.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col41)

        ' The style is attached only after every column has been added, so the grid receives a
        ' complete layout. Each call adds another style to RecordGrid.TableStyles, so calling this
        ' again appends a second style rather than replacing the first.
        Me.RecordGrid.TableStyles.Add(tableStyle)

    End Sub

    ''' <summary>
    ''' Builds the compact summary layout with six columns: two of 200 pixels and four of 140, for a
    ''' total of 960. That fits a normal form without scrolling, unlike the 5925-pixel main layout.
    ''' Like CreateMainGridStyle, it needs RecordGrid to exist and adds its finished style to the
    ''' same TableStyles collection.
    ''' </summary>
    Private Sub CreateSummaryGridStyle()

        'This formats the grid...

        Dim tableStyle As New DataGridTableStyle

        ' Uses the same colours as the main style, so switching between the two layouts does not
        ' change how rows look.
        tableStyle.AlternatingBackColor = System.Drawing.Color.AliceBlue
        tableStyle.SelectionBackColor = System.Drawing.Color.LightSteelBlue

        ' The first two columns are the widest in this layout at 200 pixels each, against 140 for
        ' the rest. The summary's column bindings come from different lookup ids than the main
        ' style's, so the two layouts do not share column blocks.
        Dim col1 As New DataGridTextBoxColumn
        col1.MappingName = StringTable.GetText(393195816)
        col1.HeaderText = LookupTables5.GetText(393196743)
        col1.Width = 200
        col1.NullText = LookupTables3.GetText(393197369)
        col1.Alignment = HorizontalAlignment.Left
        col1.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col1)

        Dim col2 As New DataGridTextBoxColumn
        col2.MappingName = LookupTables6.GetText(393196956)
        col2.HeaderText = LookupTables.GetText(393196795)
        col2.Width = 200
        col2.NullText = StringTable.GetText(393197363)
        col2.Alignment = HorizontalAlignment.Left
        col2.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col2)

        Dim col3 As New DataGridTextBoxColumn
        col3.MappingName = StringTables.GetText(1577519984)
        col3.HeaderText = LookupTables7.GetText(393196186)
        col3.Width = 140
        col3.NullText = LookupTables6.GetText(393197354)
        col3.Alignment = HorizontalAlignment.Left
        col3.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col3)

        Dim col4 As New DataGridTextBoxColumn
        col4.MappingName = LookupTables3.GetText(393196165)
        col4.HeaderText = LookupTables7.GetText(393196185)
        col4.Width = 140
        col4.NullText = LookupTables2.Resolve(393197357)
        col4.Alignment = HorizontalAlignment.Left
        col4.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col4)

        ' col5 is the only summary column whose null text comes from StringTables. No summary
        ' column sets a Format, so every value here shows its default text.
        Dim col5 As New DataGridTextBoxColumn
        col5.MappingName = LookupTables.GetText(393195781)
        col5.HeaderText = StringTable.GetText(393195823)
        col5.Width = 140
        col5.NullText = StringTables.GetText(1577521140)
        col5.Alignment = HorizontalAlignment.Left
        col5.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col5)

        Dim col6 As New DataGridTextBoxColumn
        col6.MappingName = LookupTables3.GetText(393196347)
        col6.HeaderText = LookupTables7.GetText(393197383)
        col6.Width = 140
        col6.NullText = LookupTables2.Resolve(393197357)
        col6.Alignment = HorizontalAlignment.Left
        col6.ReadOnly = False
        tableStyle.GridColumnStyles.Add(col6)

        ' The summary style goes into RecordGrid.TableStyles alongside any style already added by
        ' CreateMainGridStyle. With both methods called, the collection holds two styles, and the
        ' grid shows whichever one matches the data source it is bound to.
        Me.RecordGrid.TableStyles.Add(tableStyle)

    End Sub

End Class
End Namespace
