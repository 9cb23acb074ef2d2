Imports App.Lookup
Imports Messages

Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Builds the one table style for RecordGrid: the row colours plus a fixed, ordered list of
        ''' text columns. Columns appear left to right in the order of the GridColumnStyles.Add
        ''' calls, so moving a block also moves that column on screen. A column can show data only
        ''' when its MappingName matches a field name in the bound data. Every MappingName key must
        ''' therefore stay in step with the field names the grid is bound to.
        ''' </summary>
        Private Sub InitializeGridStyle()
            ' DataGridTableStyle1
            Dim ts_dg_custom_Layout As New DataGridTableStyle
            ' Every second row is painted AliceBlue so that neighbouring records stay easy to tell
            ' apart across this very wide grid. The other rows keep the style's BackColor, which
            ' is left at its default here.
            ts_dg_custom_Layout.AlternatingBackColor = Color.AliceBlue
            ' Selected rows use LightSteelBlue rather than AliceBlue, so a selected row still
            ' stands out even when it falls on an alternating row.
            ts_dg_custom_Layout.SelectionBackColor = Color.LightSteelBlue
            ' As the first column style added, this one is drawn leftmost. The pixel positions
            ' given for later columns count from this column's left edge, so strcName covers 0 to
            ' 120. Every block in the method works in the same order. It creates the column, sets
            ' its field, header, width, empty-value text, optional format, alignment and
            ' editability, and only then hands it to GridColumnStyles.Add.
            Dim dg_custom_Layout_strcName As New DataGridTextBoxColumn
            ' A key is resolved by the lookup class it is passed to. The same number given to
            ' another class, as happens further down, is a separate lookup and cannot be assumed
            ' to return the same name.
            dg_custom_Layout_strcName.MappingName = LookupTables.GetString(393195793)
            ' HeaderText is only the caption drawn above the column and takes no part in binding.
            ' Changing the header key relabels the column without touching the data it shows.
            ' Changing the MappingName key on the line above changes which field is shown.
            dg_custom_Layout_strcName.HeaderText = LookupTables2.GetText(393196189)
            ' Width is a fixed number of pixels. The grid does not resize it to fit the data, so
            ' longer text is cut off until the user drags the column border.
            dg_custom_Layout_strcName.Width = 120
            ' NullText is what the cell shows when the field holds a database null instead of a
            ' value. The empty-value text comes from several different keys across this method.
            ' Only columns that use the same key show the same text for a missing value.
            dg_custom_Layout_strcName.NullText = LookupTables.GetString(393197369)
            ' Left alignment is applied to every column in this method, including the amount
            ' columns. Numbers of different lengths therefore do not line up on their last digit.
            dg_custom_Layout_strcName.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            ' ReadOnly = False allows in-place editing of this column. A grid or data source that
            ' is itself read-only still blocks edits.
            dg_custom_Layout_strcName.ReadOnly = False
            ' This Add runs before the style is placed in RecordGrid.TableStyles. When the grid
            ' first receives the style, strcName is therefore the only column in it, and every
            ' later column joins a style the grid already holds.
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_strcName)

            ' The style is added to the grid's TableStyles here, before most of its columns exist.
            ' The collection keeps a reference to this same object, so every GridColumnStyles.Add
            ' call below still changes the style the grid uses. Me.RecordGrid must already be
            ' created when this runs, or this line throws a NullReferenceException.
            Me.RecordGrid.TableStyles.Add(ts_dg_custom_Layout)
            ' Second column, 120 to 245 pixels. The style is already attached to the grid, so if
            ' any lookup from here on throws, the method ends with the style in place but holding
            ' only the columns added before that block. The lookups run 361 times in all: three
            ' per column for 113 columns, plus 22 Format strings.
            Dim dg_custom_Layout_DefaultForClient As New DataGridTextBoxColumn
            dg_custom_Layout_DefaultForClient.MappingName = StringTable.GetString(393196473)
            dg_custom_Layout_DefaultForClient.HeaderText = LookupTables5.GetString(393196173)
            ' At 125 pixels this matches DefaultForAttorney next to it. Together the pair takes
            ' 250 pixels, from 120 to 370.
            dg_custom_Layout_DefaultForClient.Width = 125
            ' StringTable 393197363 is also the empty-value key of TextAlignment, strUser,
            ' strUser2, strUser3 and NotificationLastTime. Editing that one entry therefore
            ' changes the null text of all six columns together.
            dg_custom_Layout_DefaultForClient.NullText = StringTable.GetString(393197363)
            dg_custom_Layout_DefaultForClient.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForClient.ReadOnly = False
            ' From this Add onwards, each column is appended to the style the grid already uses
            ' and takes the next slot to the right of everything added before it.
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForClient)
            ' Third column, 245 to 370 pixels (120 + 125 = 245).
            Dim dg_custom_Layout_DefaultForAttorney As New DataGridTextBoxColumn
            dg_custom_Layout_DefaultForAttorney.MappingName = StringTables.GetString(1577519974)
            dg_custom_Layout_DefaultForAttorney.HeaderText = LookupTables7.GetString(393196195)
            dg_custom_Layout_DefaultForAttorney.Width = 125
            ' StringTables 1577521140 is the empty-value key here and for Reference3, FromDate,
            ' UntilDate, NextDate and CoverLetter. Editing that single entry changes the null text
            ' of all six columns at once.
            dg_custom_Layout_DefaultForAttorney.NullText = StringTables.GetString(1577521140)
            dg_custom_Layout_DefaultForAttorney.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForAttorney.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForAttorney)
            Dim dg_custom_Layout_SortOrder As New DataGridTextBoxColumn
            dg_custom_Layout_SortOrder.MappingName = StringTable.GetString(393195829)
            dg_custom_Layout_SortOrder.HeaderText = LookupTables4.GetString(393196689)
            ' At 75 pixels this is one of the narrowest columns. Its left edge sits 120 + 125 +
            ' 125 = 370 pixels to the right of where the first column starts.
            dg_custom_Layout_SortOrder.Width = 75
            ' LookupTables3 393197369 is the empty-value key of SortOrder and of most
            ' dg_report_Listings_ columns. It is also used by ColumnType, AdditionalOptions,
            ' DataToDisplay, the odd-numbered DisplayLogo columns from 17 to 33, the
            ' dg_invoicedue_ amount columns and Extra.
            dg_custom_Layout_SortOrder.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_SortOrder.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_SortOrder.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_SortOrder)
            ' Fifth column, 445 to 575 pixels (370 + 75). Editable opens a run of four 130-pixel
            ' columns that ends with AdditionalOptions at 965 pixels. Its field, header and
            ' null-text classes (LookupTables4, StringTables, LookupTables) recur in many later
            ' blocks.
            Dim dg_custom_Layout_Editable As New DataGridTextBoxColumn
            ' The field key 393195883 differs by one from BindField's 393195882 in the same class.
            ' Numbers this close are easy to swap when blocks are copied, and a swap would
            ' exchange the data of the two columns while their headers stay put.
            dg_custom_Layout_Editable.MappingName = LookupTables4.GetString(393195883)
            dg_custom_Layout_Editable.HeaderText = StringTables.GetString(1577519594)
            dg_custom_Layout_Editable.Width = 130
            dg_custom_Layout_Editable.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_Editable.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_Editable.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_Editable)
            ' Sixth column, 575 to 705 pixels.
            Dim dg_custom_Layout_ColumnType As New DataGridTextBoxColumn
            ' Field keys in this stretch alternate between two classes. Editable, BindField,
            ' SelectedItem and OrderBy read from LookupTables4, while ColumnType,
            ' AdditionalOptions, DataToDisplay and TextAlignment read from LookupTables6. A moved
            ' block must carry its own MappingName with it, or headers and data stop lining up.
            dg_custom_Layout_ColumnType.MappingName = LookupTables6.GetString(393196680)
            dg_custom_Layout_ColumnType.HeaderText = LookupTables2.GetText(393196188)
            dg_custom_Layout_ColumnType.Width = 130
            dg_custom_Layout_ColumnType.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_ColumnType.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_ColumnType.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_ColumnType)
            ' Seventh column, 705 to 835 pixels.
            Dim dg_custom_Layout_BindField As New DataGridTextBoxColumn
            ' The field comes from LookupTables4 and the header from StringTables, two unrelated
            ' lookups. Renaming the header entry cannot affect binding. Changing the field key can
            ' leave the column without data when no bound field carries the returned name.
            dg_custom_Layout_BindField.MappingName = LookupTables4.GetString(393195882)
            dg_custom_Layout_BindField.HeaderText = StringTables.GetString(1577520738)
            dg_custom_Layout_BindField.Width = 130
            dg_custom_Layout_BindField.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_BindField.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_BindField.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_BindField)
            ' Eighth column, 835 to 965 pixels. It closes the 520-pixel run of four 130-pixel
            ' columns that began at Editable.
            Dim dg_custom_Layout_AdditionalOptions As New DataGridTextBoxColumn
            dg_custom_Layout_AdditionalOptions.MappingName = LookupTables6.GetString(393196222)
            dg_custom_Layout_AdditionalOptions.HeaderText = LookupTables2.GetText(393196353)
            dg_custom_Layout_AdditionalOptions.Width = 130
            dg_custom_Layout_AdditionalOptions.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_AdditionalOptions.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_AdditionalOptions.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_AdditionalOptions)
            ' Ninth column, 965 to 1155 pixels.
            Dim dg_custom_Layout_SelectedItem As New DataGridTextBoxColumn
            dg_custom_Layout_SelectedItem.MappingName = LookupTables4.GetString(393196860)
            dg_custom_Layout_SelectedItem.HeaderText = StringTables.GetString(1577520473)
            ' SelectedItem and the next column, DataToDisplay, are both 190 pixels wide. The two
            ' together take 380 pixels, roughly the width of three 130-pixel columns.
            dg_custom_Layout_SelectedItem.Width = 190
            dg_custom_Layout_SelectedItem.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_SelectedItem.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_SelectedItem.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_SelectedItem)
            ' Tenth column, 1155 to 1345 pixels (965 + 190 = 1155).
            Dim dg_custom_Layout_DataToDisplay As New DataGridTextBoxColumn
            dg_custom_Layout_DataToDisplay.MappingName = LookupTables6.GetString(393196221)
            dg_custom_Layout_DataToDisplay.HeaderText = LookupTables2.GetText(393196386)
            dg_custom_Layout_DataToDisplay.Width = 190
            dg_custom_Layout_DataToDisplay.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DataToDisplay.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DataToDisplay.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DataToDisplay)
            ' Eleventh column, 1345 to 1475 pixels. It is the last block using a LookupTables4
            ' field and a StringTables header before the narrow pair that follows.
            Dim dg_custom_Layout_OrderBy As New DataGridTextBoxColumn
            dg_custom_Layout_OrderBy.MappingName = LookupTables4.GetString(393196868)
            dg_custom_Layout_OrderBy.HeaderText = StringTables.GetString(1577520748)
            dg_custom_Layout_OrderBy.Width = 130
            dg_custom_Layout_OrderBy.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_OrderBy.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_OrderBy.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_OrderBy)
            ' Twelfth column, 1475 to 1550 pixels. With Wordwrap after it, this is one of only
            ' three 75-pixel columns in the method; SortOrder is the third.
            Dim dg_custom_Layout_TextAlignment As New DataGridTextBoxColumn
            dg_custom_Layout_TextAlignment.MappingName = LookupTables6.GetString(393197140)
            dg_custom_Layout_TextAlignment.HeaderText = LookupTables2.GetText(393197204)
            dg_custom_Layout_TextAlignment.Width = 75
            ' This column's empty-value key is StringTable 393197363, not the 393197369 used by
            ' most neighbouring columns. A null field here can therefore show different text from
            ' a null in the column beside it.
            dg_custom_Layout_TextAlignment.NullText = StringTable.GetString(393197363)
            dg_custom_Layout_TextAlignment.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_TextAlignment.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_TextAlignment)
            ' Thirteenth column, 1550 to 1625 pixels. Its right edge is where the run of 160-pixel
            ' columns begins.
            Dim dg_custom_Layout_Wordwrap As New DataGridTextBoxColumn
            ' LookupTables2 is called only through GetText in this method, whether the result
            ' becomes a field name as here, a header, an empty-value text or a format. Here its
            ' field key is paired with a LookupTables5 header and a LookupTables4 empty-value key.
            dg_custom_Layout_Wordwrap.MappingName = LookupTables2.GetText(393197006)
            dg_custom_Layout_Wordwrap.HeaderText = LookupTables5.GetString(393196864)
            dg_custom_Layout_Wordwrap.Width = 75
            ' LookupTables4 393197363 is the null text of seven columns: Wordwrap,
            ' DefaultForClientID, DefaultForAttorneyID, DefaultForAttorneyFirstName,
            ' HideAddressBookNo, Due and NotificationLastDelivered. It is read from a different
            ' class than the StringTable key with the same number on DefaultForClient.
            dg_custom_Layout_Wordwrap.NullText = LookupTables4.GetString(393197363)
            dg_custom_Layout_Wordwrap.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_Wordwrap.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_Wordwrap)
            ' The dg_addressbook_, dg_print_layout_, dg_report_Listings_ and dg_invoicedue_
            ' prefixes are only variable names. Every one of these columns is added to
            ' ts_dg_custom_Layout, the same single style as the dg_custom_Layout_ columns around
            ' it.
            Dim dg_addressbook_Mailaddress As New DataGridTextBoxColumn
            ' Fourteenth column, 1625 to 1785 pixels. Its field key comes from LookupTables5, as
            ' do those of Reference, Reference2, Reference3 and ISOMonth, and each of them pairs
            ' that field with a LookupTables3 header.
            dg_addressbook_Mailaddress.MappingName = LookupTables5.GetString(393196172)
            dg_addressbook_Mailaddress.HeaderText = LookupTables3.GetString(393196177)
            dg_addressbook_Mailaddress.Width = 160
            ' LookupTables6 393197354 is the empty-value key shared by Mailaddress, Reference,
            ' Reference2 and ISOMonth. Reference3 departs from the group and uses StringTables
            ' 1577521140 instead.
            dg_addressbook_Mailaddress.NullText = LookupTables6.GetString(393197354)
            dg_addressbook_Mailaddress.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Mailaddress.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Mailaddress)
            ' The columns from here through DefaultForAttorneyFirstName are all 160 pixels wide.
            ' Changing one of them alone breaks the even spacing of this run.
            Dim dg_custom_Layout_DefaultForClientID As New DataGridTextBoxColumn
            ' Fifteenth column, 1785 to 1945 pixels. Six columns use the same three classes for
            ' the same roles: this one, DefaultForAttorneyID, DefaultForAttorneyFirstName,
            ' HideAddressBookNo, Due and NotificationLastDelivered. Each reads its field from
            ' Lexicon, its header from LookupTables and its null text from LookupTables4
            ' 393197363.
            dg_custom_Layout_DefaultForClientID.MappingName = Lexicon.GetString(393195898)
            dg_custom_Layout_DefaultForClientID.HeaderText = LookupTables.GetString(393195792)
            dg_custom_Layout_DefaultForClientID.Width = 160
            dg_custom_Layout_DefaultForClientID.NullText = LookupTables4.GetString(393197363)
            dg_custom_Layout_DefaultForClientID.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForClientID.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForClientID)
            ' Sixteenth column, 1945 to 2105 pixels. The Reference blocks take turns with the
            ' DefaultFor columns, so inserting a block anywhere here shifts every column to its
            ' right by the new column's width.
            Dim dg_addressbook_Reference As New DataGridTextBoxColumn
            dg_addressbook_Reference.MappingName = LookupTables5.GetString(393196163)
            dg_addressbook_Reference.HeaderText = LookupTables3.GetString(393196176)
            dg_addressbook_Reference.Width = 160
            dg_addressbook_Reference.NullText = LookupTables6.GetString(393197354)
            dg_addressbook_Reference.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Reference.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Reference)
            ' Seventeenth column, 2105 to 2265 pixels. Its field key 393195897 sits between
            ' DefaultForClientID's 393195898 and DefaultForAttorneyFirstName's 393195896 in the
            ' same Lexicon class, so trading keys among these three blocks would swap their data.
            Dim dg_custom_Layout_DefaultForAttorneyID As New DataGridTextBoxColumn
            dg_custom_Layout_DefaultForAttorneyID.MappingName = Lexicon.GetString(393195897)
            dg_custom_Layout_DefaultForAttorneyID.HeaderText = LookupTables.GetString(393195799)
            dg_custom_Layout_DefaultForAttorneyID.Width = 160
            dg_custom_Layout_DefaultForAttorneyID.NullText = LookupTables4.GetString(393197363)
            dg_custom_Layout_DefaultForAttorneyID.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForAttorneyID.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForAttorneyID)
            ' Eighteenth column, 2265 to 2425 pixels.
            Dim dg_addressbook_Reference2 As New DataGridTextBoxColumn
            dg_addressbook_Reference2.MappingName = LookupTables5.GetString(393196162)
            dg_addressbook_Reference2.HeaderText = LookupTables3.GetString(393196183)
            dg_addressbook_Reference2.Width = 160
            dg_addressbook_Reference2.NullText = LookupTables6.GetString(393197354)
            dg_addressbook_Reference2.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Reference2.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Reference2)
            ' Nineteenth column, 2425 to 2585 pixels. It ends the six 160-pixel columns that
            ' started with Mailaddress, which together span 6 × 160 = 960 pixels from 1625.
            Dim dg_custom_Layout_DefaultForAttorneyFirstName As New DataGridTextBoxColumn
            dg_custom_Layout_DefaultForAttorneyFirstName.MappingName = Lexicon.GetString(393195896)
            dg_custom_Layout_DefaultForAttorneyFirstName.HeaderText = LookupTables.GetString(393195798)
            dg_custom_Layout_DefaultForAttorneyFirstName.Width = 160
            dg_custom_Layout_DefaultForAttorneyFirstName.NullText = LookupTables4.GetString(393197363)
            dg_custom_Layout_DefaultForAttorneyFirstName.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForAttorneyFirstName.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForAttorneyFirstName)
            ' Twentieth column, 2585 to 2695 pixels.
            Dim dg_addressbook_Reference3 As New DataGridTextBoxColumn
            dg_addressbook_Reference3.MappingName = LookupTables5.GetString(393196161)
            dg_addressbook_Reference3.HeaderText = LookupTables3.GetString(393196182)
            ' This column is narrower than the 160-pixel columns before it, so its contents are
            ' cut off sooner.
            dg_addressbook_Reference3.Width = 110
            dg_addressbook_Reference3.NullText = StringTables.GetString(1577521140)
            dg_addressbook_Reference3.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Reference3.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Reference3)
            ' Twenty-first column, 2695 to 2825 pixels (2585 + 110 = 2695).
            Dim dg_custom_Layout_DefaultForClientFirstName As New DataGridTextBoxColumn
            ' LookupTables3 supplies the field, LookupTables7 the header and LookupTables2.GetText
            ' 393197357 the null text. RowBackgroundColor, PrintLayout and PrintDateRange use
            ' these three classes in the same roles. Only these four columns use that null-text
            ' key.
            dg_custom_Layout_DefaultForClientFirstName.MappingName = LookupTables3.GetString(393196181)
            dg_custom_Layout_DefaultForClientFirstName.HeaderText = LookupTables7.GetString(393196446)
            dg_custom_Layout_DefaultForClientFirstName.Width = 130
            dg_custom_Layout_DefaultForClientFirstName.NullText = LookupTables2.GetText(393197357)
            dg_custom_Layout_DefaultForClientFirstName.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DefaultForClientFirstName.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DefaultForClientFirstName)
            ' Twenty-second column, 2825 to 2955 pixels.
            Dim dg_custom_Layout_FromDate As New DataGridTextBoxColumn
            ' This is the first of the date-like columns that carry a Format. Columns further up
            ' have no Format and show their values in default text form.
            dg_custom_Layout_FromDate.MappingName = LookupTables.GetString(393195797)
            ' FromDate, UntilDate, NextDate and CoverLetter share one pattern. Each reads its
            ' field from LookupTables, its header from StringTable, its null text from
            ' StringTables 1577521140 and its format from Lexicon 393196335, so the four blocks
            ' change in step.
            dg_custom_Layout_FromDate.HeaderText = StringTable.GetString(393195828)
            dg_custom_Layout_FromDate.Width = 130
            dg_custom_Layout_FromDate.NullText = StringTables.GetString(1577521140)
            ' Format takes effect only when the cell value implements IFormattable, as dates and
            ' numbers do; a text value ignores it. The same Lexicon key 393196335 also formats
            ' UntilDate, NextDate and CoverLetter. Changing that one string changes all four
            ' columns together.
            dg_custom_Layout_FromDate.Format = Lexicon.GetString(393196335)
            dg_custom_Layout_FromDate.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_FromDate.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_FromDate)
            ' Twenty-third column, 2955 to 3125 pixels. At 170 pixels it is wider than the
            ' 130-pixel columns on both sides.
            Dim dg_custom_Layout_ISO As New DataGridTextBoxColumn
            ' ISO, Index, the print DateRange, the report DateRange and Month read their field
            ' from LookupTables7, their header from LookupTables6 and their null text from
            ' LookupTables5 393197341. Of these five, only Index, the report DateRange and Month
            ' also set a Format.
            dg_custom_Layout_ISO.MappingName = LookupTables7.GetString(393196194)
            dg_custom_Layout_ISO.HeaderText = LookupTables6.GetString(393196220)
            dg_custom_Layout_ISO.Width = 170
            dg_custom_Layout_ISO.NullText = LookupTables5.GetString(393197341)
            dg_custom_Layout_ISO.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_ISO.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_ISO)
            ' Twenty-fourth column, 3125 to 3255 pixels.
            Dim dg_custom_Layout_UnitID_Disp As New DataGridTextBoxColumn
            ' UnitID_Disp, SectionID_Disp and CopyTo take their field from StringTable and their
            ' header from LookupTables4. Of the three, only this one sets no Format, so its values
            ' appear in default text form while the other two are formatted.
            dg_custom_Layout_UnitID_Disp.MappingName = StringTable.GetString(393195819)
            dg_custom_Layout_UnitID_Disp.HeaderText = LookupTables4.GetString(393196036)
            dg_custom_Layout_UnitID_Disp.Width = 130
            ' Lexicon 393197374 is the empty-value key shared by UnitID_Disp, SectionID_Disp and
            ' CopyTo. These three columns show the same text for a missing value.
            dg_custom_Layout_UnitID_Disp.NullText = Lexicon.GetString(393197374)
            dg_custom_Layout_UnitID_Disp.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_UnitID_Disp.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_UnitID_Disp)
            ' Twenty-fifth column, 3255 to 3385 pixels.
            Dim dg_custom_Layout_Index As New DataGridTextBoxColumn
            dg_custom_Layout_Index.MappingName = LookupTables7.GetString(393196193)
            dg_custom_Layout_Index.HeaderText = LookupTables6.GetString(393196114)
            dg_custom_Layout_Index.Width = 130
            dg_custom_Layout_Index.NullText = LookupTables5.GetString(393197341)
            ' This format key, LookupTables3 393196758, is also used by
            ' dg_report_Listings_DateRange. The two columns always display in the same pattern.
            dg_custom_Layout_Index.Format = LookupTables3.GetString(393196758)
            dg_custom_Layout_Index.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_Index.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_Index)
            ' Twenty-sixth column, 3385 to 3515 pixels.
            Dim dg_custom_Layout_ToDate As New DataGridTextBoxColumn
            ' ToDate takes its field from LookupTables4, its header from StringTables and its null
            ' text from LookupTables 393197369. The DisplayLogo columns up to DisplayLogo16 use
            ' the same pattern, and NextTime repeats both the pattern and this column's format.
            dg_custom_Layout_ToDate.MappingName = LookupTables4.GetString(393196613)
            dg_custom_Layout_ToDate.HeaderText = StringTables.GetString(1577520060)
            dg_custom_Layout_ToDate.Width = 130
            dg_custom_Layout_ToDate.NullText = LookupTables.GetString(393197369)
            ' StringTable 393196754 also formats dg_custom_Layout_NextTime, so these two columns
            ' change together.
            dg_custom_Layout_ToDate.Format = StringTable.GetString(393196754)
            dg_custom_Layout_ToDate.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_ToDate.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_ToDate)
            ' Twenty-seventh column, 3515 to 3675 pixels.
            Dim dg_custom_Layout_RecordInfoStatusID As New DataGridTextBoxColumn
            ' RecordInfoStatusID, Language, Salutation, POBox, RecordInfoDateSigned and
            ' ISODateRange share one pattern. Each takes its field from LookupTables2.GetText, its
            ' header from LookupTables5 and its null text from LookupTables7 393197369.
            dg_custom_Layout_RecordInfoStatusID.MappingName = LookupTables2.GetText(393196317)
            dg_custom_Layout_RecordInfoStatusID.HeaderText = LookupTables5.GetString(393196160)
            dg_custom_Layout_RecordInfoStatusID.Width = 160
            dg_custom_Layout_RecordInfoStatusID.NullText = LookupTables7.GetString(393197369)
            ' LookupTables6 393196683 is shared with dg_print_layout_RecordInfoDateSigned and
            ' dg_report_Listings_ISODateRange. Editing that string reformats all three.
            dg_custom_Layout_RecordInfoStatusID.Format = LookupTables6.GetString(393196683)
            dg_custom_Layout_RecordInfoStatusID.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_RecordInfoStatusID.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_RecordInfoStatusID)
            ' Twenty-eighth column, 3675 to 3805 pixels.
            Dim dg_custom_Layout_HideAddressBookNo As New DataGridTextBoxColumn
            dg_custom_Layout_HideAddressBookNo.MappingName = Lexicon.GetString(393196464)
            dg_custom_Layout_HideAddressBookNo.HeaderText = LookupTables.GetString(393196488)
            dg_custom_Layout_HideAddressBookNo.Width = 130
            dg_custom_Layout_HideAddressBookNo.NullText = LookupTables4.GetString(393197363)
            ' StringTables 1577520122 is shared with dg_invoicedue_Due and
            ' dg_custom_Layout_NotificationLastDelivered, so these three columns stay in one
            ' format.
            dg_custom_Layout_HideAddressBookNo.Format = StringTables.GetString(1577520122)
            dg_custom_Layout_HideAddressBookNo.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_HideAddressBookNo.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_HideAddressBookNo)
            ' Twenty-ninth column, 3805 to 3935 pixels. It sets no Format, unlike
            ' HideAddressBookNo before it and UntilDate after it.
            Dim dg_custom_Layout_RowBackgroundColor As New DataGridTextBoxColumn
            dg_custom_Layout_RowBackgroundColor.MappingName = LookupTables3.GetString(393196291)
            dg_custom_Layout_RowBackgroundColor.HeaderText = LookupTables7.GetString(393196375)
            dg_custom_Layout_RowBackgroundColor.Width = 130
            dg_custom_Layout_RowBackgroundColor.NullText = LookupTables2.GetText(393197357)
            dg_custom_Layout_RowBackgroundColor.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_RowBackgroundColor.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_RowBackgroundColor)
            ' Thirtieth column, 3935 to 4065 pixels.
            Dim dg_custom_Layout_UntilDate As New DataGridTextBoxColumn
            ' The number 393196298 is also passed to LookupTables4 for DisplayLogo30's field. The
            ' calls go to different classes, so a matching number alone does not mean a matching
            ' field.
            dg_custom_Layout_UntilDate.MappingName = LookupTables.GetString(393196298)
            dg_custom_Layout_UntilDate.HeaderText = StringTable.GetString(393195818)
            dg_custom_Layout_UntilDate.Width = 130
            dg_custom_Layout_UntilDate.NullText = StringTables.GetString(1577521140)
            dg_custom_Layout_UntilDate.Format = Lexicon.GetString(393196335)
            dg_custom_Layout_UntilDate.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_UntilDate.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_UntilDate)
            ' Thirty-first column, 4065 to 4195 pixels. It shares its lookup classes with ISO and
            ' Index but sets no Format.
            Dim dg_print_layout_DateRange As New DataGridTextBoxColumn
            dg_print_layout_DateRange.MappingName = LookupTables7.GetString(393196192)
            dg_print_layout_DateRange.HeaderText = LookupTables6.GetString(393196211)
            dg_print_layout_DateRange.Width = 130
            dg_print_layout_DateRange.NullText = LookupTables5.GetString(393197341)
            dg_print_layout_DateRange.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_print_layout_DateRange.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_print_layout_DateRange)
            ' Thirty-second column, 4195 to 4325 pixels.
            Dim dg_custom_Layout_SectionID_Disp As New DataGridTextBoxColumn
            dg_custom_Layout_SectionID_Disp.MappingName = StringTable.GetString(393196319)
            dg_custom_Layout_SectionID_Disp.HeaderText = LookupTables4.GetString(393195881)
            dg_custom_Layout_SectionID_Disp.Width = 130
            dg_custom_Layout_SectionID_Disp.NullText = Lexicon.GetString(393197374)
            ' This format key is not used by any other column in this method, so changing it
            ' affects only SectionID_Disp.
            dg_custom_Layout_SectionID_Disp.Format = LookupTables.GetString(393195796)
            dg_custom_Layout_SectionID_Disp.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_SectionID_Disp.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_SectionID_Disp)
            ' Thirty-third column, 4325 to 4455 pixels. From here to DocumentOnly,
            ' dg_report_Listings_ and dg_custom_Layout_ blocks take turns. Each report column
            ' reads its field from LookupTables6, its header from LookupTables2.GetText and its
            ' null text from LookupTables3 393197369.
            Dim dg_report_Listings_ISO As New DataGridTextBoxColumn
            dg_report_Listings_ISO.MappingName = LookupTables6.GetString(393196686)
            dg_report_Listings_ISO.HeaderText = LookupTables2.GetText(393196121)
            dg_report_Listings_ISO.Width = 130
            dg_report_Listings_ISO.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_ISO.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_ISO.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_ISO)
            ' Thirty-fourth column, 4455 to 4615 pixels.
            Dim dg_custom_Layout_Separator As New DataGridTextBoxColumn
            dg_custom_Layout_Separator.MappingName = LookupTables4.GetString(393196367)
            dg_custom_Layout_Separator.HeaderText = StringTables.GetString(1577519595)
            dg_custom_Layout_Separator.Width = 160
            dg_custom_Layout_Separator.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_Separator.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_Separator.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_Separator)
            ' Thirty-fifth column, 4615 to 4745 pixels.
            Dim dg_report_Listings_ImageType As New DataGridTextBoxColumn
            dg_report_Listings_ImageType.MappingName = LookupTables6.GetString(393196210)
            dg_report_Listings_ImageType.HeaderText = LookupTables2.GetText(393196355)
            dg_report_Listings_ImageType.Width = 130
            dg_report_Listings_ImageType.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_ImageType.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_ImageType.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_ImageType)
            ' Thirty-sixth column, 4745 to 4875 pixels.
            Dim dg_custom_Layout_PostFix As New DataGridTextBoxColumn
            dg_custom_Layout_PostFix.MappingName = LookupTables4.GetString(393195880)
            dg_custom_Layout_PostFix.HeaderText = StringTables.GetString(1577519508)
            dg_custom_Layout_PostFix.Width = 130
            dg_custom_Layout_PostFix.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_PostFix.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_PostFix.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_PostFix)
            ' Thirty-seventh column, 4875 to 5005 pixels.
            Dim dg_report_Listings_Filename As New DataGridTextBoxColumn
            dg_report_Listings_Filename.MappingName = LookupTables6.GetString(393196209)
            dg_report_Listings_Filename.HeaderText = LookupTables2.GetText(393196179)
            dg_report_Listings_Filename.Width = 130
            dg_report_Listings_Filename.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_Filename.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Filename.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Filename)
            ' Thirty-eighth column, 5005 to 5165 pixels. With Portrait after it, it forms a
            ' 320-pixel pair of 160-pixel columns.
            Dim dg_custom_Layout_SortLevel As New DataGridTextBoxColumn
            dg_custom_Layout_SortLevel.MappingName = LookupTables4.GetString(393195887)
            dg_custom_Layout_SortLevel.HeaderText = StringTables.GetString(1577519809)
            dg_custom_Layout_SortLevel.Width = 160
            dg_custom_Layout_SortLevel.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_SortLevel.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_SortLevel.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_SortLevel)
            ' Thirty-ninth column, 5165 to 5325 pixels.
            Dim dg_report_Listings_Portrait As New DataGridTextBoxColumn
            dg_report_Listings_Portrait.MappingName = LookupTables6.GetString(393196208)
            dg_report_Listings_Portrait.HeaderText = LookupTables2.GetText(393196178)
            dg_report_Listings_Portrait.Width = 160
            dg_report_Listings_Portrait.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_Portrait.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Portrait.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Portrait)
            ' Fortieth column, 5325 to 5465 pixels, and the first DisplayLogo variable. Of the 24
            ' columns from here through DocumentOnly, 20 are 140 pixels wide.
            Dim dg_custom_Layout_DisplayLogo As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo.MappingName = LookupTables4.GetString(393196542)
            dg_custom_Layout_DisplayLogo.HeaderText = StringTables.GetString(1577519509)
            dg_custom_Layout_DisplayLogo.Width = 140
            dg_custom_Layout_DisplayLogo.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo)
            ' Forty-first column, 5465 to 5605 pixels.
            Dim dg_report_Listings_MaxImage As New DataGridTextBoxColumn
            dg_report_Listings_MaxImage.MappingName = LookupTables6.GetString(393196215)
            dg_report_Listings_MaxImage.HeaderText = LookupTables2.GetText(393196177)
            dg_report_Listings_MaxImage.Width = 140
            dg_report_Listings_MaxImage.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_MaxImage.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_MaxImage.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_MaxImage)
            ' Forty-second column, 5605 to 5745 pixels. The DisplayLogo variables are numbered in
            ' the order they are added, but each block holds its own keys, so the number in a
            ' variable name says nothing about which field the column shows.
            Dim dg_custom_Layout_DisplayLogo1 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo1.MappingName = LookupTables4.GetString(393195886)
            dg_custom_Layout_DisplayLogo1.HeaderText = StringTables.GetString(1577519510)
            dg_custom_Layout_DisplayLogo1.Width = 140
            dg_custom_Layout_DisplayLogo1.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo1.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo1.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo1)
            ' Forty-third column, 5745 to 5875 pixels. It and DisplayLogo2 are the two 130-pixel
            ' columns in this run.
            Dim dg_report_Listings_Blocked As New DataGridTextBoxColumn
            dg_report_Listings_Blocked.MappingName = LookupTables6.GetString(393196684)
            dg_report_Listings_Blocked.HeaderText = LookupTables2.GetText(393196521)
            dg_report_Listings_Blocked.Width = 130
            dg_report_Listings_Blocked.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_Blocked.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Blocked.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Blocked)
            ' Forty-fourth column, 5875 to 6005 pixels.
            Dim dg_custom_Layout_DisplayLogo2 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo2.MappingName = LookupTables4.GetString(393196365)
            dg_custom_Layout_DisplayLogo2.HeaderText = StringTables.GetString(1577519815)
            dg_custom_Layout_DisplayLogo2.Width = 130
            dg_custom_Layout_DisplayLogo2.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo2.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo2.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo2)
            ' Forty-fifth column, 6005 to 6145 pixels.
            Dim dg_report_Listings_ImportFunction As New DataGridTextBoxColumn
            dg_report_Listings_ImportFunction.MappingName = LookupTables6.GetString(393196214)
            dg_report_Listings_ImportFunction.HeaderText = LookupTables2.GetText(393196523)
            dg_report_Listings_ImportFunction.Width = 140
            dg_report_Listings_ImportFunction.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_ImportFunction.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_ImportFunction.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_ImportFunction)
            ' Forty-sixth column, 6145 to 6285 pixels.
            Dim dg_custom_Layout_DisplayLogo3 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo3.MappingName = LookupTables4.GetString(393195885)
            dg_custom_Layout_DisplayLogo3.HeaderText = StringTables.GetString(1577519511)
            dg_custom_Layout_DisplayLogo3.Width = 140
            dg_custom_Layout_DisplayLogo3.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo3.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo3.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo3)
            ' Forty-seventh column, 6285 to 6425 pixels.
            Dim dg_report_Listings_Path As New DataGridTextBoxColumn
            dg_report_Listings_Path.MappingName = LookupTables6.GetString(393196213)
            dg_report_Listings_Path.HeaderText = LookupTables2.GetText(393196533)
            dg_report_Listings_Path.Width = 140
            dg_report_Listings_Path.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_Path.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Path.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Path)
            ' Forty-eighth column, 6425 to 6565 pixels.
            Dim dg_custom_Layout_DisplayLogo4 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo4.MappingName = LookupTables4.GetString(393195884)
            dg_custom_Layout_DisplayLogo4.HeaderText = StringTables.GetString(1577519504)
            dg_custom_Layout_DisplayLogo4.Width = 140
            dg_custom_Layout_DisplayLogo4.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo4.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo4.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo4)
            ' Forty-ninth column, 6565 to 6705 pixels.
            Dim dg_report_Listings_Stretch As New DataGridTextBoxColumn
            dg_report_Listings_Stretch.MappingName = LookupTables6.GetString(393196212)
            dg_report_Listings_Stretch.HeaderText = LookupTables2.GetText(393196535)
            dg_report_Listings_Stretch.Width = 140
            dg_report_Listings_Stretch.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_Stretch.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Stretch.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Stretch)
            ' Fiftieth column, 6705 to 6845 pixels.
            Dim dg_custom_Layout_DisplayLogo5 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo5.MappingName = LookupTables4.GetString(393196531)
            dg_custom_Layout_DisplayLogo5.HeaderText = StringTables.GetString(1577519813)
            dg_custom_Layout_DisplayLogo5.Width = 140
            dg_custom_Layout_DisplayLogo5.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo5.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo5.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo5)
            ' Fifty-first column, 6845 to 6985 pixels.
            Dim dg_report_Listings_TifToPDFTemplates As New DataGridTextBoxColumn
            dg_report_Listings_TifToPDFTemplates.MappingName = LookupTables6.GetString(393196203)
            dg_report_Listings_TifToPDFTemplates.HeaderText = LookupTables2.GetText(393196528)
            dg_report_Listings_TifToPDFTemplates.Width = 140
            dg_report_Listings_TifToPDFTemplates.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_TifToPDFTemplates.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_TifToPDFTemplates.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_TifToPDFTemplates)
            ' Fifty-second column, 6985 to 7175 pixels. At 190 pixels it ties with SelectedItem,
            ' DataToDisplay and DisplayLogo12 as the widest columns in the method.
            Dim dg_custom_Layout_DisplayLogo6 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo6.MappingName = LookupTables4.GetString(393196533)
            dg_custom_Layout_DisplayLogo6.HeaderText = StringTables.GetString(1577519505)
            dg_custom_Layout_DisplayLogo6.Width = 190
            dg_custom_Layout_DisplayLogo6.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo6.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo6.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo6)
            ' Fifty-third column, 7175 to 7315 pixels.
            Dim dg_report_Listings_CustomLayout As New DataGridTextBoxColumn
            dg_report_Listings_CustomLayout.MappingName = LookupTables6.GetString(393196674)
            dg_report_Listings_CustomLayout.HeaderText = LookupTables2.GetText(393196176)
            dg_report_Listings_CustomLayout.Width = 140
            dg_report_Listings_CustomLayout.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_CustomLayout.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_CustomLayout.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_CustomLayout)
            ' Fifty-fourth column, 7315 to 7455 pixels.
            Dim dg_custom_Layout_DisplayLogo7 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo7.MappingName = LookupTables4.GetString(393195875)
            dg_custom_Layout_DisplayLogo7.HeaderText = StringTables.GetString(1577519506)
            dg_custom_Layout_DisplayLogo7.Width = 140
            dg_custom_Layout_DisplayLogo7.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo7.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo7.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo7)
            ' Fifty-fifth column, 7455 to 7595 pixels.
            Dim dg_report_Listings_FullSize As New DataGridTextBoxColumn
            dg_report_Listings_FullSize.MappingName = LookupTables6.GetString(393196202)
            dg_report_Listings_FullSize.HeaderText = LookupTables2.GetText(393196183)
            dg_report_Listings_FullSize.Width = 140
            dg_report_Listings_FullSize.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_FullSize.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_FullSize.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_FullSize)
            ' Fifty-sixth column, 7595 to 7735 pixels.
            Dim dg_custom_Layout_DisplayLogo8 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo8.MappingName = LookupTables4.GetString(393196359)
            dg_custom_Layout_DisplayLogo8.HeaderText = StringTables.GetString(1577519507)
            dg_custom_Layout_DisplayLogo8.Width = 140
            dg_custom_Layout_DisplayLogo8.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo8.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo8.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo8)

            ' Fifty-seventh column, 7735 to 7875 pixels.
            Dim dg_report_Listings_RetrievalTemplates As New DataGridTextBoxColumn
            dg_report_Listings_RetrievalTemplates.MappingName = LookupTables6.GetString(393196201)
            dg_report_Listings_RetrievalTemplates.HeaderText = LookupTables2.GetText(393196182)
            dg_report_Listings_RetrievalTemplates.Width = 140
            dg_report_Listings_RetrievalTemplates.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_RetrievalTemplates.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_RetrievalTemplates.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_RetrievalTemplates)
            ' Fifty-eighth column, 7875 to 8015 pixels.
            Dim dg_custom_Layout_DisplayLogo9 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo9.MappingName = LookupTables4.GetString(393195874)
            dg_custom_Layout_DisplayLogo9.HeaderText = StringTables.GetString(1577519516)
            dg_custom_Layout_DisplayLogo9.Width = 140
            dg_custom_Layout_DisplayLogo9.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo9.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo9.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo9)
            ' Fifty-ninth column, 8015 to 8155 pixels.
            Dim dg_report_Listings_CSEXTemplates As New DataGridTextBoxColumn
            dg_report_Listings_CSEXTemplates.MappingName = LookupTables6.GetString(393196200)
            dg_report_Listings_CSEXTemplates.HeaderText = LookupTables2.GetText(393196181)
            dg_report_Listings_CSEXTemplates.Width = 140
            dg_report_Listings_CSEXTemplates.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_CSEXTemplates.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_CSEXTemplates.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_CSEXTemplates)
            ' Sixtieth column, 8155 to 8295 pixels.
            Dim dg_custom_Layout_DisplayLogo10 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo10.MappingName = LookupTables4.GetString(393195873)
            dg_custom_Layout_DisplayLogo10.HeaderText = StringTables.GetString(1577519517)
            dg_custom_Layout_DisplayLogo10.Width = 140
            dg_custom_Layout_DisplayLogo10.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo10.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo10.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo10)
            ' Sixty-first column, 8295 to 8435 pixels.
            Dim dg_report_Listings_PDFDownload As New DataGridTextBoxColumn
            dg_report_Listings_PDFDownload.MappingName = LookupTables6.GetString(393196207)
            dg_report_Listings_PDFDownload.HeaderText = LookupTables2.GetText(393196180)
            dg_report_Listings_PDFDownload.Width = 140
            dg_report_Listings_PDFDownload.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_PDFDownload.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_PDFDownload.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_PDFDownload)
            ' Sixty-second column, 8435 to 8575 pixels.
            Dim dg_custom_Layout_DisplayLogo11 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo11.MappingName = LookupTables4.GetString(393196521)
            dg_custom_Layout_DisplayLogo11.HeaderText = StringTables.GetString(1577519518)
            dg_custom_Layout_DisplayLogo11.Width = 140
            dg_custom_Layout_DisplayLogo11.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo11.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo11.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo11)
            ' Sixty-third column, 8575 to 8735 pixels. It is the last report column in the
            ' alternating stretch that began with the report ISO column.
            Dim dg_report_Listings_DocumentOnly As New DataGridTextBoxColumn
            dg_report_Listings_DocumentOnly.MappingName = LookupTables6.GetString(393196672)
            dg_report_Listings_DocumentOnly.HeaderText = LookupTables2.GetText(393196171)
            dg_report_Listings_DocumentOnly.Width = 160
            dg_report_Listings_DocumentOnly.NullText = LookupTables3.GetString(393197369)
            dg_report_Listings_DocumentOnly.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_DocumentOnly.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_DocumentOnly)

            ' Sixty-fourth column, 8735 to 8925 pixels, and the last of the four 190-pixel
            ' columns.
            Dim dg_custom_Layout_DisplayLogo12 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo12.MappingName = LookupTables4.GetString(393196675)
            dg_custom_Layout_DisplayLogo12.HeaderText = StringTables.GetString(1577519519)
            dg_custom_Layout_DisplayLogo12.Width = 190
            dg_custom_Layout_DisplayLogo12.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo12.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo12.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo12)
            ' No Format is set on this amount column or on the other dg_invoicedue_ amount columns
            ' that follow. Their values appear in default text form, and the grid does not fix the
            ' number of decimals.
            Dim dg_invoicedue_InvoiceAmount As New DataGridTextBoxColumn
            ' Sixty-fifth column, 8925 to 9065 pixels. The four dg_invoicedue_ amount columns take
            ' turns with DisplayLogo13 to DisplayLogo16. Like the report columns, they read fields
            ' from LookupTables6, headers from LookupTables2.GetText and null text from
            ' LookupTables3 393197369.
            dg_invoicedue_InvoiceAmount.MappingName = LookupTables6.GetString(393196657)
            dg_invoicedue_InvoiceAmount.HeaderText = LookupTables2.GetText(393196170)
            dg_invoicedue_InvoiceAmount.Width = 140
            dg_invoicedue_InvoiceAmount.NullText = LookupTables3.GetString(393197369)
            dg_invoicedue_InvoiceAmount.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_invoicedue_InvoiceAmount.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_invoicedue_InvoiceAmount)
            ' Sixty-sixth column, 9065 to 9205 pixels.
            Dim dg_custom_Layout_DisplayLogo13 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo13.MappingName = LookupTables4.GetString(393196673)
            dg_custom_Layout_DisplayLogo13.HeaderText = StringTables.GetString(1577519512)
            dg_custom_Layout_DisplayLogo13.Width = 140
            dg_custom_Layout_DisplayLogo13.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo13.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo13.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo13)
            ' Sixty-seventh column, 9205 to 9355 pixels.
            Dim dg_invoicedue_PaymentAmount As New DataGridTextBoxColumn
            dg_invoicedue_PaymentAmount.MappingName = LookupTables6.GetString(393196663)
            dg_invoicedue_PaymentAmount.HeaderText = LookupTables2.GetText(393196169)
            dg_invoicedue_PaymentAmount.Width = 150
            dg_invoicedue_PaymentAmount.NullText = LookupTables3.GetString(393197369)
            dg_invoicedue_PaymentAmount.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_invoicedue_PaymentAmount.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_invoicedue_PaymentAmount)
            ' Sixty-eighth column, 9355 to 9495 pixels.
            Dim dg_custom_Layout_DisplayLogo14 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo14.MappingName = LookupTables4.GetString(393196679)
            dg_custom_Layout_DisplayLogo14.HeaderText = StringTables.GetString(1577519513)
            dg_custom_Layout_DisplayLogo14.Width = 140
            dg_custom_Layout_DisplayLogo14.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo14.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo14.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo14)
            ' Sixty-ninth column, 9495 to 9665 pixels.
            Dim dg_invoicedue_OpenAmount As New DataGridTextBoxColumn
            dg_invoicedue_OpenAmount.MappingName = LookupTables6.GetString(393196661)
            dg_invoicedue_OpenAmount.HeaderText = LookupTables2.GetText(393196168)
            ' At 170 pixels this amount column is wider than the invoice and payment amounts
            ' beside it, which are 140 and 150.
            dg_invoicedue_OpenAmount.Width = 170
            dg_invoicedue_OpenAmount.NullText = LookupTables3.GetString(393197369)
            dg_invoicedue_OpenAmount.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_invoicedue_OpenAmount.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_invoicedue_OpenAmount)
            ' Seventieth column, 9665 to 9805 pixels.
            Dim dg_custom_Layout_DisplayLogo15 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo15.MappingName = LookupTables4.GetString(393196678)
            dg_custom_Layout_DisplayLogo15.HeaderText = StringTables.GetString(1577519514)
            dg_custom_Layout_DisplayLogo15.Width = 140
            dg_custom_Layout_DisplayLogo15.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo15.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo15.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo15)
            ' Seventy-first column, 9805 to 9945 pixels, and the last amount column. The four
            ' amount widths add up to 140 + 150 + 170 + 140 = 600 pixels.
            Dim dg_invoicedue_Balance As New DataGridTextBoxColumn
            dg_invoicedue_Balance.MappingName = LookupTables6.GetString(393196660)
            dg_invoicedue_Balance.HeaderText = LookupTables2.GetText(393196175)
            dg_invoicedue_Balance.Width = 140
            dg_invoicedue_Balance.NullText = LookupTables3.GetString(393197369)
            dg_invoicedue_Balance.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_invoicedue_Balance.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_invoicedue_Balance)
            ' Seventy-second column, 9945 to 10085 pixels. It is the last DisplayLogo column
            ' before odd- and even-numbered DisplayLogo blocks start to use different lookup
            ' classes.
            Dim dg_custom_Layout_DisplayLogo16 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo16.MappingName = LookupTables4.GetString(393196676)
            dg_custom_Layout_DisplayLogo16.HeaderText = StringTables.GetString(1577519515)
            dg_custom_Layout_DisplayLogo16.Width = 140
            dg_custom_Layout_DisplayLogo16.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo16.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo16.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo16)
            ' Seventy-third column, 10085 to 10225 pixels.
            Dim dg_custom_Layout_DisplayLogo17 As New DataGridTextBoxColumn
            ' This is the first of several columns that alternate between LookupTables6 and
            ' LookupTables4 keys. Each block must stay paired with its own HeaderText and
            ' MappingName, because the variable names do not tell the columns apart.
            dg_custom_Layout_DisplayLogo17.MappingName = LookupTables6.GetString(393196678)
            ' From DisplayLogo17 to DisplayLogo33, the odd-numbered columns take headers from
            ' LookupTables2.GetText. The even-numbered ones from DisplayLogo18 to DisplayLogo34
            ' take theirs from StringTables. The classes belong to each block, not to its variable
            ' name.
            dg_custom_Layout_DisplayLogo17.HeaderText = LookupTables2.GetText(393196174)
            dg_custom_Layout_DisplayLogo17.Width = 140
            dg_custom_Layout_DisplayLogo17.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo17.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo17.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo17)

            ' Seventy-fourth column, 10225 to 10375 pixels.
            Dim dg_custom_Layout_DisplayLogo18 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo18.MappingName = LookupTables4.GetString(393196434)
            dg_custom_Layout_DisplayLogo18.HeaderText = StringTables.GetString(1577519492)
            dg_custom_Layout_DisplayLogo18.Width = 150
            dg_custom_Layout_DisplayLogo18.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo18.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo18.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo18)
            ' Seventy-fifth column, 10375 to 10535 pixels. DisplayLogo19, 20 and 21 form three
            ' 160-pixel columns side by side, 480 pixels in all.
            Dim dg_custom_Layout_DisplayLogo19 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo19.MappingName = LookupTables6.GetString(393196412)
            dg_custom_Layout_DisplayLogo19.HeaderText = LookupTables2.GetText(393196173)
            dg_custom_Layout_DisplayLogo19.Width = 160
            dg_custom_Layout_DisplayLogo19.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo19.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo19.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo19)
            ' Seventy-sixth column, 10535 to 10695 pixels.
            Dim dg_custom_Layout_DisplayLogo20 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo20.MappingName = LookupTables4.GetString(393196356)
            dg_custom_Layout_DisplayLogo20.HeaderText = StringTables.GetString(1577519493)
            dg_custom_Layout_DisplayLogo20.Width = 160
            dg_custom_Layout_DisplayLogo20.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo20.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo20.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo20)
            ' Seventy-seventh column, 10695 to 10855 pixels.
            Dim dg_custom_Layout_DisplayLogo21 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo21.MappingName = LookupTables6.GetString(393196956)
            dg_custom_Layout_DisplayLogo21.HeaderText = LookupTables2.GetText(393196946)
            dg_custom_Layout_DisplayLogo21.Width = 160
            dg_custom_Layout_DisplayLogo21.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo21.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo21.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo21)
            ' Seventy-eighth column, 10855 to 10995 pixels.
            Dim dg_custom_Layout_DisplayLogo22 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo22.MappingName = LookupTables4.GetString(393196304)
            dg_custom_Layout_DisplayLogo22.HeaderText = StringTables.GetString(1577519749)
            dg_custom_Layout_DisplayLogo22.Width = 140
            dg_custom_Layout_DisplayLogo22.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo22.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo22.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo22)
            ' Seventy-ninth column, 10995 to 11135 pixels.
            Dim dg_custom_Layout_DisplayLogo23 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo23.MappingName = LookupTables6.GetString(393196348)
            dg_custom_Layout_DisplayLogo23.HeaderText = LookupTables2.GetText(393196191)
            dg_custom_Layout_DisplayLogo23.Width = 140
            dg_custom_Layout_DisplayLogo23.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo23.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo23.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo23)
            ' Eightieth column, 11135 to 11275 pixels.
            Dim dg_custom_Layout_DisplayLogo24 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo24.MappingName = LookupTables4.GetString(393196311)
            dg_custom_Layout_DisplayLogo24.HeaderText = StringTables.GetString(1577521081)
            dg_custom_Layout_DisplayLogo24.Width = 140
            dg_custom_Layout_DisplayLogo24.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo24.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo24.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo24)
            ' Eighty-first column, 11275 to 11415 pixels.
            Dim dg_custom_Layout_DisplayLogo25 As New DataGridTextBoxColumn
            ' The number 393196339 is used again as the LookupTables5 format key on
            ' PrintDateRange. The two calls go to different classes, so they are not one shared
            ' setting.
            dg_custom_Layout_DisplayLogo25.MappingName = LookupTables6.GetString(393196339)
            dg_custom_Layout_DisplayLogo25.HeaderText = LookupTables2.GetText(393196172)
            dg_custom_Layout_DisplayLogo25.Width = 140
            dg_custom_Layout_DisplayLogo25.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo25.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo25.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo25)
            ' Eighty-second column, 11415 to 11555 pixels.
            Dim dg_custom_Layout_DisplayLogo26 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo26.MappingName = LookupTables4.GetString(393196309)
            dg_custom_Layout_DisplayLogo26.HeaderText = StringTables.GetString(1577520188)
            dg_custom_Layout_DisplayLogo26.Width = 140
            dg_custom_Layout_DisplayLogo26.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo26.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo26.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo26)
            ' Eighty-third column, 11555 to 11715 pixels.
            Dim dg_custom_Layout_DisplayLogo27 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo27.MappingName = LookupTables6.GetString(393196676)
            dg_custom_Layout_DisplayLogo27.HeaderText = LookupTables2.GetText(393196163)
            dg_custom_Layout_DisplayLogo27.Width = 160
            dg_custom_Layout_DisplayLogo27.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo27.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo27.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo27)
            ' Eighty-fourth column, 11715 to 11855 pixels.
            Dim dg_custom_Layout_DisplayLogo28 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo28.MappingName = LookupTables4.GetString(393196308)
            dg_custom_Layout_DisplayLogo28.HeaderText = StringTables.GetString(1577519494)
            dg_custom_Layout_DisplayLogo28.Width = 140
            dg_custom_Layout_DisplayLogo28.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo28.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo28.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo28)
            ' Eighty-fifth column, 11855 to 12015 pixels.
            Dim dg_custom_Layout_DisplayLogo29 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo29.MappingName = LookupTables6.GetString(393196336)
            dg_custom_Layout_DisplayLogo29.HeaderText = LookupTables2.GetText(393196162)
            dg_custom_Layout_DisplayLogo29.Width = 160
            dg_custom_Layout_DisplayLogo29.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo29.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo29.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo29)
            ' Eighty-sixth column, 12015 to 12190 pixels.
            Dim dg_custom_Layout_DisplayLogo30 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo30.MappingName = LookupTables4.GetString(393196298)
            dg_custom_Layout_DisplayLogo30.HeaderText = StringTables.GetString(1577519495)
            ' 175 pixels is the only width of its size in this method. Copying this block as a
            ' template carries that odd width along with it.
            dg_custom_Layout_DisplayLogo30.Width = 175
            dg_custom_Layout_DisplayLogo30.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo30.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo30.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo30)
            ' Eighty-seventh column, 12190 to 12350 pixels. It and the next three DisplayLogo
            ' columns are each 160 pixels wide, 640 pixels together.
            Dim dg_custom_Layout_DisplayLogo31 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo31.MappingName = LookupTables6.GetString(393196342)
            dg_custom_Layout_DisplayLogo31.HeaderText = LookupTables2.GetText(393196161)
            dg_custom_Layout_DisplayLogo31.Width = 160
            dg_custom_Layout_DisplayLogo31.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo31.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo31.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo31)
            ' Eighty-eighth column, 12350 to 12510 pixels.
            Dim dg_custom_Layout_DisplayLogo32 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo32.MappingName = LookupTables4.GetString(393196296)
            dg_custom_Layout_DisplayLogo32.HeaderText = StringTables.GetString(1577519488)
            dg_custom_Layout_DisplayLogo32.Width = 160
            dg_custom_Layout_DisplayLogo32.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo32.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo32.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo32)
            ' Eighty-ninth column, 12510 to 12670 pixels.
            Dim dg_custom_Layout_DisplayLogo33 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo33.MappingName = LookupTables6.GetString(393196206)
            dg_custom_Layout_DisplayLogo33.HeaderText = LookupTables2.GetText(393196160)
            dg_custom_Layout_DisplayLogo33.Width = 160
            dg_custom_Layout_DisplayLogo33.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_DisplayLogo33.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo33.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo33)
            ' Ninetieth column, 12670 to 12830 pixels.
            Dim dg_custom_Layout_DisplayLogo34 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo34.MappingName = LookupTables4.GetString(393195872)
            dg_custom_Layout_DisplayLogo34.HeaderText = StringTables.GetString(1577519489)
            dg_custom_Layout_DisplayLogo34.Width = 160
            dg_custom_Layout_DisplayLogo34.NullText = LookupTables.GetString(393197369)
            dg_custom_Layout_DisplayLogo34.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo34.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo34)
            ' Ninety-first column, 12830 to 12970 pixels. Extra uses the same pattern as the
            ' odd-numbered DisplayLogo columns: a LookupTables6 field, a LookupTables2.GetText
            ' header and LookupTables3 null text.
            Dim dg_custom_Layout_Extra As New DataGridTextBoxColumn
            dg_custom_Layout_Extra.MappingName = LookupTables6.GetString(393196205)
            dg_custom_Layout_Extra.HeaderText = LookupTables2.GetText(393196167)
            dg_custom_Layout_Extra.Width = 140
            dg_custom_Layout_Extra.NullText = LookupTables3.GetString(393197369)
            dg_custom_Layout_Extra.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_Extra.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_Extra)

            ' Ninety-second column, 12970 to 13110 pixels. It uses the same pattern as the
            ' even-numbered DisplayLogo columns: a LookupTables4 field, a StringTables header and
            ' LookupTables null text.
            Dim dg_custom_Layout_DisplayLogo35 As New DataGridTextBoxColumn
            dg_custom_Layout_DisplayLogo35.MappingName = LookupTables4.GetString(393196301)
            dg_custom_Layout_DisplayLogo35.HeaderText = StringTables.GetString(1577519490)
            dg_custom_Layout_DisplayLogo35.Width = 140
            dg_custom_Layout_DisplayLogo35.NullText = LookupTables.GetString(393197369)
            ' DisplayLogo35 is the only column in its run with a Format. The other DisplayLogo
            ' columns display their values unformatted.
            dg_custom_Layout_DisplayLogo35.Format = StringTable.GetString(393196759)
            dg_custom_Layout_DisplayLogo35.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_DisplayLogo35.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_DisplayLogo35)

            ' Ninety-third column, 13110 to 13270 pixels. From here to the end every column is 160
            ' pixels wide. The remaining 21 columns take 21 × 160 = 3360 pixels, so the last
            ' column ends 16470 pixels to the right of where the first starts.
            Dim dg_addressbook_Language As New DataGridTextBoxColumn
            dg_addressbook_Language.MappingName = LookupTables2.GetText(393196166)
            dg_addressbook_Language.HeaderText = LookupTables5.GetString(393196167)
            dg_addressbook_Language.Width = 160
            dg_addressbook_Language.NullText = LookupTables7.GetString(393197369)
            dg_addressbook_Language.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Language.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Language)
            ' Ninety-fourth column, 13270 to 13430 pixels. The three strUser columns take their
            ' field from StringTables, their header from Lexicon and their null text from
            ' StringTable 393197363. They take turns with Language, Salutation and POBox.
            Dim dg_custom_Layout_strUser As New DataGridTextBoxColumn
            dg_custom_Layout_strUser.MappingName = StringTables.GetString(1577519998)
            dg_custom_Layout_strUser.HeaderText = Lexicon.GetString(393195903)
            dg_custom_Layout_strUser.Width = 160
            dg_custom_Layout_strUser.NullText = StringTable.GetString(393197363)
            dg_custom_Layout_strUser.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_strUser.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_strUser)

            ' Ninety-fifth column, 13430 to 13590 pixels.
            Dim dg_addressbook_Salutation As New DataGridTextBoxColumn
            dg_addressbook_Salutation.MappingName = LookupTables2.GetText(393196165)
            dg_addressbook_Salutation.HeaderText = LookupTables5.GetString(393196166)
            dg_addressbook_Salutation.Width = 160
            dg_addressbook_Salutation.NullText = LookupTables7.GetString(393197369)
            dg_addressbook_Salutation.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_Salutation.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_Salutation)
            ' Ninety-sixth column, 13590 to 13750 pixels.
            Dim dg_custom_Layout_strUser2 As New DataGridTextBoxColumn
            dg_custom_Layout_strUser2.MappingName = StringTables.GetString(1577519491)
            dg_custom_Layout_strUser2.HeaderText = Lexicon.GetString(393195902)
            dg_custom_Layout_strUser2.Width = 160
            dg_custom_Layout_strUser2.NullText = StringTable.GetString(393197363)
            dg_custom_Layout_strUser2.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_strUser2.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_strUser2)
            ' Ninety-seventh column, 13750 to 13910 pixels.
            Dim dg_addressbook_POBox As New DataGridTextBoxColumn
            dg_addressbook_POBox.MappingName = LookupTables2.GetText(393196164)
            dg_addressbook_POBox.HeaderText = LookupTables5.GetString(393196186)
            dg_addressbook_POBox.Width = 160
            dg_addressbook_POBox.NullText = LookupTables7.GetString(393197369)
            dg_addressbook_POBox.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_addressbook_POBox.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_addressbook_POBox)
            ' Ninety-eighth column, 13910 to 14070 pixels.
            Dim dg_custom_Layout_strUser3 As New DataGridTextBoxColumn
            dg_custom_Layout_strUser3.MappingName = StringTables.GetString(1577519986)
            dg_custom_Layout_strUser3.HeaderText = Lexicon.GetString(393196279)
            dg_custom_Layout_strUser3.Width = 160
            dg_custom_Layout_strUser3.NullText = StringTable.GetString(393197363)
            dg_custom_Layout_strUser3.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_strUser3.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_strUser3)
            ' Ninety-ninth column, 14070 to 14230 pixels. Of the fifteen columns from here to
            ' Month, every one except PrintLayout sets a Format, so most cells in this stretch
            ' depend on both the field value and a format string.
            Dim dg_print_layout_RecordInfoDateSigned As New DataGridTextBoxColumn
            dg_print_layout_RecordInfoDateSigned.MappingName = LookupTables2.GetText(393196653)
            dg_print_layout_RecordInfoDateSigned.HeaderText = LookupTables5.GetString(393196520)
            dg_print_layout_RecordInfoDateSigned.Width = 160
            dg_print_layout_RecordInfoDateSigned.NullText = LookupTables7.GetString(393197369)
            ' LookupTables6 393196683 is used here as well, so this column follows the same
            ' pattern as RecordInfoStatusID and ISODateRange.
            dg_print_layout_RecordInfoDateSigned.Format = LookupTables6.GetString(393196683)
            dg_print_layout_RecordInfoDateSigned.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_print_layout_RecordInfoDateSigned.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_print_layout_RecordInfoDateSigned)
            ' Hundredth column, 14230 to 14390 pixels.
            Dim dg_invoicedue_Due As New DataGridTextBoxColumn
            dg_invoicedue_Due.MappingName = Lexicon.GetString(393196450)
            dg_invoicedue_Due.HeaderText = LookupTables.GetString(393195787)
            dg_invoicedue_Due.Width = 160
            dg_invoicedue_Due.NullText = LookupTables4.GetString(393197363)
            ' This column shares format key 1577520122 with HideAddressBookNo and
            ' NotificationLastDelivered.
            dg_invoicedue_Due.Format = StringTables.GetString(1577520122)
            dg_invoicedue_Due.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_invoicedue_Due.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_invoicedue_Due)

            ' Column 101, 14390 to 14550 pixels. It is the only column in the final stretch that
            ' sets no Format.
            Dim dg_report_Listings_PrintLayout As New DataGridTextBoxColumn
            dg_report_Listings_PrintLayout.MappingName = LookupTables3.GetString(393196344)
            dg_report_Listings_PrintLayout.HeaderText = LookupTables7.GetString(393196199)
            dg_report_Listings_PrintLayout.Width = 160
            dg_report_Listings_PrintLayout.NullText = LookupTables2.GetText(393197357)
            dg_report_Listings_PrintLayout.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_PrintLayout.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_PrintLayout)
            ' Column 102, 14550 to 14710 pixels.
            Dim dg_custom_Layout_NextDate As New DataGridTextBoxColumn
            dg_custom_Layout_NextDate.MappingName = LookupTables.GetString(393196531)
            dg_custom_Layout_NextDate.HeaderText = StringTable.GetString(393196494)
            dg_custom_Layout_NextDate.Width = 160
            dg_custom_Layout_NextDate.NullText = StringTables.GetString(1577521140)
            ' The Lexicon 393196335 format is used here again. NextDate always displays in the
            ' same pattern as FromDate, UntilDate and CoverLetter.
            dg_custom_Layout_NextDate.Format = Lexicon.GetString(393196335)
            dg_custom_Layout_NextDate.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_NextDate.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_NextDate)
            ' Column 103, 14710 to 14870 pixels.
            Dim dg_report_Listings_DateRange As New DataGridTextBoxColumn
            dg_report_Listings_DateRange.MappingName = LookupTables7.GetString(393196198)
            dg_report_Listings_DateRange.HeaderText = LookupTables6.GetString(393196455)
            dg_report_Listings_DateRange.Width = 160
            dg_report_Listings_DateRange.NullText = LookupTables5.GetString(393197341)
            ' This column shares the LookupTables3 393196758 format with dg_custom_Layout_Index.
            dg_report_Listings_DateRange.Format = LookupTables3.GetString(393196758)
            dg_report_Listings_DateRange.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_DateRange.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_DateRange)
            ' Column 104, 14870 to 15030 pixels.
            Dim dg_custom_Layout_NextTime As New DataGridTextBoxColumn
            dg_custom_Layout_NextTime.MappingName = LookupTables4.GetString(393195879)
            dg_custom_Layout_NextTime.HeaderText = StringTables.GetString(1577519748)
            dg_custom_Layout_NextTime.Width = 160
            dg_custom_Layout_NextTime.NullText = LookupTables.GetString(393197369)
            ' This column shares the StringTable 393196754 format with dg_custom_Layout_ToDate.
            dg_custom_Layout_NextTime.Format = StringTable.GetString(393196754)
            dg_custom_Layout_NextTime.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_NextTime.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_NextTime)
            ' Column 105, 15030 to 15190 pixels.
            Dim dg_report_Listings_ISODateRange As New DataGridTextBoxColumn
            dg_report_Listings_ISODateRange.MappingName = LookupTables2.GetText(393196641)
            dg_report_Listings_ISODateRange.HeaderText = LookupTables5.GetString(393196521)
            dg_report_Listings_ISODateRange.Width = 160
            dg_report_Listings_ISODateRange.NullText = LookupTables7.GetString(393197369)
            dg_report_Listings_ISODateRange.Format = LookupTables6.GetString(393196683)
            dg_report_Listings_ISODateRange.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_ISODateRange.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_ISODateRange)
            ' Column 106, 15190 to 15350 pixels.
            Dim dg_custom_Layout_NotificationLastDelivered As New DataGridTextBoxColumn
            dg_custom_Layout_NotificationLastDelivered.MappingName = Lexicon.GetString(393195901)
            dg_custom_Layout_NotificationLastDelivered.HeaderText = LookupTables.GetString(393196924)
            dg_custom_Layout_NotificationLastDelivered.Width = 160
            dg_custom_Layout_NotificationLastDelivered.NullText = LookupTables4.GetString(393197363)
            dg_custom_Layout_NotificationLastDelivered.Format = StringTables.GetString(1577520122)
            dg_custom_Layout_NotificationLastDelivered.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_NotificationLastDelivered.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_NotificationLastDelivered)
            ' Column 107, 15350 to 15510 pixels.
            Dim dg_report_Listings_PrintDateRange As New DataGridTextBoxColumn
            dg_report_Listings_PrintDateRange.MappingName = LookupTables3.GetString(393196180)
            dg_report_Listings_PrintDateRange.HeaderText = LookupTables7.GetString(393196452)
            dg_report_Listings_PrintDateRange.Width = 160
            dg_report_Listings_PrintDateRange.NullText = LookupTables2.GetText(393197357)
            ' This format key is used only by PrintDateRange in this method.
            dg_report_Listings_PrintDateRange.Format = LookupTables5.GetString(393196339)
            dg_report_Listings_PrintDateRange.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_PrintDateRange.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_PrintDateRange)
            ' Column 108, 15510 to 15670 pixels.
            Dim dg_custom_Layout_CopyTo As New DataGridTextBoxColumn
            dg_custom_Layout_CopyTo.MappingName = StringTable.GetString(393196302)
            dg_custom_Layout_CopyTo.HeaderText = LookupTables4.GetString(393195878)
            dg_custom_Layout_CopyTo.Width = 160
            dg_custom_Layout_CopyTo.NullText = Lexicon.GetString(393197374)
            ' This format key is used only by CopyTo, so changing it affects no other column.
            dg_custom_Layout_CopyTo.Format = LookupTables.GetString(393196328)
            dg_custom_Layout_CopyTo.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_CopyTo.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_CopyTo)
            ' Column 109, 15670 to 15830 pixels.
            Dim dg_report_Listings_Iso16 As New DataGridTextBoxColumn
            dg_report_Listings_Iso16.MappingName = LookupTables6.GetString(393196204)
            dg_report_Listings_Iso16.HeaderText = LookupTables2.GetText(393196446)
            dg_report_Listings_Iso16.Width = 160
            dg_report_Listings_Iso16.NullText = LookupTables3.GetString(393197369)
            ' This format key appears only on Iso16.
            dg_report_Listings_Iso16.Format = LookupTables7.GetString(393196773)
            dg_report_Listings_Iso16.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Iso16.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Iso16)
            ' Column 110, 15830 to 15990 pixels.
            Dim dg_custom_Layout_NotificationLastTime As New DataGridTextBoxColumn
            ' This column shares the strUser pattern of a StringTables field, a Lexicon header and
            ' StringTable null text, but unlike those three it also sets a Format.
            dg_custom_Layout_NotificationLastTime.MappingName = StringTables.GetString(1577520145)
            dg_custom_Layout_NotificationLastTime.HeaderText = Lexicon.GetString(393196986)
            dg_custom_Layout_NotificationLastTime.Width = 160
            dg_custom_Layout_NotificationLastTime.NullText = StringTable.GetString(393197363)
            ' This format key appears only on NotificationLastTime.
            dg_custom_Layout_NotificationLastTime.Format = LookupTables4.GetString(393196344)
            dg_custom_Layout_NotificationLastTime.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_NotificationLastTime.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_NotificationLastTime)
            ' Column 111, 15990 to 16150 pixels.
            Dim dg_report_Listings_ISOMonth As New DataGridTextBoxColumn
            dg_report_Listings_ISOMonth.MappingName = LookupTables5.GetString(393196165)
            dg_report_Listings_ISOMonth.HeaderText = LookupTables3.GetString(393196351)
            dg_report_Listings_ISOMonth.Width = 160
            dg_report_Listings_ISOMonth.NullText = LookupTables6.GetString(393197354)
            ' This format key appears only on ISOMonth. It is read through LookupTables2.GetText
            ' instead of a GetString call.
            dg_report_Listings_ISOMonth.Format = LookupTables2.GetText(393196679)
            dg_report_Listings_ISOMonth.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_ISOMonth.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_ISOMonth)
            ' Column 112, 16150 to 16310 pixels.
            Dim dg_custom_Layout_CoverLetter As New DataGridTextBoxColumn
            dg_custom_Layout_CoverLetter.MappingName = LookupTables.GetString(393196528)
            dg_custom_Layout_CoverLetter.HeaderText = StringTable.GetString(393196135)
            dg_custom_Layout_CoverLetter.Width = 160
            dg_custom_Layout_CoverLetter.NullText = StringTables.GetString(1577521140)
            ' This is the fourth column that uses the Lexicon 393196335 format, alongside
            ' FromDate, UntilDate and NextDate.
            dg_custom_Layout_CoverLetter.Format = Lexicon.GetString(393196335)
            dg_custom_Layout_CoverLetter.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_custom_Layout_CoverLetter.ReadOnly = False
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_custom_Layout_CoverLetter)
            ' Column 113, 16310 to 16470 pixels.
            Dim dg_report_Listings_Month As New DataGridTextBoxColumn
            dg_report_Listings_Month.MappingName = LookupTables7.GetString(393196294)
            dg_report_Listings_Month.HeaderText = LookupTables6.GetString(393196195)
            dg_report_Listings_Month.Width = 160
            dg_report_Listings_Month.NullText = LookupTables5.GetString(393197341)
            ' This is the last column added, so it sits at the far right of the grid. Its format
            ' key is not shared with any other column.
            dg_report_Listings_Month.Format = LookupTables3.GetString(393197306)
            dg_report_Listings_Month.Alignment = System.Windows.Forms.HorizontalAlignment.Left
            dg_report_Listings_Month.ReadOnly = False
            ' After this Add the style holds all 113 column styles. The method changes nothing
            ' else on RecordGrid, so the two colours and these columns make up the whole layout it
            ' applies.
            ts_dg_custom_Layout.GridColumnStyles.Add(dg_report_Listings_Month)
        End Sub

    End Class
End Namespace
