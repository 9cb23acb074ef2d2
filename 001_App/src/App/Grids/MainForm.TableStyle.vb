' Builds the column layout RecordGrid uses to show its records. It creates one DataGridTableStyle
' and adds one text-box column style per field; each style binds to a data column by MappingName
' and is labelled by HeaderText. The first twenty columns use literal names, widths and null
' placeholders. The later ones take their mapping names, headers, null texts and some format
' strings from GetString and GetText calls made at run time. The grid shows column styles in the
' order they are added, so the Add sequence sets the left-to-right layout, and the variable
' numbers play no part in it.
Imports System.Data.SqlClient
Imports App.Lookup
Imports Messages

Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form


        ''' <summary>
        ''' Each call creates a fresh table style and appends it to RecordGrid.TableStyles. Nothing
        ''' here removes a style added earlier, so a second call leaves the grid holding two.
        ''' RecordGrid must already exist when this runs, because the style is handed to it before
        ''' most columns are built. If any lookup call below throws, the method stops partway. The
        ''' columns added up to that point stay in the style the grid already holds, so the grid
        ''' keeps a partial layout rather than none.
        ''' </summary>
        Private Sub InitializeTableStyle()

            ' Every column style below goes into this one object's GridColumnStyles collection.
            ' The collection's index order becomes the grid's column order from left to right, so
            ' inserting a block between two others moves every later column one place to the
            ' right.
            Dim tableStyle As New DataGridTableStyle()
            ' Rows alternate between the style's ordinary back color and AliceBlue, so only every
            ' other row takes this color.
            tableStyle.AlternatingBackColor = Color.AliceBlue
            ' Selected rows are painted LightSteelBlue in place of either row color, so a
            ' selection shows the same on plain rows and on AliceBlue rows.
            tableStyle.SelectionBackColor = Color.LightSteelBlue

            ' Every column follows the same steps: create the style, name the data column it binds
            ' to, set the header and width, choose what a database null shows as, then Add it.
            ' MappingName is matched against the bound column's name. HeaderText is free text
            ' shown to the user, so the two may differ, as they do here in case only.
            Dim col0 As New DataGridTextBoxColumn()
            col0.MappingName = "Eft_id"
            col0.HeaderText = "eft_id"
            ' Width is in pixels. The first fourteen columns in Add order take
            ' 120+125+125+75+130+130+130+130+190+190+130+75+75+110 = 1735 pixels. A grid narrower
            ' than that makes the user scroll sideways to reach the fifteenth column and
            ' everything after it.
            col0.Width = 120
            ' A cell whose value is DBNull is drawn with this text instead of being left blank, so
            ' a missing value shows up plainly in the grid.
            col0.NullText = "NULL"
            col0.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            ' ReadOnly False lets the user edit cells in this column. The same setting is repeated
            ' for every column below, so no column is locked at the style level.
            col0.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col0)
            ' The style joins the grid after only its first column. The grid now holds a reference
            ' to this same object, so each later GridColumnStyles.Add in this method extends the
            ' layout RecordGrid uses, even though the style is already attached.
            RecordGrid.TableStyles.Add(tableStyle)

            Dim col1 As New DataGridTextBoxColumn()
            ' The binding name and the header differ entirely here. Users see representative while
            ' the data column is matched as Rspid, so changing the header does not touch the
            ' binding, and changing the mapping name does not change what users read.
            col1.MappingName = "Rspid"
            col1.HeaderText = "representative"
            col1.Width = 125
            col1.NullText = "NULL"
            col1.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col1.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col1)


            ' Visual Basic identifiers are not case-sensitive, so Col2 is the same name as col2.
            ' No other local called col2 may be declared in this method, or the code will not
            ' compile.
            Dim Col2 As New DataGridTextBoxColumn()
            Col2.MappingName = "ClientId"
            Col2.HeaderText = "Client Id"
            Col2.Width = 125
            Col2.NullText = "NULL"
            Col2.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            Col2.ReadOnly = False
            tableStyle.GridColumnStyles.Add(Col2)

            ' Declared as col5 but added fourth. The variable numbers skip and reorder freely, and
            ' only the Add sequence places columns. So far the display reads eft_id,
            ' representative, Client Id, then method.
            Dim col5 As New DataGridTextBoxColumn()
            col5.MappingName = "Method"
            col5.HeaderText = "method"
            ' At 75 pixels this is one of the narrowest columns. Longer values are cut off at the
            ' column edge until the user widens the column by dragging its header border.
            col5.Width = 75
            col5.NullText = "NULL"
            col5.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col5.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col5)


            Dim col8 As New DataGridTextBoxColumn()
            ' FullName shows under the header Client Name. Like the other literal columns without
            ' a Format, it displays each value in its plain string form.
            col8.MappingName = "FullName"
            col8.HeaderText = "Client Name"
            col8.Width = 130
            col8.NullText = "NULL"
            col8.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col8.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col8)

            Dim col9 As New DataGridTextBoxColumn()
            ' CheckNo, RouteNo and AccountNo follow as three 130-pixel columns. With no Format
            ' set, each value appears in its default string form exactly as the bound column
            ' supplies it.
            col9.MappingName = "CheckNo"
            col9.HeaderText = "Check No"
            col9.Width = 130
            col9.NullText = "NULL"
            col9.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col9.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col9)

            Dim col10 As New DataGridTextBoxColumn()
            ' Only the header is shortened to Rt No; the binding still needs a data column named
            ' RouteNo.
            col10.MappingName = "RouteNo"
            col10.HeaderText = "Rt No"
            col10.Width = 130
            col10.NullText = "NULL"
            col10.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col10.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col10)

            Dim col11 As New DataGridTextBoxColumn()
            ' The header reads Acct No while the binding uses the full name AccountNo. A data
            ' source that names the field differently leaves this column without data to show.
            col11.MappingName = "AccountNo"
            col11.HeaderText = "Acct No"
            col11.Width = 130
            col11.NullText = "NULL"
            col11.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col11.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col11)

            Dim col12 As New DataGridTextBoxColumn()
            ' SpPercentage gets one of the widest slots, 190 pixels, but no Format. A stored
            ' fraction such as 0.125 therefore appears as 0.125 in a culture that uses a decimal
            ' point, not as a percentage; the % sign exists only in the header text.
            col12.MappingName = "SpPercentage"
            col12.HeaderText = "Sp %"
            col12.Width = 190
            col12.NullText = "NULL"
            col12.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col12.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col12)

            Dim col13 As New DataGridTextBoxColumn()
            ' Dealer shares the 190-pixel width with SpPercentage. Together these two take 380 of
            ' the 1735 pixels used by the first fourteen columns.
            col13.MappingName = "Dealer"
            col13.HeaderText = "Dealer"
            col13.Width = 190
            col13.NullText = "NULL"
            col13.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col13.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col13)

            Dim col14 As New DataGridTextBoxColumn()
            ' Direct returns to the common 130-pixel width and, like its neighbours, has no
            ' Format.
            col14.MappingName = "Direct"
            col14.HeaderText = "Direct"
            col14.Width = 130
            col14.NullText = "NULL"
            col14.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col14.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col14)

            Dim col3 As New DataGridTextBoxColumn()
            ' col3 is added twelfth, after Direct, despite its low number. Moving this block
            ' changes where Accepted appears in the grid but not the field it binds to.
            col3.MappingName = "Accepted"
            col3.HeaderText = "Accepted"
            col3.Width = 75
            col3.NullText = "NULL"
            col3.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col3.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col3)

            Dim col16 As New DataGridTextBoxColumn()
            ' The header text is Decline while the binding name is Declined. A search for the
            ' header text will not find the mapped field name.
            col16.MappingName = "Declined"
            col16.HeaderText = "Decline"
            col16.Width = 75
            col16.NullText = "NULL"
            col16.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col16.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col16)

            Dim col17 As New DataGridTextBoxColumn()
            ' Denominator closes the run of unformatted literal columns at 110 pixels. It is the
            ' fourteenth column in Add order.
            col17.MappingName = "Denominator"
            col17.HeaderText = "Denominator"
            col17.Width = 110
            col17.NullText = "NULL"
            col17.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col17.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col17)

            Dim col18 As New DataGridTextBoxColumn()
            ' This column and col0 both carry the header eft_id, so the grid shows two columns
            ' with the same caption, at positions 1 and 15. Header text does not have to be
            ' unique; mapping names are the only values compared when a column style is added.
            col18.HeaderText = "eft_id"
            col18.Width = 130
            col18.NullText = "NULL"
            col18.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col18.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col18)
            ' Named after the Add: Mono's Add compares mapping names ignoring case and would refuse
            ' "Eft_Id" beside col0's "Eft_id"; .NET compares them exactly, in the Add and in a rename.
            col18.MappingName = "Eft_Id"

            Dim col19 As New DataGridTextBoxColumn()
            col19.MappingName = "gross_spread"
            col19.HeaderText = "gross_spread"
            col19.Width = 130
            col19.NullText = "NULL"
            ' c is the standard currency format specifier, applied to values that can format
            ' themselves. No FormatInfo is set, so the current culture decides the symbol,
            ' separators and decimals. For example, 1234.5 shows as $1,234.50 under en-US and with
            ' another symbol and grouping under other cultures.
            col19.Format = "c"
            ' Left alignment applies to the currency columns as well. Amounts of different lengths
            ' therefore line up by their first character, not by their decimal point.
            col19.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col19.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col19)

            Dim col20 As New DataGridTextBoxColumn()
            ' Effective_Date has no Format, so each value appears in its default string form for
            ' the current culture. A date-and-time value may therefore show its time part as well
            ' as the date.
            col20.MappingName = "Effective_Date"
            col20.HeaderText = "effective_date"
            col20.Width = 170
            col20.NullText = "NULL"
            col20.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col20.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col20)


            Dim col21 As New DataGridTextBoxColumn()
            ' Adj_earnings has no currency Format, unlike gross_spread and adjustments. A value of
            ' 1234.5 appears as plain 1234.5, while those two columns would show $1,234.50 under
            ' en-US.
            col21.MappingName = "Adj_earnings"
            col21.HeaderText = "adj_earnings"
            col21.Width = 130
            col21.NullText = "NULL"
            col21.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col21.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col21)

            Dim col22 As New DataGridTextBoxColumn()
            col22.MappingName = "Batch_Id"
            col22.HeaderText = "batch_id"
            col22.Width = 130
            col22.NullText = "NULL"
            ' Batch_Id is the first column whose Format comes from a lookup call instead of a
            ' literal. The returned string shapes the text only for values that can format
            ' themselves; other values show their plain string form.
            col22.Format = LookupTables4.GetString(393196344)
            col22.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col22.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col22)


            Dim col92 As New DataGridTextBoxColumn()
            ' adjustments is the twentieth column and the last one with a literal mapping name. It
            ' uses the same currency format as gross_spread, so the two render alike; for example,
            ' 0.5 shows as $0.50 under en-US.
            col92.MappingName = "adjustments"
            col92.HeaderText = "adjustments"
            col92.Width = 130
            col92.NullText = "NULL"
            col92.Format = "c"
            col92.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col92.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col92)

            Dim col121 As New DataGridTextBoxColumn()
            ' From here to the end, every text property of a column comes from a GetString or
            ' GetText call made when this method runs. The calls run in statement order, mapping
            ' name first. Add checks mapping names, so each returned mapping name must differ from
            ' every earlier one, including the twenty literal names above, or that Add is refused
            ' and the method stops there.
            col121.MappingName = LookupTables.GetString(393196342)
            col121.HeaderText = StringTable.GetString(393196764)
            col121.Width = 160
            ' NullText also comes from a lookup here, where the first twenty columns used the
            ' literal NULL. DBNull cells in these columns show whatever that call returns.
            col121.NullText = StringTables.GetString(1577521140)
            ' Format is used exactly as returned. col223 later makes the identical
            ' Lexicon.GetString(393196335) call for its own Format, so the two columns format
            ' alike as long as that call returns the same string each time.
            col121.Format = Lexicon.GetString(393196335)
            col121.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col121.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col121)

            Dim col122 As New DataGridTextBoxColumn()
            ' This block calls four different lookup classes. The pattern repeats in col214 and
            ' col224, which make this column's LookupTables5 null-text call and LookupTables3
            ' format call unchanged.
            col122.MappingName = LookupTables7.GetString(393196772)
            col122.HeaderText = LookupTables6.GetString(393196864)
            col122.Width = 130
            col122.NullText = LookupTables5.GetString(393197341)
            col122.Format = LookupTables3.GetString(393196758)
            col122.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col122.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col122)

            Dim col123 As New DataGridTextBoxColumn()
            ' col123 sets no Format, so its values appear in their default string form even though
            ' col122 and col124 on either side are formatted.
            col123.MappingName = LookupTables4.GetString(393196351)
            col123.HeaderText = StringTables.GetString(1577520092)
            col123.Width = 130
            col123.NullText = LookupTables.GetString(393197369)
            col123.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col123.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col123)

            Dim col124 As New DataGridTextBoxColumn()
            col124.MappingName = LookupTables6.GetString(393196692)
            col124.HeaderText = LookupTables2.GetText(393196678)
            col124.Width = 130
            col124.NullText = LookupTables3.GetString(393197369)
            ' col220 repeats this exact LookupTables7.GetString(393196773) format call, so the two
            ' columns share whatever format string it returns.
            col124.Format = LookupTables7.GetString(393196773)
            col124.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col124.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col124)

            Dim col125 As New DataGridTextBoxColumn()
            ' col125 begins an alternating run that lasts to col204. Odd-numbered columns take
            ' mapping names from StringTables.GetString, headers from Lexicon.GetString and null
            ' text from StringTable.GetString(393197363). Even-numbered ones use
            ' LookupTables2.GetText, LookupTables5.GetString and
            ' LookupTables7.GetString(393197369). The alternation changes only where each string
            ' comes from; every column is built and added the same way.
            col125.MappingName = StringTables.GetString(1577520093)
            col125.HeaderText = Lexicon.GetString(393196334)
            col125.Width = 130
            ' The same null-text call runs again in each block of the run, once per column. Each
            ' column stores its own copy of the result in NullText, so changing one column's null
            ' text means editing only that block.
            col125.NullText = StringTable.GetString(393197363)
            col125.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col125.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col125)

            Dim col126 As New DataGridTextBoxColumn()
            col126.MappingName = LookupTables2.GetText(393196677)
            col126.HeaderText = LookupTables5.GetString(393196774)
            col126.Width = 130
            col126.NullText = LookupTables7.GetString(393197369)
            col126.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col126.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col126)

            Dim col127 As New DataGridTextBoxColumn()
            col127.MappingName = StringTables.GetString(1577520094)
            col127.HeaderText = Lexicon.GetString(393196333)
            col127.Width = 130
            col127.NullText = StringTable.GetString(393197363)
            col127.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col127.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col127)

            Dim col128 As New DataGridTextBoxColumn()
            col128.MappingName = LookupTables2.GetText(393196676)
            col128.HeaderText = LookupTables5.GetString(393196773)
            ' col128 widens to 160 pixels while the columns beside it stay at 130. In this
            ' lookup-driven part, widths range from 130 to 190 pixels and do not follow the
            ' odd-even alternation.
            col128.Width = 160
            col128.NullText = LookupTables7.GetString(393197369)
            col128.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col128.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col128)

            Dim col129 As New DataGridTextBoxColumn()
            col129.MappingName = StringTables.GetString(1577520095)
            col129.HeaderText = Lexicon.GetString(393196332)
            col129.Width = 130
            col129.NullText = StringTable.GetString(393197363)
            col129.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col129.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col129)

            Dim col130 As New DataGridTextBoxColumn()
            col130.MappingName = LookupTables2.GetText(393196795)
            col130.HeaderText = LookupTables5.GetString(393196772)
            col130.Width = 130
            col130.NullText = LookupTables7.GetString(393197369)
            col130.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col130.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col130)

            Dim col131 As New DataGridTextBoxColumn()
            col131.MappingName = StringTables.GetString(1577520088)
            col131.HeaderText = Lexicon.GetString(393196323)
            col131.Width = 130
            col131.NullText = StringTable.GetString(393197363)
            col131.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col131.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col131)

            Dim col132 As New DataGridTextBoxColumn()
            col132.MappingName = LookupTables2.GetText(393196794)
            col132.HeaderText = LookupTables5.GetString(393196763)
            col132.Width = 160
            col132.NullText = LookupTables7.GetString(393197369)
            col132.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col132.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col132)

            Dim col133 As New DataGridTextBoxColumn()
            col133.MappingName = StringTables.GetString(1577520089)
            col133.HeaderText = Lexicon.GetString(393196322)
            col133.Width = 160
            col133.NullText = StringTable.GetString(393197363)
            col133.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col133.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col133)

            Dim col134 As New DataGridTextBoxColumn()
            col134.MappingName = LookupTables2.GetText(393196793)
            col134.HeaderText = LookupTables5.GetString(393196762)
            col134.Width = 140
            col134.NullText = LookupTables7.GetString(393197369)
            col134.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col134.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col134)

            Dim col135 As New DataGridTextBoxColumn()
            col135.MappingName = StringTables.GetString(1577520090)
            col135.HeaderText = Lexicon.GetString(393196321)
            col135.Width = 140
            col135.NullText = StringTable.GetString(393197363)
            col135.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col135.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col135)

            Dim col136 As New DataGridTextBoxColumn()
            ' Later blocks repeat the same shape. Deleting a whole block removes that column,
            ' moves every later column one place left, and frees its mapping name for reuse.
            col136.MappingName = LookupTables2.GetText(393196792)
            col136.HeaderText = LookupTables5.GetString(393196761)
            col136.Width = 140
            col136.NullText = LookupTables7.GetString(393197369)
            col136.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col136.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col136)

            Dim col137 As New DataGridTextBoxColumn()
            col137.MappingName = StringTables.GetString(1577520091)
            col137.HeaderText = Lexicon.GetString(393196320)
            col137.Width = 130
            col137.NullText = StringTable.GetString(393197363)
            col137.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col137.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col137)

            Dim col138 As New DataGridTextBoxColumn()
            col138.MappingName = LookupTables2.GetText(393196799)
            col138.HeaderText = LookupTables5.GetString(393196760)
            col138.Width = 130
            col138.NullText = LookupTables7.GetString(393197369)
            col138.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col138.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col138)

            Dim col139 As New DataGridTextBoxColumn()
            ' col139 is the 39th column in Add order: the twenty literal columns plus col121
            ' through col139. For columns from col121 on, subtracting 100 from the variable number
            ' gives the position.
            col139.MappingName = StringTables.GetString(1577520068)
            col139.HeaderText = Lexicon.GetString(393196327)
            col139.Width = 140
            col139.NullText = StringTable.GetString(393197363)
            col139.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col139.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col139)

            Dim col140 As New DataGridTextBoxColumn()
            col140.MappingName = LookupTables2.GetText(393196798)
            col140.HeaderText = LookupTables5.GetString(393196767)
            col140.Width = 140
            col140.NullText = LookupTables7.GetString(393197369)
            col140.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col140.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col140)

            Dim col141 As New DataGridTextBoxColumn()
            col141.MappingName = StringTables.GetString(1577520069)
            col141.HeaderText = Lexicon.GetString(393196326)
            col141.Width = 140
            col141.NullText = StringTable.GetString(393197363)
            col141.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col141.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col141)

            Dim col142 As New DataGridTextBoxColumn()
            col142.MappingName = LookupTables2.GetText(393196797)
            col142.HeaderText = LookupTables5.GetString(393196766)
            col142.Width = 140
            col142.NullText = LookupTables7.GetString(393197369)
            col142.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col142.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col142)

            Dim col143 As New DataGridTextBoxColumn()
            col143.MappingName = StringTables.GetString(1577520070)
            col143.HeaderText = Lexicon.GetString(393196325)
            col143.Width = 140
            col143.NullText = StringTable.GetString(393197363)
            col143.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col143.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col143)

            Dim col144 As New DataGridTextBoxColumn()
            col144.MappingName = LookupTables2.GetText(393196796)
            col144.HeaderText = LookupTables5.GetString(393196765)
            col144.Width = 140
            col144.NullText = LookupTables7.GetString(393197369)
            col144.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col144.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col144)

            Dim col145 As New DataGridTextBoxColumn()
            col145.MappingName = StringTables.GetString(1577520071)
            col145.HeaderText = Lexicon.GetString(393196324)
            col145.Width = 140
            col145.NullText = StringTable.GetString(393197363)
            col145.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col145.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col145)

            Dim col146 As New DataGridTextBoxColumn()
            col146.MappingName = LookupTables2.GetText(393196787)
            ' The header here comes from LookupTables5.GetString while the null text comes from
            ' LookupTables7.GetString. Both are separate calls from the mapping-name call, so a
            ' block can end up with a header that has nothing to do with its binding.
            col146.HeaderText = LookupTables5.GetString(393196764)
            col146.Width = 160
            col146.NullText = LookupTables7.GetString(393197369)
            col146.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col146.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col146)

            Dim col147 As New DataGridTextBoxColumn()
            col147.MappingName = StringTables.GetString(1577520064)
            col147.HeaderText = Lexicon.GetString(393196315)
            col147.Width = 160
            col147.NullText = StringTable.GetString(393197363)
            col147.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col147.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col147)

            Dim col148 As New DataGridTextBoxColumn()
            col148.MappingName = LookupTables2.GetText(393196786)
            col148.HeaderText = LookupTables5.GetString(393196755)
            col148.Width = 160
            col148.NullText = LookupTables7.GetString(393197369)
            col148.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col148.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col148)

            Dim col149 As New DataGridTextBoxColumn()
            col149.MappingName = StringTables.GetString(1577520065)
            col149.HeaderText = Lexicon.GetString(393196314)
            col149.Width = 160
            col149.NullText = StringTable.GetString(393197363)
            col149.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col149.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col149)

            Dim col150 As New DataGridTextBoxColumn()
            col150.MappingName = LookupTables2.GetText(393196785)
            col150.HeaderText = LookupTables5.GetString(393196754)
            col150.Width = 160
            col150.NullText = LookupTables7.GetString(393197369)
            col150.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col150.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col150)

            Dim col151 As New DataGridTextBoxColumn()
            col151.MappingName = StringTables.GetString(1577520066)
            ' Lexicon.GetString ids in the odd blocks fall as the column numbers rise, but not in
            ' strict steps. Each block's ids have to be read from that block rather than worked
            ' out from its neighbours.
            col151.HeaderText = Lexicon.GetString(393196313)
            col151.Width = 160
            col151.NullText = StringTable.GetString(393197363)
            col151.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col151.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col151)

            Dim col152 As New DataGridTextBoxColumn()
            col152.MappingName = LookupTables2.GetText(393196784)
            col152.HeaderText = LookupTables5.GetString(393196753)
            col152.Width = 160
            col152.NullText = LookupTables7.GetString(393197369)
            col152.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col152.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col152)

            Dim col153 As New DataGridTextBoxColumn()
            col153.MappingName = StringTables.GetString(1577520067)
            col153.HeaderText = Lexicon.GetString(393196312)
            col153.Width = 160
            col153.NullText = StringTable.GetString(393197363)
            col153.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col153.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col153)

            Dim col154 As New DataGridTextBoxColumn()
            col154.MappingName = LookupTables2.GetText(393196791)
            col154.HeaderText = LookupTables5.GetString(393196752)
            col154.Width = 160
            col154.NullText = LookupTables7.GetString(393197369)
            col154.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col154.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col154)

            Dim col155 As New DataGridTextBoxColumn()
            col155.MappingName = StringTables.GetString(1577520076)
            col155.HeaderText = Lexicon.GetString(393196319)
            col155.Width = 160
            col155.NullText = StringTable.GetString(393197363)
            col155.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col155.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col155)

            Dim col156 As New DataGridTextBoxColumn()
            col156.MappingName = LookupTables2.GetText(393196790)
            col156.HeaderText = LookupTables5.GetString(393196759)
            col156.Width = 160
            col156.NullText = LookupTables7.GetString(393197369)
            col156.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col156.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col156)

            Dim col157 As New DataGridTextBoxColumn()
            col157.MappingName = StringTables.GetString(1577520077)
            col157.HeaderText = Lexicon.GetString(393196318)
            col157.Width = 160
            col157.NullText = StringTable.GetString(393197363)
            col157.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col157.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col157)

            Dim col158 As New DataGridTextBoxColumn()
            col158.MappingName = LookupTables2.GetText(393196789)
            col158.HeaderText = LookupTables5.GetString(393196758)
            col158.Width = 160
            col158.NullText = LookupTables7.GetString(393197369)
            col158.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col158.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col158)

            Dim col159 As New DataGridTextBoxColumn()
            col159.MappingName = StringTables.GetString(1577520078)
            col159.HeaderText = Lexicon.GetString(393196317)
            col159.Width = 160
            col159.NullText = StringTable.GetString(393197363)
            col159.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col159.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col159)

            Dim col160 As New DataGridTextBoxColumn()
            col160.MappingName = LookupTables2.GetText(393196788)
            col160.HeaderText = LookupTables5.GetString(393196757)
            col160.Width = 160
            col160.NullText = LookupTables7.GetString(393197369)
            col160.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col160.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col160)

            Dim col161 As New DataGridTextBoxColumn()
            col161.MappingName = StringTables.GetString(1577520079)
            col161.HeaderText = Lexicon.GetString(393196316)
            col161.Width = 160
            col161.NullText = StringTable.GetString(393197363)
            col161.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col161.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col161)

            Dim col162 As New DataGridTextBoxColumn()
            col162.MappingName = LookupTables2.GetText(393196779)
            col162.HeaderText = LookupTables5.GetString(393196756)
            col162.Width = 160
            col162.NullText = LookupTables7.GetString(393197369)
            col162.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col162.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col162)

            Dim col163 As New DataGridTextBoxColumn()
            col163.MappingName = StringTables.GetString(1577520072)
            col163.HeaderText = Lexicon.GetString(393196307)
            col163.Width = 160
            col163.NullText = StringTable.GetString(393197363)
            col163.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col163.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col163)

            Dim col164 As New DataGridTextBoxColumn()
            col164.MappingName = LookupTables2.GetText(393196778)
            col164.HeaderText = LookupTables5.GetString(393196747)
            ' col164 takes 190 pixels, the widest setting in the lookup-driven part, a width
            ' matched by col176.
            col164.Width = 190
            col164.NullText = LookupTables7.GetString(393197369)
            col164.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col164.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col164)

            Dim col165 As New DataGridTextBoxColumn()
            col165.MappingName = StringTables.GetString(1577520073)
            col165.HeaderText = Lexicon.GetString(393196306)
            col165.Width = 140
            col165.NullText = StringTable.GetString(393197363)
            col165.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col165.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col165)

            Dim col166 As New DataGridTextBoxColumn()
            col166.MappingName = LookupTables2.GetText(393196777)
            col166.HeaderText = LookupTables5.GetString(393196746)
            col166.Width = 140
            col166.NullText = LookupTables7.GetString(393197369)
            col166.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col166.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col166)

            Dim col167 As New DataGridTextBoxColumn()
            col167.MappingName = StringTables.GetString(1577520074)
            col167.HeaderText = Lexicon.GetString(393196305)
            col167.Width = 140
            col167.NullText = StringTable.GetString(393197363)
            col167.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col167.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col167)

            Dim col168 As New DataGridTextBoxColumn()
            col168.MappingName = LookupTables2.GetText(393196776)
            col168.HeaderText = LookupTables5.GetString(393196745)
            col168.Width = 140
            col168.NullText = LookupTables7.GetString(393197369)
            col168.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col168.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col168)

            Dim col169 As New DataGridTextBoxColumn()
            col169.MappingName = StringTables.GetString(1577520075)
            col169.HeaderText = Lexicon.GetString(393196304)
            col169.Width = 140
            col169.NullText = StringTable.GetString(393197363)
            col169.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col169.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col169)

            Dim col170 As New DataGridTextBoxColumn()
            col170.MappingName = LookupTables2.GetText(393196783)
            col170.HeaderText = LookupTables5.GetString(393196744)
            col170.Width = 140
            col170.NullText = LookupTables7.GetString(393197369)
            col170.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col170.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col170)

            Dim col171 As New DataGridTextBoxColumn()
            col171.MappingName = StringTables.GetString(1577520116)
            col171.HeaderText = Lexicon.GetString(393196311)
            col171.Width = 140
            col171.NullText = StringTable.GetString(393197363)
            col171.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col171.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col171)

            Dim col172 As New DataGridTextBoxColumn()
            col172.MappingName = LookupTables2.GetText(393196782)
            col172.HeaderText = LookupTables5.GetString(393196751)
            col172.Width = 140
            col172.NullText = LookupTables7.GetString(393197369)
            col172.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col172.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col172)

            Dim col173 As New DataGridTextBoxColumn()
            col173.MappingName = StringTables.GetString(1577520117)
            col173.HeaderText = Lexicon.GetString(393196310)
            col173.Width = 140
            col173.NullText = StringTable.GetString(393197363)
            col173.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col173.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col173)

            Dim col174 As New DataGridTextBoxColumn()
            col174.MappingName = LookupTables2.GetText(393196781)
            col174.HeaderText = LookupTables5.GetString(393196750)
            col174.Width = 140
            col174.NullText = LookupTables7.GetString(393197369)
            col174.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col174.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col174)

            Dim col175 As New DataGridTextBoxColumn()
            col175.MappingName = StringTables.GetString(1577520118)
            col175.HeaderText = Lexicon.GetString(393196309)
            col175.Width = 160
            col175.NullText = StringTable.GetString(393197363)
            col175.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col175.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col175)

            Dim col176 As New DataGridTextBoxColumn()
            col176.MappingName = LookupTables2.GetText(393196780)
            col176.HeaderText = LookupTables5.GetString(393196749)
            col176.Width = 190
            col176.NullText = LookupTables7.GetString(393197369)
            col176.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col176.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col176)

            Dim col177 As New DataGridTextBoxColumn()
            col177.MappingName = StringTables.GetString(1577520119)
            col177.HeaderText = Lexicon.GetString(393196308)
            col177.Width = 140
            col177.NullText = StringTable.GetString(393197363)
            col177.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col177.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col177)

            Dim col178 As New DataGridTextBoxColumn()
            col178.MappingName = LookupTables2.GetText(393196771)
            col178.HeaderText = LookupTables5.GetString(393196748)
            col178.Width = 140
            col178.NullText = LookupTables7.GetString(393197369)
            col178.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col178.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col178)

            Dim col179 As New DataGridTextBoxColumn()
            col179.MappingName = StringTables.GetString(1577520112)
            col179.HeaderText = Lexicon.GetString(393196299)
            ' col179 uses 150 pixels, a width that also appears for col186 and nowhere else among
            ' the lookup-driven columns.
            col179.Width = 150
            col179.NullText = StringTable.GetString(393197363)
            col179.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col179.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col179)

            Dim col180 As New DataGridTextBoxColumn()
            col180.MappingName = LookupTables2.GetText(393196770)
            col180.HeaderText = LookupTables5.GetString(393196739)
            col180.Width = 140
            col180.NullText = LookupTables7.GetString(393197369)
            col180.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col180.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col180)

            Dim col181 As New DataGridTextBoxColumn()
            col181.MappingName = StringTables.GetString(1577520113)
            col181.HeaderText = Lexicon.GetString(393196298)
            ' col181 is set to 170 pixels. The odd widths in this region (150, 170, 175, 190) are
            ' fixed per block and do not depend on the strings the lookups return.
            col181.Width = 170
            col181.NullText = StringTable.GetString(393197363)
            col181.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col181.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col181)

            Dim col182 As New DataGridTextBoxColumn()
            col182.MappingName = LookupTables2.GetText(393196769)
            col182.HeaderText = LookupTables5.GetString(393196738)
            col182.Width = 140
            col182.NullText = LookupTables7.GetString(393197369)
            col182.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col182.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col182)

            Dim col183 As New DataGridTextBoxColumn()
            col183.MappingName = StringTables.GetString(1577520114)
            col183.HeaderText = Lexicon.GetString(393196297)
            col183.Width = 140
            col183.NullText = StringTable.GetString(393197363)
            col183.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col183.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col183)

            Dim col184 As New DataGridTextBoxColumn()
            col184.MappingName = LookupTables2.GetText(393196768)
            col184.HeaderText = LookupTables5.GetString(393196737)
            col184.Width = 140
            col184.NullText = LookupTables7.GetString(393197369)
            col184.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col184.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col184)

            Dim col185 As New DataGridTextBoxColumn()
            col185.MappingName = StringTables.GetString(1577520236)
            col185.HeaderText = Lexicon.GetString(393196296)
            col185.Width = 140
            col185.NullText = StringTable.GetString(393197363)
            col185.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col185.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col185)

            Dim col186 As New DataGridTextBoxColumn()
            col186.MappingName = LookupTables2.GetText(393196651)
            col186.HeaderText = LookupTables5.GetString(393196736)
            col186.Width = 150
            col186.NullText = LookupTables7.GetString(393197369)
            col186.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col186.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col186)

            Dim col187 As New DataGridTextBoxColumn()
            col187.MappingName = StringTables.GetString(1577520237)
            col187.HeaderText = Lexicon.GetString(393196303)
            col187.Width = 160
            col187.NullText = StringTable.GetString(393197363)
            col187.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col187.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col187)

            Dim col188 As New DataGridTextBoxColumn()
            col188.MappingName = LookupTables2.GetText(393196775)
            col188.HeaderText = LookupTables5.GetString(393196743)
            col188.Width = 160
            col188.NullText = LookupTables7.GetString(393197369)
            col188.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col188.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col188)

            Dim col189 As New DataGridTextBoxColumn()
            col189.MappingName = StringTables.GetString(1577520115)
            col189.HeaderText = Lexicon.GetString(393196302)
            col189.Width = 160
            col189.NullText = StringTable.GetString(393197363)
            col189.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col189.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col189)

            Dim col190 As New DataGridTextBoxColumn()
            col190.MappingName = LookupTables2.GetText(393196774)
            col190.HeaderText = LookupTables5.GetString(393196742)
            col190.Width = 140
            col190.NullText = LookupTables7.GetString(393197369)
            col190.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col190.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col190)

            Dim col191 As New DataGridTextBoxColumn()
            col191.MappingName = StringTables.GetString(1577520124)
            col191.HeaderText = Lexicon.GetString(393196301)
            col191.Width = 140
            col191.NullText = StringTable.GetString(393197363)
            col191.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col191.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col191)

            Dim col192 As New DataGridTextBoxColumn()
            col192.MappingName = LookupTables2.GetText(393196773)
            col192.HeaderText = LookupTables5.GetString(393196741)
            col192.Width = 140
            col192.NullText = LookupTables7.GetString(393197369)
            col192.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col192.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col192)

            Dim col193 As New DataGridTextBoxColumn()
            col193.MappingName = StringTables.GetString(1577520125)
            col193.HeaderText = Lexicon.GetString(393196300)
            col193.Width = 140
            col193.NullText = StringTable.GetString(393197363)
            col193.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col193.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col193)

            Dim col194 As New DataGridTextBoxColumn()
            col194.MappingName = LookupTables2.GetText(393196772)
            col194.HeaderText = LookupTables5.GetString(393196740)
            col194.Width = 140
            col194.NullText = LookupTables7.GetString(393197369)
            col194.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col194.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col194)

            Dim col195 As New DataGridTextBoxColumn()
            col195.MappingName = StringTables.GetString(1577520190)
            col195.HeaderText = Lexicon.GetString(393196291)
            col195.Width = 160
            col195.NullText = StringTable.GetString(393197363)
            col195.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col195.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col195)

            Dim col196 As New DataGridTextBoxColumn()
            col196.MappingName = LookupTables2.GetText(393196763)
            col196.HeaderText = LookupTables5.GetString(393196347)
            col196.Width = 140
            col196.NullText = LookupTables7.GetString(393197369)
            col196.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col196.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col196)

            Dim col197 As New DataGridTextBoxColumn()
            col197.MappingName = StringTables.GetString(1577520126)
            col197.HeaderText = Lexicon.GetString(393196290)
            col197.Width = 160
            col197.NullText = StringTable.GetString(393197363)
            col197.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col197.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col197)

            Dim col198 As New DataGridTextBoxColumn()
            col198.MappingName = LookupTables2.GetText(393196762)
            col198.HeaderText = LookupTables5.GetString(393196346)
            ' col198 is 175 pixels wide, its only width of that size; the columns around it use
            ' 160.
            col198.Width = 175
            col198.NullText = LookupTables7.GetString(393197369)
            col198.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col198.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col198)

            Dim col199 As New DataGridTextBoxColumn()
            col199.MappingName = StringTables.GetString(1577520127)
            col199.HeaderText = Lexicon.GetString(393196289)
            col199.Width = 160
            col199.NullText = StringTable.GetString(393197363)
            col199.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col199.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col199)

            Dim col200 As New DataGridTextBoxColumn()
            col200.MappingName = LookupTables2.GetText(393196761)
            col200.HeaderText = LookupTables5.GetString(393196345)
            col200.Width = 160
            col200.NullText = LookupTables7.GetString(393197369)
            col200.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col200.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col200)

            Dim col201 As New DataGridTextBoxColumn()
            col201.MappingName = StringTables.GetString(1577520120)
            col201.HeaderText = Lexicon.GetString(393196288)
            col201.Width = 160
            col201.NullText = StringTable.GetString(393197363)
            col201.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col201.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col201)

            Dim col202 As New DataGridTextBoxColumn()
            col202.MappingName = LookupTables2.GetText(393196760)
            col202.HeaderText = LookupTables5.GetString(393196344)
            col202.Width = 160
            col202.NullText = LookupTables7.GetString(393197369)
            col202.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col202.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col202)

            Dim col203 As New DataGridTextBoxColumn()
            col203.MappingName = StringTables.GetString(1577520121)
            col203.HeaderText = Lexicon.GetString(393196295)
            col203.Width = 140
            col203.NullText = StringTable.GetString(393197363)
            col203.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col203.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col203)

            Dim col204 As New DataGridTextBoxColumn()
            col204.MappingName = LookupTables2.GetText(393196767)
            col204.HeaderText = LookupTables5.GetString(393196351)
            col204.Width = 140
            col204.NullText = LookupTables7.GetString(393197369)
            ' col204 is the one column in the alternating run that sets a Format. It closes the
            ' run, and the blocks after it draw their strings from a different mix of lookup
            ' classes.
            col204.Format = LookupTables6.GetString(393197311)
            col204.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col204.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col204)

            Dim col205 As New DataGridTextBoxColumn()
            ' From col205 to col210, odd columns take mapping names from Lexicon.GetString,
            ' headers from LookupTables.GetString and null text from
            ' LookupTables4.GetString(393197363). Even columns take mapping names from
            ' LookupTables5.GetString, headers from LookupTables3.GetString and null text from
            ' LookupTables6.GetString(393197354).
            col205.MappingName = Lexicon.GetString(393196294)
            col205.HeaderText = LookupTables.GetString(393196341)
            col205.Width = 160
            col205.NullText = LookupTables4.GetString(393197363)
            col205.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col205.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col205)

            Dim col206 As New DataGridTextBoxColumn()
            col206.MappingName = LookupTables5.GetString(393196350)
            col206.HeaderText = LookupTables3.GetString(393196757)
            col206.Width = 160
            col206.NullText = LookupTables6.GetString(393197354)
            col206.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col206.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col206)

            Dim col207 As New DataGridTextBoxColumn()
            col207.MappingName = Lexicon.GetString(393196293)
            col207.HeaderText = LookupTables.GetString(393196340)
            col207.Width = 160
            col207.NullText = LookupTables4.GetString(393197363)
            col207.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col207.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col207)

            Dim col208 As New DataGridTextBoxColumn()
            col208.MappingName = LookupTables5.GetString(393196349)
            col208.HeaderText = LookupTables3.GetString(393196756)
            col208.Width = 160
            col208.NullText = LookupTables6.GetString(393197354)
            col208.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col208.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col208)

            Dim col209 As New DataGridTextBoxColumn()
            col209.MappingName = Lexicon.GetString(393196292)
            col209.HeaderText = LookupTables.GetString(393196331)
            col209.Width = 160
            col209.NullText = LookupTables4.GetString(393197363)
            col209.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col209.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col209)

            Dim col210 As New DataGridTextBoxColumn()
            col210.MappingName = LookupTables5.GetString(393196348)
            col210.HeaderText = LookupTables3.GetString(393196747)
            col210.Width = 160
            col210.NullText = LookupTables6.GetString(393197354)
            col210.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col210.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col210)

            Dim col211 As New DataGridTextBoxColumn()
            col211.MappingName = Lexicon.GetString(393196411)
            col211.HeaderText = LookupTables.GetString(393196330)
            col211.Width = 160
            col211.NullText = LookupTables4.GetString(393197363)
            ' col211 through col225 each set a Format, except col213. Several calls repeat
            ' exactly: col211 and col217 share StringTables.GetString(1577520122), and col212 and
            ' col218 share LookupTables5.GetString(393196339).
            col211.Format = StringTables.GetString(1577520122)
            col211.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col211.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col211)

            Dim col212 As New DataGridTextBoxColumn()
            col212.MappingName = LookupTables3.GetString(393196746)
            col212.HeaderText = LookupTables7.GetString(393196763)
            col212.Width = 160
            col212.NullText = LookupTables2.GetText(393197357)
            col212.Format = LookupTables5.GetString(393196339)
            col212.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col212.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col212)

            Dim col213 As New DataGridTextBoxColumn()
            ' col213 breaks the run of formatted columns. Its values show without a Format string,
            ' in their plain form.
            col213.MappingName = StringTable.GetString(393196755)
            col213.HeaderText = LookupTables4.GetString(393196350)
            col213.Width = 160
            col213.NullText = Lexicon.GetString(393197374)
            col213.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col213.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col213)

            Dim col214 As New DataGridTextBoxColumn()
            col214.MappingName = LookupTables7.GetString(393196762)
            col214.HeaderText = LookupTables6.GetString(393196926)
            col214.Width = 160
            col214.NullText = LookupTables5.GetString(393197341)
            col214.Format = LookupTables3.GetString(393196758)
            col214.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col214.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col214)

            Dim col215 As New DataGridTextBoxColumn()
            col215.MappingName = LookupTables4.GetString(393196349)
            col215.HeaderText = StringTables.GetString(1577520123)
            col215.Width = 160
            col215.NullText = LookupTables.GetString(393197369)
            ' The format comes from StringTable, a class separate from the StringTables used for
            ' this block's header. The two names differ by one letter, so swapping them calls a
            ' different class.
            col215.Format = StringTable.GetString(393196754)
            col215.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col215.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col215)

            Dim col216 As New DataGridTextBoxColumn()
            col216.MappingName = LookupTables2.GetText(393196766)
            col216.HeaderText = LookupTables5.GetString(393196338)
            col216.Width = 160
            col216.NullText = LookupTables7.GetString(393197369)
            ' col216's Format comes from LookupTables6.GetString. The format strings in this
            ' stretch come from at least five different classes, and each is assigned to Format
            ' the same way.
            col216.Format = LookupTables6.GetString(393196683)
            col216.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col216.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col216)

            Dim col217 As New DataGridTextBoxColumn()
            col217.MappingName = Lexicon.GetString(393196410)
            col217.HeaderText = LookupTables.GetString(393196329)
            col217.Width = 160
            col217.NullText = LookupTables4.GetString(393197363)
            col217.Format = StringTables.GetString(1577520122)
            col217.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col217.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col217)

            Dim col218 As New DataGridTextBoxColumn()
            col218.MappingName = LookupTables3.GetString(393196745)
            col218.HeaderText = LookupTables7.GetString(393196761)
            col218.Width = 160
            col218.NullText = LookupTables2.GetText(393197357)
            col218.Format = LookupTables5.GetString(393196339)
            col218.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col218.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col218)

            Dim col219 As New DataGridTextBoxColumn()
            col219.MappingName = StringTable.GetString(393196753)
            col219.HeaderText = LookupTables4.GetString(393196348)
            col219.Width = 160
            col219.NullText = Lexicon.GetString(393197374)
            ' col219 takes its Format from LookupTables.GetString, while its mapping name and null
            ' text come from StringTable and Lexicon. The three calls are independent of one
            ' another.
            col219.Format = LookupTables.GetString(393196328)
            col219.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col219.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col219)

            Dim col220 As New DataGridTextBoxColumn()
            col220.MappingName = LookupTables6.GetString(393196682)
            col220.HeaderText = LookupTables2.GetText(393196765)
            col220.Width = 160
            col220.NullText = LookupTables3.GetString(393197369)
            col220.Format = LookupTables7.GetString(393196773)
            col220.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col220.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col220)

            Dim col221 As New DataGridTextBoxColumn()
            col221.MappingName = StringTables.GetString(1577520100)
            col221.HeaderText = Lexicon.GetString(393196409)
            col221.Width = 160
            col221.NullText = StringTable.GetString(393197363)
            col221.Format = LookupTables4.GetString(393196344)
            col221.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col221.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col221)

            Dim col222 As New DataGridTextBoxColumn()
            col222.MappingName = LookupTables5.GetString(393196337)
            col222.HeaderText = LookupTables3.GetString(393196744)
            col222.Width = 160
            col222.NullText = LookupTables6.GetString(393197354)
            ' Here the Format comes from LookupTables2.GetText, the one method name in this file
            ' other than GetString. Its result is assigned to Format just like the GetString
            ' results.
            col222.Format = LookupTables2.GetText(393196679)
            col222.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col222.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col222)

            Dim col223 As New DataGridTextBoxColumn()
            col223.MappingName = LookupTables.GetString(393196335)
            col223.HeaderText = StringTable.GetString(393196752)
            col223.Width = 160
            col223.NullText = StringTables.GetString(1577521140)
            ' col223 passes 393196335 both to LookupTables.GetString for its mapping name and to
            ' Lexicon.GetString for its format. These are different classes, and nothing in this
            ' file says the two calls return the same string.
            col223.Format = Lexicon.GetString(393196335)
            col223.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col223.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col223)

            Dim col224 As New DataGridTextBoxColumn()
            col224.MappingName = LookupTables7.GetString(393196760)
            col224.HeaderText = LookupTables6.GetString(393196681)
            col224.Width = 160
            col224.NullText = LookupTables5.GetString(393197341)
            col224.Format = LookupTables3.GetString(393196758)
            col224.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col224.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col224)

            Dim col225 As New DataGridTextBoxColumn()
            col225.MappingName = LookupTables4.GetString(393196339)
            col225.HeaderText = StringTables.GetString(1577520101)
            col225.Width = 160
            col225.NullText = LookupTables.GetString(393197369)
            ' col225 is the last column with a Format. Every column added after it displays its
            ' values without one.
            col225.Format = StringTable.GetString(393196759)
            col225.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col225.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col225)

            Dim col226 As New DataGridTextBoxColumn()
            ' From col226 to the end, the odd-even pattern of col125 returns. Every column is 160
            ' pixels wide and none sets a Format.
            col226.MappingName = LookupTables2.GetText(393196764)
            col226.HeaderText = LookupTables5.GetString(393196336)
            col226.Width = 160
            col226.NullText = LookupTables7.GetString(393197369)
            col226.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col226.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col226)

            Dim col227 As New DataGridTextBoxColumn()
            col227.MappingName = StringTables.GetString(1577520102)
            col227.HeaderText = Lexicon.GetString(393196408)
            col227.Width = 160
            col227.NullText = StringTable.GetString(393197363)
            col227.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col227.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col227)

            Dim col228 As New DataGridTextBoxColumn()
            col228.MappingName = LookupTables2.GetText(393196639)
            col228.HeaderText = LookupTables5.GetString(393196343)
            col228.Width = 160
            col228.NullText = LookupTables7.GetString(393197369)
            col228.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col228.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col228)

            Dim col229 As New DataGridTextBoxColumn()
            col229.MappingName = StringTables.GetString(1577520103)
            col229.HeaderText = Lexicon.GetString(393196415)
            col229.Width = 160
            col229.NullText = StringTable.GetString(393197363)
            col229.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col229.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col229)

            Dim col230 As New DataGridTextBoxColumn()
            col230.MappingName = LookupTables2.GetText(393196755)
            col230.HeaderText = LookupTables5.GetString(393196342)
            col230.Width = 160
            col230.NullText = LookupTables7.GetString(393197369)
            col230.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col230.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col230)

            Dim col231 As New DataGridTextBoxColumn()
            col231.MappingName = StringTables.GetString(1577520096)
            col231.HeaderText = Lexicon.GetString(393196414)
            col231.Width = 160
            col231.NullText = StringTable.GetString(393197363)
            col231.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col231.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col231)

            Dim col232 As New DataGridTextBoxColumn()
            col232.MappingName = LookupTables2.GetText(393196754)
            col232.HeaderText = LookupTables5.GetString(393196341)
            col232.Width = 160
            col232.NullText = LookupTables7.GetString(393197369)
            col232.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col232.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col232)

            Dim col233 As New DataGridTextBoxColumn()
            col233.MappingName = StringTables.GetString(1577520097)
            col233.HeaderText = Lexicon.GetString(393196413)
            col233.Width = 160
            col233.NullText = StringTable.GetString(393197363)
            col233.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col233.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col233)

            Dim col234 As New DataGridTextBoxColumn()
            col234.MappingName = LookupTables2.GetText(393196753)
            col234.HeaderText = LookupTables5.GetString(393196340)
            col234.Width = 160
            col234.NullText = LookupTables7.GetString(393197369)
            col234.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col234.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col234)

            Dim col235 As New DataGridTextBoxColumn()
            col235.MappingName = StringTables.GetString(1577520098)
            col235.HeaderText = Lexicon.GetString(393196412)
            col235.Width = 160
            col235.NullText = StringTable.GetString(393197363)
            col235.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col235.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col235)

            Dim col236 As New DataGridTextBoxColumn()
            col236.MappingName = LookupTables2.GetText(393196752)
            col236.HeaderText = LookupTables5.GetString(393196331)
            col236.Width = 160
            col236.NullText = LookupTables7.GetString(393197369)
            col236.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col236.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col236)

            Dim col237 As New DataGridTextBoxColumn()
            col237.MappingName = StringTables.GetString(1577520099)
            col237.HeaderText = Lexicon.GetString(393196403)
            col237.Width = 160
            col237.NullText = StringTable.GetString(393197363)
            col237.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col237.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col237)

            Dim col238 As New DataGridTextBoxColumn()
            col238.MappingName = LookupTables2.GetText(393196625)
            col238.HeaderText = LookupTables5.GetString(393196330)
            col238.Width = 160
            col238.NullText = LookupTables7.GetString(393197369)
            col238.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col238.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col238)

            Dim col239 As New DataGridTextBoxColumn()
            col239.MappingName = StringTables.GetString(1577520108)
            ' The ids passed to StringTables.GetString in this run jump between nearby values
            ' rather than rising one per column. To change which field a column binds to, edit the
            ' id in that column's own block.
            col239.HeaderText = Lexicon.GetString(393196402)
            col239.Width = 160
            col239.NullText = StringTable.GetString(393197363)
            col239.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col239.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col239)

            Dim col240 As New DataGridTextBoxColumn()
            col240.MappingName = LookupTables2.GetText(393196759)
            col240.HeaderText = LookupTables5.GetString(393196329)
            col240.Width = 160
            col240.NullText = LookupTables7.GetString(393197369)
            col240.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col240.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col240)

            Dim col241 As New DataGridTextBoxColumn()
            col241.MappingName = StringTables.GetString(1577520109)
            col241.HeaderText = Lexicon.GetString(393196401)
            col241.Width = 160
            col241.NullText = StringTable.GetString(393197363)
            col241.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col241.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col241)

            Dim col242 As New DataGridTextBoxColumn()
            col242.MappingName = LookupTables2.GetText(393196758)
            col242.HeaderText = LookupTables5.GetString(393196328)
            col242.Width = 160
            col242.NullText = LookupTables7.GetString(393197369)
            col242.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col242.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col242)

            Dim col243 As New DataGridTextBoxColumn()
            col243.MappingName = StringTables.GetString(1577520110)
            col243.HeaderText = Lexicon.GetString(393196400)
            col243.Width = 160
            col243.NullText = StringTable.GetString(393197363)
            col243.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col243.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col243)

            Dim col244 As New DataGridTextBoxColumn()
            col244.MappingName = LookupTables2.GetText(393196757)
            col244.HeaderText = LookupTables5.GetString(393196335)
            col244.Width = 160
            col244.NullText = LookupTables7.GetString(393197369)
            col244.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col244.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col244)

            Dim col245 As New DataGridTextBoxColumn()
            col245.MappingName = StringTables.GetString(1577520111)
            col245.HeaderText = Lexicon.GetString(393196407)
            col245.Width = 160
            col245.NullText = StringTable.GetString(393197363)
            col245.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col245.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col245)

            Dim col246 As New DataGridTextBoxColumn()
            col246.MappingName = LookupTables2.GetText(393196756)
            col246.HeaderText = LookupTables5.GetString(393196334)
            col246.Width = 160
            col246.NullText = LookupTables7.GetString(393197369)
            col246.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col246.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col246)

            Dim col247 As New DataGridTextBoxColumn()
            col247.MappingName = StringTables.GetString(1577520104)
            col247.HeaderText = Lexicon.GetString(393196406)
            col247.Width = 160
            col247.NullText = StringTable.GetString(393197363)
            col247.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col247.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col247)

            Dim col248 As New DataGridTextBoxColumn()
            col248.MappingName = LookupTables2.GetText(393196619)
            col248.HeaderText = LookupTables5.GetString(393196333)
            col248.Width = 160
            col248.NullText = LookupTables7.GetString(393197369)
            col248.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col248.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col248)

            Dim col249 As New DataGridTextBoxColumn()
            col249.MappingName = StringTables.GetString(1577520105)
            col249.HeaderText = Lexicon.GetString(393196405)
            col249.Width = 160
            col249.NullText = StringTable.GetString(393197363)
            col249.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col249.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col249)

            Dim col250 As New DataGridTextBoxColumn()
            col250.MappingName = LookupTables2.GetText(393196747)
            col250.HeaderText = LookupTables5.GetString(393196332)
            col250.Width = 160
            col250.NullText = LookupTables7.GetString(393197369)
            col250.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col250.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col250)

            Dim col251 As New DataGridTextBoxColumn()
            col251.MappingName = StringTables.GetString(1577520106)
            col251.HeaderText = Lexicon.GetString(393196404)
            col251.Width = 160
            col251.NullText = StringTable.GetString(393197363)
            col251.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col251.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col251)

            Dim col252 As New DataGridTextBoxColumn()
            col252.MappingName = LookupTables2.GetText(393196746)
            col252.HeaderText = LookupTables5.GetString(393196323)
            col252.Width = 160
            col252.NullText = LookupTables7.GetString(393197369)
            col252.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col252.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col252)

            Dim col253 As New DataGridTextBoxColumn()
            col253.MappingName = StringTables.GetString(1577520107)
            col253.HeaderText = Lexicon.GetString(393196395)
            col253.Width = 160
            col253.NullText = StringTable.GetString(393197363)
            col253.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col253.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col253)

            Dim col254 As New DataGridTextBoxColumn()
            col254.MappingName = LookupTables2.GetText(393196745)
            col254.HeaderText = LookupTables5.GetString(393196322)
            col254.Width = 160
            col254.NullText = LookupTables7.GetString(393197369)
            col254.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col254.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col254)

            Dim col255 As New DataGridTextBoxColumn()
            col255.MappingName = StringTables.GetString(1577520020)
            col255.HeaderText = Lexicon.GetString(393196394)
            col255.Width = 160
            col255.NullText = StringTable.GetString(393197363)
            col255.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col255.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col255)

            Dim col256 As New DataGridTextBoxColumn()
            ' col256 sits at position 156 in Add order. Columns this far right are reached only by
            ' scrolling sideways past all the fixed-width columns before them.
            col256.MappingName = LookupTables2.GetText(393196744)
            col256.HeaderText = LookupTables5.GetString(393196321)
            col256.Width = 160
            col256.NullText = LookupTables7.GetString(393197369)
            col256.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col256.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col256)

            Dim col257 As New DataGridTextBoxColumn()
            col257.MappingName = StringTables.GetString(1577520021)
            col257.HeaderText = Lexicon.GetString(393196393)
            col257.Width = 160
            col257.NullText = StringTable.GetString(393197363)
            col257.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col257.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col257)

            Dim col258 As New DataGridTextBoxColumn()
            col258.MappingName = LookupTables2.GetText(393196621)
            col258.HeaderText = LookupTables5.GetString(393196320)
            col258.Width = 160
            col258.NullText = LookupTables7.GetString(393197369)
            col258.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col258.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col258)

            Dim col259 As New DataGridTextBoxColumn()
            col259.MappingName = StringTables.GetString(1577520022)
            col259.HeaderText = Lexicon.GetString(393196392)
            col259.Width = 160
            col259.NullText = StringTable.GetString(393197363)
            col259.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col259.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col259)

            Dim col260 As New DataGridTextBoxColumn()
            col260.MappingName = LookupTables2.GetText(393196751)
            col260.HeaderText = LookupTables5.GetString(393196327)
            col260.Width = 160
            col260.NullText = LookupTables7.GetString(393197369)
            col260.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col260.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col260)

            Dim col261 As New DataGridTextBoxColumn()
            col261.MappingName = StringTables.GetString(1577520023)
            col261.HeaderText = Lexicon.GetString(393196399)
            col261.Width = 160
            col261.NullText = StringTable.GetString(393197363)
            col261.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col261.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col261)

            Dim col262 As New DataGridTextBoxColumn()
            col262.MappingName = LookupTables2.GetText(393196750)
            col262.HeaderText = LookupTables5.GetString(393196326)
            col262.Width = 160
            col262.NullText = LookupTables7.GetString(393197369)
            col262.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col262.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col262)

            Dim col263 As New DataGridTextBoxColumn()
            col263.MappingName = StringTables.GetString(1577520016)
            col263.HeaderText = Lexicon.GetString(393196398)
            col263.Width = 160
            col263.NullText = StringTable.GetString(393197363)
            col263.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col263.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col263)

            Dim col264 As New DataGridTextBoxColumn()
            col264.MappingName = LookupTables2.GetText(393196749)
            col264.HeaderText = LookupTables5.GetString(393196325)
            col264.Width = 160
            col264.NullText = LookupTables7.GetString(393197369)
            col264.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col264.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col264)

            Dim col265 As New DataGridTextBoxColumn()
            col265.MappingName = StringTables.GetString(1577520017)
            col265.HeaderText = Lexicon.GetString(393196397)
            col265.Width = 160
            col265.NullText = StringTable.GetString(393197363)
            col265.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col265.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col265)

            Dim col266 As New DataGridTextBoxColumn()
            ' Only mapping names are checked when a column is added. Two blocks whose header calls
            ' return the same text would show duplicate captions, and Add would still succeed.
            col266.MappingName = LookupTables2.GetText(393196748)
            col266.HeaderText = LookupTables5.GetString(393196324)
            col266.Width = 160
            col266.NullText = LookupTables7.GetString(393197369)
            col266.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col266.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col266)

            Dim col267 As New DataGridTextBoxColumn()
            col267.MappingName = StringTables.GetString(1577520018)
            col267.HeaderText = Lexicon.GetString(393196396)
            col267.Width = 160
            col267.NullText = StringTable.GetString(393197363)
            col267.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col267.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col267)

            Dim col268 As New DataGridTextBoxColumn()
            col268.MappingName = LookupTables2.GetText(393196615)
            col268.HeaderText = LookupTables5.GetString(393196315)
            col268.Width = 160
            col268.NullText = LookupTables7.GetString(393197369)
            col268.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col268.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col268)

            Dim col269 As New DataGridTextBoxColumn()
            col269.MappingName = StringTables.GetString(1577520019)
            col269.HeaderText = Lexicon.GetString(393196387)
            col269.Width = 160
            col269.NullText = StringTable.GetString(393197363)
            col269.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col269.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col269)

            Dim col270 As New DataGridTextBoxColumn()
            col270.MappingName = LookupTables2.GetText(393196739)
            col270.HeaderText = LookupTables5.GetString(393196314)
            col270.Width = 160
            col270.NullText = LookupTables7.GetString(393197369)
            col270.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col270.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col270)

            Dim col271 As New DataGridTextBoxColumn()
            col271.MappingName = StringTables.GetString(1577520028)
            col271.HeaderText = Lexicon.GetString(393196386)
            col271.Width = 160
            col271.NullText = StringTable.GetString(393197363)
            col271.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col271.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col271)

            Dim col272 As New DataGridTextBoxColumn()
            col272.MappingName = LookupTables2.GetText(393196738)
            col272.HeaderText = LookupTables5.GetString(393196313)
            col272.Width = 160
            col272.NullText = LookupTables7.GetString(393197369)
            col272.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col272.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col272)

            Dim col273 As New DataGridTextBoxColumn()
            col273.MappingName = StringTables.GetString(1577520029)
            col273.HeaderText = Lexicon.GetString(393196385)
            col273.Width = 160
            col273.NullText = StringTable.GetString(393197363)
            col273.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col273.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col273)

            Dim col274 As New DataGridTextBoxColumn()
            col274.MappingName = LookupTables2.GetText(393196737)
            col274.HeaderText = LookupTables5.GetString(393196312)
            col274.Width = 160
            col274.NullText = LookupTables7.GetString(393197369)
            col274.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col274.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col274)

            Dim col275 As New DataGridTextBoxColumn()
            col275.MappingName = StringTables.GetString(1577520030)
            col275.HeaderText = Lexicon.GetString(393196384)
            col275.Width = 160
            col275.NullText = StringTable.GetString(393197363)
            col275.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col275.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col275)

            Dim col276 As New DataGridTextBoxColumn()
            col276.MappingName = LookupTables2.GetText(393196736)
            col276.HeaderText = LookupTables5.GetString(393196319)
            col276.Width = 160
            col276.NullText = LookupTables7.GetString(393197369)
            col276.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col276.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col276)

            Dim col277 As New DataGridTextBoxColumn()
            col277.MappingName = StringTables.GetString(1577520031)
            col277.HeaderText = Lexicon.GetString(393196391)
            col277.Width = 160
            col277.NullText = StringTable.GetString(393197363)
            col277.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col277.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col277)

            Dim col278 As New DataGridTextBoxColumn()
            col278.MappingName = LookupTables2.GetText(393196729)
            ' This header call goes to LookupTables5 like every other even-numbered block in the
            ' run. Changing the id changes only the caption, not the binding or the null text.
            col278.HeaderText = LookupTables5.GetString(393196318)
            col278.Width = 160
            col278.NullText = LookupTables7.GetString(393197369)
            col278.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col278.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col278)

            Dim col279 As New DataGridTextBoxColumn()
            col279.MappingName = StringTables.GetString(1577520024)
            col279.HeaderText = Lexicon.GetString(393196390)
            col279.Width = 160
            col279.NullText = StringTable.GetString(393197363)
            col279.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col279.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col279)

            Dim col280 As New DataGridTextBoxColumn()
            col280.MappingName = LookupTables2.GetText(393196743)
            col280.HeaderText = LookupTables5.GetString(393196317)
            col280.Width = 160
            col280.NullText = LookupTables7.GetString(393197369)
            col280.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col280.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col280)

            Dim col281 As New DataGridTextBoxColumn()
            col281.MappingName = StringTables.GetString(1577520025)
            col281.HeaderText = Lexicon.GetString(393196389)
            col281.Width = 160
            col281.NullText = StringTable.GetString(393197363)
            col281.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col281.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col281)

            Dim col282 As New DataGridTextBoxColumn()
            col282.MappingName = LookupTables2.GetText(393196742)
            col282.HeaderText = LookupTables5.GetString(393196316)
            col282.Width = 160
            col282.NullText = LookupTables7.GetString(393197369)
            col282.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col282.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col282)

            Dim col283 As New DataGridTextBoxColumn()
            col283.MappingName = StringTables.GetString(1577520026)
            col283.HeaderText = Lexicon.GetString(393196388)
            col283.Width = 160
            col283.NullText = StringTable.GetString(393197363)
            col283.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col283.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col283)

            Dim col284 As New DataGridTextBoxColumn()
            col284.MappingName = LookupTables2.GetText(393196741)
            col284.HeaderText = LookupTables5.GetString(393196307)
            col284.Width = 160
            col284.NullText = LookupTables7.GetString(393197369)
            col284.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col284.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col284)

            Dim col285 As New DataGridTextBoxColumn()
            ' col285 is the last column added and sits at the far right of the grid. The method
            ' ends here with no further grid call, because the style was attached to RecordGrid
            ' right after its first column; a block added after this one would appear to its
            ' right.
            col285.MappingName = StringTables.GetString(1577520027)
            col285.HeaderText = Lexicon.GetString(393196379)
            col285.Width = 160
            col285.NullText = StringTable.GetString(393197363)
            col285.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            col285.ReadOnly = False
            tableStyle.GridColumnStyles.Add(col285)

        End Sub
    End Class
End Namespace
