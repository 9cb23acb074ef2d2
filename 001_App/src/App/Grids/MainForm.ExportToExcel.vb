' Builds an Excel workbook from the rows of Records and saves it to the path in SaveDialog,
' driving Excel through COM automation. ExportToExcel first puts the grid on its first row and
' sizes the progress bar. It then starts an Excel instance, adds a workbook, and writes column
' formats and label cells on the first sheet, moving the progress bar in fixed steps up to 90.
' Next it copies a fixed set of fields from each DataRow into its own sheet row, adding one to the
' bar per row, and then saves, quits Excel and drops its COM references. Every cell address,
' label, number format and field name comes from numeric-key calls on lookup classes, so those
' tables define the sheet layout.
Imports App.Lookup
Imports Messages

Namespace App.Grids
    Partial Public NotInheritable Class MainForm
        Inherits Form

        ''' <summary>
        ''' Runs the whole export on the calling thread and takes no arguments. It reads all of its
        ''' inputs from form state: Records for the data, RecordGrid for the current row, and
        ''' SaveDialog.FileName for the target path. SaveDialog must already hold a chosen file name
        ''' when this is called, because this method never shows the dialog and never checks the
        ''' name.
        ''' </summary>
        Private Sub ExportToExcel()
            ' Moves the grid's current row to the first record before anything is written.
            ' Select(0) on the next line also highlights that row. Nothing later in the method
            ' changes the grid again, so the first row stays current and selected after the
            ' export, whatever row the user was on before.
            RecordGrid.CurrentRowIndex = 0
            RecordGrid.Select(0)
            ' BindingContext(Records) returns this form's currency manager for Records, and Count
            ' is the number of rows that manager exposes. That count sizes the progress bar. The
            ' loop further down walks Records.Rows instead and adds one to ProgressBar.Value per
            ' row. ProgressBar raises ArgumentOutOfRangeException for a Value above Maximum, so
            ' the two counts must agree for Value to land exactly on Maximum.
            Dim rowCount As Integer = Me.BindingContext(Records).Count
            ' The maximum is the record count plus 90: the heading stage moves Value up to 90 and
            ' the loop below advances it by one per record, so it ends at the maximum.
            Me.ProgressBar.Maximum = rowCount + 90
            ' Progress starts at zero and stays there while Excel starts and the workbook is
            ' created. The first visible step is the jump to 20 after the first block of labels.
            Me.ProgressBar.Value = 0

            ' Declared before the Try so that the Nothing check below can tell whether
            ' construction succeeded.
            Dim xlApp As Excel.Application = Nothing
            Try
                ' Creating ApplicationClass starts a new Excel process through COM. The empty
                ' Catch swallows any failure, for example when Excel is not installed or
                ' registered, and leaves xlApp as Nothing. That Nothing is the only signal of
                ' failure that the code checks.
                xlApp = New Excel.ApplicationClass
            Catch
            End Try
            Dim wb As Excel.Workbook
            Dim ws As Excel.Worksheet

            ' With no Excel instance, an error box built from two lookup strings is shown and the
            ' method returns. No workbook exists yet, so there is nothing to close or release on
            ' this path. The progress bar keeps the Maximum set above and a Value of zero.
            If xlApp Is Nothing Then
                MessageBox.Show(StringTable.GetString(393197308), LookupTables7.GetString(393197292), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Workbooks.Add with no argument creates a new blank workbook from Excel's default
            ' template. Worksheets.Item(1) then takes its first sheet, because Excel's COM
            ' collections are indexed from 1, not 0. All output goes to this one sheet, and any
            ' other sheets in the new workbook stay empty.
            wb = xlApp.Workbooks.Add
            ws = wb.Worksheets.Item(1)

            ' Everything inside this With block, including the record loop, is addressed to ws
            ' through leading-dot calls. Each Range lookup and each property set is a separate COM
            ' call into the Excel process.
            With ws
                ' Columns covers every column of the sheet, so this one assignment gives all
                ' columns a width of 30, in Excel's character-width units. No column is resized
                ' anywhere after this, including after the data is written, so long values keep
                ' this width.
                .Columns.ColumnWidth = 30
                ' EntireColumn widens the looked-up range to its whole column or columns before
                ' NumberFormat is applied, so the format covers any label in that column and every
                ' record row below it. Formats are set before any record value is written. The
                ' same format entry, LookupTables2.GetText(393197226), is used for two more
                ' columns further down, so editing that one table entry changes all three.
                .Range(StringTables.GetString(1577520333)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

                ' The lines that follow repeat one pattern: a .Value assignment writes a looked-up
                ' text into a looked-up range, and then Font.Bold = True is set on a range from
                ' another lookup call. The bold range comes from a different class and key than
                ' the value range. Which cells end up bold therefore depends on what those tables
                ' return; the code alone does not tie each bold call to the cell just written.
                .Range(LookupTables5.GetString(393197221)).Value = LookupTables5.GetString(393195790)
                .Range(LookupTables3.GetString(393197228)).Font.Bold = True

                ' Up to the first stage marker, the classes used rotate through Lexicon,
                ' LookupTables, LookupTables5 and LookupTables3. Each .Value line takes both its
                ' address and its text from one class, and the bold line after it uses the next
                ' class in that rotation.
                .Range(Lexicon.GetString(393197208)).Value = Lexicon.GetString(393196466)
                .Range(LookupTables.GetString(393197211)).Font.Bold = True
                .Range(LookupTables5.GetString(393197211)).Value = LookupTables5.GetString(393196306)
                .Range(LookupTables3.GetString(393197219)).Font.Bold = True
                .Range(Lexicon.GetString(393197214)).Value = Lexicon.GetString(393196047)
                .Range(LookupTables.GetString(393197210)).Font.Bold = True
                .Range(LookupTables5.GetString(393197209)).Value = LookupTables5.GetString(393196769)
                .Range(LookupTables3.GetString(393197218)).Font.Bold = True
                .Range(Lexicon.GetString(393197212)).Value = Lexicon.GetString(393196341)
                .Range(LookupTables.GetString(393195960)).Font.Bold = True
                .Range(LookupTables5.GetString(393195789)).Value = LookupTables5.GetString(393196768)
                .Range(LookupTables3.GetString(393196242)).Font.Bold = True
                .Range(Lexicon.GetString(393197296)).Value = Lexicon.GetString(393196340)
                .Range(LookupTables.GetString(393197305)).Font.Bold = True
                .Range(LookupTables5.GetString(393197191)).Value = LookupTables5.GetString(393197241)
                .Range(LookupTables3.GetString(393197199)).Font.Bold = True
                .Range(Lexicon.GetString(393197198)).Value = Lexicon.GetString(393196331)
                .Range(LookupTables.GetString(393197194)).Font.Bold = True
                .Range(LookupTables5.GetString(393197189)).Value = LookupTables5.GetString(393196686)
                .Range(LookupTables3.GetString(393195808)).Font.Bold = True
                .Range(Lexicon.GetString(393197004)).Value = Lexicon.GetString(393196330)
                .Range(LookupTables.GetString(393195895)).Font.Bold = True

                ' Stage markers: the label section is split into blocks, and ProgressBar.Value is
                ' set to 20, 30 and so on up to 90 after them. These are absolute assignments, not
                ' increments, so moving a block only shifts where a jump happens. Maximum is
                ' rowCount + 90 and a count is never negative, so each of these values stays in
                ' range even when there are no records.
                Me.ProgressBar.Value = 20

                ' This second column gets the same format entry as the first, applied to the whole
                ' column before the label lines that follow.
                .Range(StringTables.GetString(1577520756)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
                .Range(LookupTables5.GetString(393196596)).Value = LookupTables5.GetString(393196864)
                .Range(LookupTables3.GetString(393196386)).Font.Bold = True

                Me.ProgressBar.Value = 30

                ' This column's format is StringTables.GetString(1577520652). The same entry is
                ' used for two more columns in later blocks, so all three share one number format.
                .Range(LookupTables2.GetText(393197239)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
                .Range(Lexicon.GetString(393196995)).Value = Lexicon.GetString(393196689)
                .Range(LookupTables.GetString(393196689)).Font.Bold = True
                .Range(LookupTables5.GetString(393197214)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
                .Range(LookupTables.GetString(393196688)).Value = LookupTables.GetString(393196695)
                .Range(StringTable.GetString(393196720)).Font.Bold = True
                ' RGB(255, 0, 0) evaluates to 255 + 0*256 + 0*65536 = 255, the value Excel's
                ' Font.Color reads as pure red. Five ranges in the label section are set to this
                ' colour, each through its own lookup key, and all five use this same literal.
                .Range(LookupTables3.GetString(393196644)).Font.Color = RGB(255, 0, 0)
                .Range(LookupTables6.GetString(393197185)).Value = LookupTables6.GetString(393196548)
                .Range(LookupTables2.GetText(393196664)).Font.Bold = True
                .Range(LookupTables4.GetString(393196692)).Font.Color = RGB(255, 0, 0)
                .Range(Lexicon.GetString(393196994)).Value = Lexicon.GetString(393196688)
                .Range(LookupTables.GetString(393196594)).Font.Bold = True
                .Range(LookupTables5.GetString(393197212)).Value = LookupTables5.GetString(393196653)
                .Range(LookupTables3.GetString(393197222)).Font.Bold = True
                .Range(Lexicon.GetString(393197202)).Value = Lexicon.GetString(393196695)
                .Range(LookupTables.GetString(393196593)).Font.Bold = True
                .Range(LookupTables5.GetString(393196586)).Value = LookupTables5.GetString(393196652)
                .Range(LookupTables3.GetString(393196568)).Font.Bold = True
                .Range(Lexicon.GetString(393196999)).Value = Lexicon.GetString(393196694)
                .Range(LookupTables.GetString(393196592)).Font.Bold = True
                .Range(LookupTables5.GetString(393196584)).Value = LookupTables5.GetString(393196643)
                .Range(LookupTables3.GetString(393196575)).Font.Bold = True
                ' This red font is set on a range with no value assignment next to it. The colour
                ' stays on those cells for anything written there later, so any record values that
                ' fall inside the range also show in red.
                .Range(Lexicon.GetString(393196693)).Font.Color = RGB(255, 0, 0)
                .Range(StringTable.GetString(393196727)).Value = StringTable.GetString(393196726)
                .Range(LookupTables4.GetString(393196683)).Font.Bold = True
                .Range(LookupTables7.GetString(393196647)).Value = LookupTables7.GetString(393196646)
                .Range(LookupTables6.GetString(393196667)).Font.Bold = True
                ' This column takes its number format from LookupTables7.GetString(393196640), an
                ' entry this method uses for this one column.
                .Range(StringTable.GetString(393196725)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
                .Range(LookupTables6.GetString(393197210)).Value = LookupTables6.GetString(393196666)
                .Range(LookupTables2.GetText(393197231)).Font.Bold = True
                .Range(LookupTables4.GetString(393196682)).Font.Color = RGB(255, 0, 0)

                Me.ProgressBar.Value = 40

                ' In this block the label sources alternate. A LookupTables2.GetText value is
                ' paired with a LookupTables5 bold range, and a StringTables.GetString value with
                ' a Lexicon bold range. To change a label's text, edit the table entry rather than
                ' this code.
                .Range(LookupTables2.GetText(393196307)).Value = LookupTables2.GetText(393196677)
                .Range(LookupTables5.GetString(393196588)).Font.Bold = True
                .Range(StringTables.GetString(1577520062)).Value = StringTables.GetString(1577520094)
                .Range(Lexicon.GetString(393196602)).Font.Bold = True
                .Range(LookupTables2.GetText(393196306)).Value = LookupTables2.GetText(393196676)
                .Range(LookupTables5.GetString(393196578)).Font.Bold = True
                .Range(StringTables.GetString(1577520063)).Value = StringTables.GetString(1577520095)
                .Range(Lexicon.GetString(393196601)).Font.Bold = True
                .Range(LookupTables2.GetText(393196305)).Value = LookupTables2.GetText(393196795)
                .Range(LookupTables5.GetString(393196576)).Font.Bold = True
                .Range(StringTables.GetString(1577520056)).Value = StringTables.GetString(1577520088)
                .Range(Lexicon.GetString(393196607)).Font.Bold = True
                .Range(LookupTables2.GetText(393196304)).Value = LookupTables2.GetText(393196794)
                .Range(LookupTables5.GetString(393196582)).Font.Bold = True
                .Range(StringTables.GetString(1577520057)).Value = StringTables.GetString(1577520089)
                .Range(Lexicon.GetString(393196605)).Font.Bold = True
                .Range(LookupTables2.GetText(393196311)).Value = LookupTables2.GetText(393196793)
                .Range(LookupTables5.GetString(393196580)).Font.Bold = True
                .Range(StringTables.GetString(1577520058)).Value = StringTables.GetString(1577520090)
                .Range(Lexicon.GetString(393196595)).Font.Bold = True
                .Range(LookupTables2.GetText(393196310)).Value = LookupTables2.GetText(393196309)
                .Range(LookupTables5.GetString(393196570)).Font.Bold = True
                .Range(StringTables.GetString(1577520059)).Value = StringTables.GetString(1577520091)
                .Range(Lexicon.GetString(393196593)).Font.Bold = True
                ' This is the second use of the StringTables.GetString(1577520652) format, applied
                ' to another whole column in the middle of this block.
                .Range(LookupTables2.GetText(393196308)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
                .Range(Lexicon.GetString(393196672)).Value = Lexicon.GetString(393196366)
                .Range(LookupTables.GetString(393196297)).Font.Bold = True

                Me.ProgressBar.Value = 50

                ' After the 50 marker the pairing flips: StringTables values go with Lexicon bold
                ' ranges, and LookupTables2 values with LookupTables5 bold ranges.
                .Range(StringTables.GetString(1577519499)).Value = StringTables.GetString(1577520068)
                .Range(Lexicon.GetString(393196599)).Font.Bold = True
                .Range(LookupTables2.GetText(393195793)).Value = LookupTables2.GetText(393196798)
                .Range(LookupTables5.GetString(393196574)).Font.Bold = True
                .Range(StringTables.GetString(1577519452)).Value = StringTables.GetString(1577520069)
                .Range(Lexicon.GetString(393196597)).Font.Bold = True
                .Range(LookupTables2.GetText(393195792)).Value = LookupTables2.GetText(393196797)
                .Range(LookupTables5.GetString(393196572)).Font.Bold = True
                .Range(StringTables.GetString(1577519453)).Value = StringTables.GetString(1577520070)
                .Range(Lexicon.GetString(393196587)).Font.Bold = True
                .Range(LookupTables2.GetText(393196239)).Value = LookupTables2.GetText(393196796)
                .Range(LookupTables5.GetString(393196562)).Font.Bold = True
                ' This is the third and last column given the LookupTables2.GetText(393197226)
                ' format, matching the first two.
                .Range(StringTables.GetString(1577519971)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
                .Range(LookupTables5.GetString(393196371)).Value = LookupTables5.GetString(393195788)
                .Range(LookupTables3.GetString(393195815)).Font.Bold = True
                .Range(Lexicon.GetString(393195952)).Value = Lexicon.GetString(393195959)
                .Range(LookupTables.GetString(393195967)).Font.Bold = True
                .Range(LookupTables5.GetString(393195779)).Value = LookupTables5.GetString(393195778)
                .Range(LookupTables3.GetString(393196247)).Font.Bold = True
                .Range(Lexicon.GetString(393195887)).Value = Lexicon.GetString(393196488)
                .Range(LookupTables.GetString(393195966)).Font.Bold = True
                .Range(LookupTables5.GetString(393195777)).Value = LookupTables5.GetString(393195776)
                .Range(LookupTables3.GetString(393195814)).Font.Bold = True
                .Range(Lexicon.GetString(393195958)).Value = Lexicon.GetString(393195957)
                .Range(LookupTables.GetString(393196577)).Font.Bold = True
                .Range(LookupTables5.GetString(393195783)).Value = LookupTables5.GetString(393196289)
                .Range(LookupTables3.GetString(393196553)).Font.Bold = True
                .Range(Lexicon.GetString(393195956)).Value = Lexicon.GetString(393196468)
                .Range(LookupTables.GetString(393195893)).Font.Bold = True
                .Range(LookupTables5.GetString(393196230)).Value = LookupTables5.GetString(393196229)
                .Range(LookupTables3.GetString(393195813)).Font.Bold = True
                ' This column's format comes from LookupTables5.GetString(393197215). The same
                ' entry formats one more column later, just before the 80 marker.
                .Range(Lexicon.GetString(393196578)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
                .Range(LookupTables3.GetString(393196409)).Value = LookupTables3.GetString(393196252)
                .Range(LookupTables7.GetString(393195826)).Font.Bold = True
                ' This column's format comes from LookupTables3.GetString(393197211), which is
                ' used only here.
                .Range(LookupTables.GetString(393196582)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
                .Range(LookupTables7.GetString(393196298)).Value = LookupTables7.GetString(393195825)
                .Range(LookupTables6.GetString(393195826)).Font.Bold = True
                .Range(StringTable.GetString(393196599)).Value = StringTable.GetString(393196306)
                .Range(LookupTables4.GetString(393196591)).Font.Bold = True
                .Range(LookupTables7.GetString(393196565)).Value = LookupTables7.GetString(393196269)
                .Range(LookupTables6.GetString(393195825)).Font.Bold = True
                .Range(StringTable.GetString(393195890)).Value = StringTable.GetString(393195889)
                .Range(LookupTables4.GetString(393195948)).Font.Bold = True
                .Range(LookupTables7.GetString(393195824)).Value = LookupTables7.GetString(393195831)
                .Range(LookupTables6.GetString(393195824)).Font.Bold = True
                .Range(StringTable.GetString(393196597)).Value = StringTable.GetString(393195888)
                .Range(LookupTables4.GetString(393195939)).Font.Bold = True
                .Range(LookupTables7.GetString(393195830)).Value = LookupTables7.GetString(393195829)
                .Range(LookupTables6.GetString(393196259)).Font.Bold = True
                .Range(StringTable.GetString(393195813)).Value = StringTable.GetString(393196462)
                .Range(LookupTables4.GetString(393196579)).Font.Bold = True
                ' StringTable.GetString(393197210) is the format for this column and for one
                ' column in each of the next two blocks. In each block it is set partway through,
                ' after several label pairs.
                .Range(LookupTables7.GetString(393196406)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
                .Range(LookupTables4.GetString(393196306)).Value = LookupTables4.GetString(393196352)
                .Range(StringTables.GetString(1577520369)).Font.Bold = True
                .Range(LookupTables6.GetString(393195831)).Value = LookupTables6.GetString(393195830)
                .Range(LookupTables2.GetText(393196579)).Font.Bold = True

                Me.ProgressBar.Value = 60

                ' This block continues the StringTable and LookupTables7 labels of the previous
                ' one. Its only format assignment is the StringTable.GetString(393197210) entry
                ' near its end.
                .Range(LookupTables7.GetString(393196631)).Value = LookupTables7.GetString(393195828)
                .Range(LookupTables6.GetString(393195829)).Font.Bold = True
                .Range(StringTable.GetString(393196585)).Value = StringTable.GetString(393196304)
                .Range(LookupTables4.GetString(393196577)).Font.Bold = True
                .Range(LookupTables7.GetString(393196555)).Value = LookupTables7.GetString(393195819)
                .Range(LookupTables6.GetString(393195828)).Font.Bold = True
                .Range(StringTable.GetString(393196704)).Value = StringTable.GetString(393195895)
                .Range(LookupTables4.GetString(393195938)).Font.Bold = True
                .Range(LookupTables7.GetString(393196630)).Value = LookupTables7.GetString(393196758)
                .Range(LookupTables6.GetString(393195819)).Font.Bold = True
                .Range(StringTable.GetString(393196591)).Value = StringTable.GetString(393195894)
                .Range(LookupTables4.GetString(393195937)).Font.Bold = True
                .Range(LookupTables7.GetString(393196629)).Value = LookupTables7.GetString(393195818)
                .Range(LookupTables6.GetString(393196256)).Font.Bold = True
                .Range(StringTable.GetString(393196711)).Value = StringTable.GetString(393196450)
                .Range(LookupTables4.GetString(393196581)).Font.Bold = True
                .Range(LookupTables7.GetString(393195817)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
                .Range(LookupTables4.GetString(393196685)).Value = LookupTables4.GetString(393196358)
                .Range(StringTables.GetString(1577520383)).Font.Bold = True
                .Range(LookupTables6.GetString(393196659)).Value = LookupTables6.GetString(393195818)
                .Range(LookupTables2.GetText(393196577)).Font.Bold = True
                .Range(LookupTables4.GetString(393196684)).Value = LookupTables4.GetString(393195936)
                .Range(StringTables.GetString(1577519540)).Font.Bold = True
                .Range(LookupTables6.GetString(393196409)).Value = LookupTables6.GetString(393196285)
                .Range(LookupTables2.GetText(393195799)).Font.Bold = True
                .Range(LookupTables4.GetString(393196570)).Value = LookupTables4.GetString(393195943)
                .Range(StringTables.GetString(1577520377)).Font.Bold = True

                Me.ProgressBar.Value = 70

                .Range(StringTable.GetString(393195893)).Value = StringTable.GetString(393195892)
                .Range(LookupTables4.GetString(393196674)).Font.Bold = True
                .Range(LookupTables7.GetString(393195816)).Value = LookupTables7.GetString(393195823)
                .Range(LookupTables6.GetString(393196656)).Font.Bold = True
                .Range(StringTable.GetString(393196577)).Value = StringTable.GetString(393195883)
                .Range(LookupTables4.GetString(393196672)).Font.Bold = True
                .Range(LookupTables7.GetString(393196258)).Value = LookupTables7.GetString(393196257)
                .Range(LookupTables6.GetString(393196662)).Font.Bold = True
                .Range(StringTable.GetString(393195882)).Value = StringTable.GetString(393196455)
                .Range(LookupTables4.GetString(393196575)).Font.Bold = True
                .Range(LookupTables7.GetString(393195822)).Value = LookupTables7.GetString(393195821)
                .Range(LookupTables6.GetString(393196582)).Font.Bold = True
                .Range(StringTable.GetString(393195881)).Value = StringTable.GetString(393195880)
                .Range(LookupTables4.GetString(393196677)).Font.Bold = True
                .Range(LookupTables7.GetString(393196297)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
                .Range(LookupTables4.GetString(393195942)).Value = LookupTables4.GetString(393195941)
                .Range(StringTables.GetString(1577520227)).Font.Bold = True
                .Range(LookupTables6.GetString(393196263)).Value = LookupTables6.GetString(393196284)
                .Range(LookupTables2.GetText(393196660)).Font.Bold = True
                .Range(LookupTables4.GetString(393196572)).Value = LookupTables4.GetString(393195940)
                .Range(StringTables.GetString(1577520359)).Font.Bold = True
                ' This column's format comes from LookupTables4.GetString(393197204), used for
                ' this one column only.
                .Range(LookupTables6.GetString(393196581)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
                .Range(StringTables.GetString(1577520352)).Value = StringTables.GetString(1577519454)
                .Range(Lexicon.GetString(393196566)).Font.Bold = True
                ' This is the third column to use the StringTables.GetString(1577520652) format.
                .Range(LookupTables2.GetText(393196582)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
                .Range(Lexicon.GetString(393196565)).Value = Lexicon.GetString(393196302)
                .Range(LookupTables.GetString(393196554)).Font.Bold = True
                .Range(LookupTables5.GetString(393196556)).Value = LookupTables5.GetString(393196285)
                .Range(LookupTables3.GetString(393196617)).Font.Bold = True
                .Range(Lexicon.GetString(393195947)).Value = Lexicon.GetString(393195946)
                .Range(LookupTables.GetString(393196794)).Font.Bold = True
                .Range(LookupTables5.GetString(393195782)).Value = LookupTables5.GetString(393196296)
                .Range(LookupTables3.GetString(393196623)).Font.Bold = True
                .Range(Lexicon.GetString(393196555)).Value = Lexicon.GetString(393196091)
                .Range(LookupTables.GetString(393196792)).Font.Bold = True
                .Range(LookupTables5.GetString(393195781)).Value = LookupTables5.GetString(393196284)
                .Range(LookupTables3.GetString(393196621)).Font.Bold = True
                .Range(Lexicon.GetString(393195873)).Value = Lexicon.GetString(393196291)
                .Range(LookupTables.GetString(393196558)).Font.Bold = True
                .Range(LookupTables5.GetString(393195780)).Value = LookupTables5.GetString(393195899)
                .Range(LookupTables3.GetString(393196544)).Font.Bold = True
                .Range(Lexicon.GetString(393195945)).Value = Lexicon.GetString(393196460)
                .Range(LookupTables.GetString(393196797)).Font.Bold = True
                .Range(LookupTables5.GetString(393195898)).Value = LookupTables5.GetString(393195897)
                .Range(LookupTables3.GetString(393196610)).Font.Bold = True
                .Range(Lexicon.GetString(393196559)).Value = Lexicon.GetString(393195883)
                .Range(LookupTables.GetString(393196556)).Font.Bold = True
                .Range(LookupTables5.GetString(393196546)).Value = LookupTables5.GetString(393195896)
                .Range(LookupTables3.GetString(393196608)).Font.Bold = True
                ' This is the second column formatted with LookupTables5.GetString(393197215).
                .Range(Lexicon.GetString(393196467)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
                .Range(LookupTables3.GetString(393196551)).Value = LookupTables3.GetString(393195812)
                .Range(LookupTables7.GetString(393196620)).Font.Bold = True
                .Range(LookupTables.GetString(393195965)).Value = LookupTables.GetString(393195964)
                .Range(StringTable.GetString(393196703)).Font.Bold = True

                Me.ProgressBar.Value = 80

                ' A short block between the 80 and 90 markers, with one red range among its
                ' labels.
                .Range(Lexicon.GetString(393196557)).Value = Lexicon.GetString(393196293)
                .Range(LookupTables.GetString(393196465)).Font.Bold = True
                .Range(LookupTables5.GetString(393196355)).Value = LookupTables5.GetString(393196349)
                .Range(LookupTables3.GetString(393196363)).Font.Bold = True
                .Range(Lexicon.GetString(393196556)).Font.Color = RGB(255, 0, 0)
                .Range(StringTable.GetString(393196562)).Value = StringTable.GetString(393195887)
                .Range(LookupTables4.GetString(393196432)).Font.Bold = True
                .Range(LookupTables7.GetString(393196302)).Value = LookupTables7.GetString(393196751)
                .Range(LookupTables6.GetString(393196403)).Font.Bold = True
                .Range(StringTable.GetString(393196321)).Value = StringTable.GetString(393196446)
                .Range(LookupTables4.GetString(393196552)).Font.Bold = True
                .Range(LookupTables7.GetString(393196301)).Value = LookupTables7.GetString(393195820)
                .Range(LookupTables6.GetString(393196569)).Font.Bold = True

                ' The value 90 is the fixed point the Maximum calculation depends on. The label
                ' lines after this one add no progress, and the loop then adds exactly one per
                ' record.
                Me.ProgressBar.Value = 90

                .Range(LookupTables3.GetString(393196233)).Value = LookupTables3.GetString(393195803)
                .Range(LookupTables7.GetString(393195811)).Font.Bold = True
                .Range(LookupTables.GetString(393196549)).Value = LookupTables.GetString(393196531)
                .Range(StringTable.GetString(393196567)).Font.Bold = True
                .Range(LookupTables3.GetString(393196549)).Value = LookupTables3.GetString(393195802)
                .Range(LookupTables7.GetString(393195810)).Font.Bold = True
                .Range(LookupTables.GetString(393195955)).Value = LookupTables.GetString(393195954)
                .Range(StringTable.GetString(393195886)).Font.Bold = True
                .Range(LookupTables3.GetString(393195801)).Value = LookupTables3.GetString(393195800)
                .Range(LookupTables7.GetString(393196263)).Font.Bold = True
                .Range(LookupTables.GetString(393196548)).Value = LookupTables.GetString(393196389)
                .Range(StringTable.GetString(393195885)).Font.Bold = True
                .Range(LookupTables3.GetString(393195807)).Value = LookupTables3.GetString(393196180)
                .Range(LookupTables7.GetString(393195809)).Font.Bold = True
                .Range(LookupTables.GetString(393195953)).Value = LookupTables.GetString(393195952)
                .Range(StringTable.GetString(393196555)).Font.Bold = True
                .Range(LookupTables3.GetString(393195806)).Value = LookupTables3.GetString(393195805)
                .Range(LookupTables7.GetString(393196545)).Font.Bold = True
                .Range(LookupTables.GetString(393195959)).Value = LookupTables.GetString(393195958)
                .Range(StringTable.GetString(393195806)).Font.Bold = True
                .Range(LookupTables3.GetString(393196232)).Value = LookupTables3.GetString(393196351)
                .Range(LookupTables7.GetString(393195808)).Font.Bold = True
                .Range(LookupTables.GetString(393195957)).Value = LookupTables.GetString(393196528)
                .Range(StringTable.GetString(393195884)).Font.Bold = True
                ' This number format comes from LookupTables.GetString(393195956). Like all the
                ' formats in this section, it is applied to a whole column before any record data
                ' exists.
                .Range(LookupTables3.GetString(393195804)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393195956)
                .Range(StringTable.GetString(393195875)).Value = StringTable.GetString(393196300)
                .Range(LookupTables4.GetString(393196429)).Font.Bold = True
                .Range(LookupTables7.GetString(393195815)).Value = LookupTables7.GetString(393195814)
                .Range(LookupTables6.GetString(393196260)).Font.Bold = True
                ' LookupTables7.GetString(393196262) supplies the last number format set before
                ' the data loop.
                .Range(StringTable.GetString(393195805)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196262)
                ' The rest of the labels follow a fixed four-line cycle. First comes a
                ' LookupTables6 value with a LookupTables2 bold range, then a LookupTables4 value
                ' with a StringTables bold range. No formats or colours are set in this stretch,
                ' and the progress bar stays at 90 throughout.
                .Range(LookupTables6.GetString(393196251)).Value = LookupTables6.GetString(393195817)
                .Range(LookupTables2.GetText(393196370)).Font.Bold = True
                .Range(LookupTables4.GetString(393195931)).Value = LookupTables4.GetString(393196516)
                .Range(StringTables.GetString(1577519455)).Font.Bold = True
                .Range(LookupTables6.GetString(393195816)).Value = LookupTables6.GetString(393196274)
                .Range(LookupTables2.GetText(393195798)).Font.Bold = True
                .Range(LookupTables4.GetString(393195930)).Value = LookupTables4.GetString(393195929)
                .Range(StringTables.GetString(1577519448)).Font.Bold = True
                .Range(LookupTables6.GetString(393196648)).Value = LookupTables6.GetString(393196655)
                .Range(LookupTables2.GetText(393196633)).Font.Bold = True
                .Range(LookupTables4.GetString(393196794)).Value = LookupTables4.GetString(393196476)
                .Range(StringTables.GetString(1577519889)).Font.Bold = True
                .Range(LookupTables6.GetString(393196396)).Value = LookupTables6.GetString(393196787)
                .Range(LookupTables2.GetText(393195797)).Font.Bold = True
                .Range(LookupTables4.GetString(393195928)).Value = LookupTables4.GetString(393195869)
                .Range(StringTables.GetString(1577519449)).Font.Bold = True
                .Range(LookupTables6.GetString(393196654)).Value = LookupTables6.GetString(393195823)
                .Range(LookupTables2.GetText(393195796)).Font.Bold = True
                .Range(LookupTables4.GetString(393196428)).Value = LookupTables4.GetString(393195935)
                .Range(StringTables.GetString(1577519538)).Font.Bold = True
                .Range(LookupTables6.GetString(393196250)).Value = LookupTables6.GetString(393195822)
                .Range(LookupTables2.GetText(393196637)).Font.Bold = True
                .Range(LookupTables4.GetString(393195934)).Value = LookupTables4.GetString(393196505)
                .Range(StringTables.GetString(1577520158)).Font.Bold = True
                .Range(LookupTables6.GetString(393195821)).Value = LookupTables6.GetString(393196272)
                .Range(LookupTables2.GetText(393196369)).Font.Bold = True
                .Range(LookupTables4.GetString(393195933)).Value = LookupTables4.GetString(393195932)
                .Range(StringTables.GetString(1577519450)).Font.Bold = True
                .Range(LookupTables6.GetString(393196642)).Value = LookupTables6.GetString(393196641)
                .Range(LookupTables2.GetText(393196627)).Font.Bold = True
                .Range(LookupTables4.GetString(393196792)).Value = LookupTables4.GetString(393196465)
                .Range(StringTables.GetString(1577519891)).Font.Bold = True
                .Range(LookupTables6.GetString(393196387)).Value = LookupTables6.GetString(393196785)
                .Range(LookupTables2.GetText(393195787)).Font.Bold = True
                .Range(LookupTables4.GetString(393195923)).Value = LookupTables4.GetString(393195868)
                .Range(StringTables.GetString(1577519451)).Font.Bold = True
                .Range(LookupTables6.GetString(393196640)).Value = LookupTables6.GetString(393195820)
                .Range(LookupTables2.GetText(393195786)).Font.Bold = True
                .Range(LookupTables4.GetString(393196419)).Value = LookupTables4.GetString(393195922)
                .Range(StringTables.GetString(1577519539)).Font.Bold = True
                .Range(LookupTables6.GetString(393196249)).Value = LookupTables6.GetString(393195811)
                .Range(LookupTables2.GetText(393196631)).Font.Bold = True
                .Range(LookupTables4.GetString(393195921)).Value = LookupTables4.GetString(393196510)
                .Range(StringTables.GetString(1577520152)).Font.Bold = True
                .Range(LookupTables6.GetString(393195810)).Value = LookupTables6.GetString(393196279)
                .Range(LookupTables2.GetText(393196368)).Font.Bold = True
                .Range(LookupTables4.GetString(393195920)).Value = LookupTables4.GetString(393195927)
                .Range(StringTables.GetString(1577519428)).Font.Bold = True
                .Range(LookupTables6.GetString(393196644)).Value = LookupTables6.GetString(393196635)
                .Range(LookupTables2.GetText(393196629)).Font.Bold = True
                .Range(LookupTables4.GetString(393196798)).Value = LookupTables4.GetString(393196470)
                .Range(StringTables.GetString(1577519901)).Font.Bold = True
                .Range(LookupTables6.GetString(393196386)).Value = LookupTables6.GetString(393196791)
                .Range(LookupTables2.GetText(393195785)).Font.Bold = True
                .Range(LookupTables4.GetString(393195926)).Value = LookupTables4.GetString(393195859)
                .Range(StringTables.GetString(1577519429)).Font.Bold = True
                .Range(LookupTables6.GetString(393196634)).Value = LookupTables6.GetString(393195809)
                .Range(LookupTables2.GetText(393195784)).Font.Bold = True
                .Range(LookupTables4.GetString(393196418)).Value = LookupTables4.GetString(393195925)
                .Range(StringTables.GetString(1577519548)).Font.Bold = True
                .Range(LookupTables6.GetString(393196248)).Value = LookupTables6.GetString(393195808)
                .Range(LookupTables2.GetText(393196617)).Font.Bold = True
                .Range(LookupTables4.GetString(393195924)).Value = LookupTables4.GetString(393196499)
                .Range(StringTables.GetString(1577520154)).Font.Bold = True
                .Range(LookupTables6.GetString(393195815)).Value = LookupTables6.GetString(393196278)
                .Range(LookupTables2.GetText(393196375)).Font.Bold = True
                .Range(LookupTables4.GetString(393195915)).Value = LookupTables4.GetString(393195914)
                .Range(StringTables.GetString(1577519430)).Font.Bold = True
                .Range(LookupTables6.GetString(393196638)).Value = LookupTables6.GetString(393196637)
                .Range(LookupTables2.GetText(393196623)).Font.Bold = True
                .Range(LookupTables4.GetString(393196796)).Value = LookupTables4.GetString(393196459)
                .Range(StringTables.GetString(1577519903)).Font.Bold = True
                .Range(LookupTables6.GetString(393196385)).Value = LookupTables6.GetString(393196789)
                .Range(LookupTables2.GetText(393195791)).Font.Bold = True
                .Range(LookupTables4.GetString(393195913)).Value = LookupTables4.GetString(393195858)
                .Range(StringTables.GetString(1577519431)).Font.Bold = True
                .Range(LookupTables6.GetString(393196636)).Value = LookupTables6.GetString(393195814)
                .Range(LookupTables2.GetText(393195790)).Font.Bold = True
                .Range(LookupTables4.GetString(393196417)).Value = LookupTables4.GetString(393195912)
                .Range(StringTables.GetString(1577519549)).Font.Bold = True
                .Range(LookupTables6.GetString(393196255)).Value = LookupTables6.GetString(393195813)
                .Range(LookupTables2.GetText(393196611)).Font.Bold = True
                .Range(LookupTables4.GetString(393195919)).Value = LookupTables4.GetString(393196496)
                .Range(StringTables.GetString(1577520132)).Font.Bold = True
                .Range(LookupTables6.GetString(393195812)).Value = LookupTables6.GetString(393196277)
                .Range(LookupTables2.GetText(393196374)).Font.Bold = True
                .Range(LookupTables4.GetString(393195918)).Value = LookupTables4.GetString(393195917)
                .Range(StringTables.GetString(1577519424)).Font.Bold = True
                .Range(LookupTables6.GetString(393196624)).Value = LookupTables6.GetString(393196631)
                .Range(LookupTables2.GetText(393196609)).Font.Bold = True
                .Range(LookupTables4.GetString(393196786)).Value = LookupTables4.GetString(393196456)
                .Range(StringTables.GetString(1577519897)).Font.Bold = True
                .Range(LookupTables6.GetString(393196384)).Value = LookupTables6.GetString(393196779)
                .Range(LookupTables2.GetText(393195789)).Font.Bold = True
                .Range(LookupTables4.GetString(393195916)).Value = LookupTables4.GetString(393195857)
                .Range(StringTables.GetString(1577519425)).Font.Bold = True
                .Range(LookupTables6.GetString(393196630)).Value = LookupTables6.GetString(393195803)
                .Range(LookupTables2.GetText(393195788)).Font.Bold = True
                .Range(LookupTables4.GetString(393196416)).Value = LookupTables4.GetString(393195907)
                .Range(StringTables.GetString(1577519550)).Font.Bold = True
                .Range(LookupTables6.GetString(393196254)).Value = LookupTables6.GetString(393195802)
                .Range(LookupTables2.GetText(393196613)).Font.Bold = True
                .Range(LookupTables4.GetString(393195906)).Value = LookupTables4.GetString(393196501)
                .Range(StringTables.GetString(1577520134)).Font.Bold = True
                .Range(LookupTables6.GetString(393195801)).Value = LookupTables6.GetString(393196276)
                .Range(LookupTables2.GetText(393196373)).Font.Bold = True
                .Range(LookupTables4.GetString(393195905)).Value = LookupTables4.GetString(393195904)
                .Range(StringTables.GetString(1577519426)).Font.Bold = True
                .Range(LookupTables6.GetString(393196618)).Value = LookupTables6.GetString(393196617)
                .Range(LookupTables2.GetText(393196731)).Font.Bold = True
                .Range(LookupTables4.GetString(393196784)).Value = LookupTables4.GetString(393196461)
                .Range(StringTables.GetString(1577519899)).Font.Bold = True
                .Range(LookupTables6.GetString(393196391)).Value = LookupTables6.GetString(393196777)
                .Range(LookupTables2.GetText(393195779)).Font.Bold = True
                .Range(LookupTables4.GetString(393195911)).Value = LookupTables4.GetString(393195856)
                .Range(StringTables.GetString(1577519427)).Font.Bold = True
                .Range(LookupTables6.GetString(393196616)).Value = LookupTables6.GetString(393195800)
                .Range(LookupTables2.GetText(393195778)).Font.Bold = True
                .Range(LookupTables4.GetString(393196423)).Value = LookupTables4.GetString(393195910)
                .Range(StringTables.GetString(1577519551)).Font.Bold = True
                .Range(LookupTables6.GetString(393196253)).Value = LookupTables6.GetString(393195807)
                .Range(LookupTables2.GetText(393196735)).Font.Bold = True
                .Range(LookupTables4.GetString(393195909)).Value = LookupTables4.GetString(393196491)
                .Range(StringTables.GetString(1577520128)).Font.Bold = True
                .Range(LookupTables6.GetString(393195806)).Value = LookupTables6.GetString(393196267)
                .Range(LookupTables2.GetText(393196372)).Font.Bold = True
                .Range(LookupTables4.GetString(393195908)).Value = LookupTables4.GetString(393196027)
                .Range(StringTables.GetString(1577519436)).Font.Bold = True
                ' This is the last label written. After it the sheet holds all the labels and
                ' column formats, and only the record values remain.
                .Range(LookupTables6.GetString(393195805)).Value = LookupTables6.GetString(393195804)
                .Range(LookupTables2.GetText(393195835)).Font.Bold = True

                ' Records are written starting at sheet row 2. lRow is appended to each looked-up
                ' column part to form the address, so the first DataRow goes to row 2, the second
                ' to row 3, and record n to row n + 1. The loop never writes to row 1.
                Dim lRow As Integer = 2
                ' Walks Records.Rows in the table's own row order, which does not follow any
                ' sorting applied to a view of the table. Every entry in the collection is
                ' exported to one sheet row. A row in the Deleted state would raise an exception
                ' on its first Item read, so the table is expected to hold only readable rows
                ' here.
                For Each drDW As DataRow In Records.Rows
                    ' Each line builds an address from a looked-up column part plus lRow; with
                    ' lRow = 2 and a column part C this is C & "2". It then copies the value of a
                    ' named column of the current DataRow into that cell. DataRow.Item(String)
                    ' throws ArgumentException if Records has no column by that name, which stops
                    ' the export before SaveAs, so no file is written.
                    .Range(LookupTables5.GetString(393197202) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196264))
                    .Range(LookupTables6.GetString(393197212) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195903))
                    .Range(LookupTables3.GetString(393197210) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196544))
                    .Range(LookupTables2.GetText(393197228) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196170))
                    .Range(LookupTables7.GetString(393197185) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195777))
                    .Range(LookupTables5.GetString(393197200) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196307))
                    .Range(LookupTables6.GetString(393197202) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196768))
                    .Range(LookupTables3.GetString(393197186) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196222))
                    .Range(LookupTables2.GetText(393195776) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196942))
                    .Range(LookupTables7.GetString(393195813) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196386))
                    .Range(LookupTables5.GetString(393195902) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393197239))
                    .Range(LookupTables6.GetString(393196620) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196933))
                    .Range(LookupTables3.GetString(393195795) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196742))
                    .Range(LookupTables2.GetText(393195783) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196750))
                    .Range(LookupTables7.GetString(393195812) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195782))
                    .Range(LookupTables5.GetString(393195901) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195803))
                    .Range(LookupTables6.GetString(393196611) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195900))
                    .Range(LookupTables3.GetString(393197212) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195795))
                    .Range(LookupTables2.GetText(393197218) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196749))
                    .Range(LookupTables7.GetString(393197189) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195781))
                    .Range(LookupTables5.GetString(393195891) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196271))
                    .Range(LookupTables6.GetString(393195794) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196643))
                    .Range(LookupTables3.GetString(393195794) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196301))
                    .Range(LookupTables2.GetText(393197223) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195793))
                    .Range(LookupTables7.GetString(393196702) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195780))
                    .Range(LookupTables5.GetString(393195890) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196755))
                    .Range(LookupTables6.GetString(393197193) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196641))
                    .Range(LookupTables3.GetString(393195792) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196280))
                    .Range(LookupTables2.GetText(393195899) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195799))
                    .Range(LookupTables7.GetString(393196701) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196795))
                    .Range(LookupTables5.GetString(393195889) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196754))
                    .Range(LookupTables6.GetString(393195793) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196763))
                    .Range(LookupTables3.GetString(393195798) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196208))
                    .Range(LookupTables2.GetText(393195898) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196377))
                    .Range(LookupTables7.GetString(393196700) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195897))
                    .Range(LookupTables5.GetString(393195888) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196753))
                    .Range(LookupTables6.GetString(393195792) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196639))
                    .Range(LookupTables3.GetString(393196842) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196287))
                    .Range(LookupTables2.GetText(393195896) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196240))
                    ' Values are assigned exactly as DataRow returns them, with no conversion in
                    ' this code. How a cell then displays a value depends on the NumberFormat
                    ' given to its column earlier and on how Excel types the value it receives.
                    .Range(LookupTables7.GetString(393196691) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196798))
                    .Range(LookupTables5.GetString(393195895) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196752))
                    .Range(LookupTables6.GetString(393195799) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195894))
                    .Range(LookupTables3.GetString(393195797) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196212))
                    .Range(LookupTables2.GetText(393195903) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196626))
                    .Range(LookupTables7.GetString(393196690) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195902))
                    .Range(LookupTables5.GetString(393195893) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195802))
                    .Range(LookupTables6.GetString(393195798) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195778))
                    .Range(LookupTables3.GetString(393195796) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196294))
                    .Range(LookupTables2.GetText(393195901) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195787))
                    .Range(LookupTables7.GetString(393196689) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196785))
                    .Range(LookupTables5.GetString(393195892) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196626))
                    .Range(LookupTables6.GetString(393195797) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196282))
                    .Range(LookupTables3.GetString(393195786) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195796))
                    .Range(LookupTables2.GetText(393195900) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196252))
                    .Range(LookupTables7.GetString(393196688) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196670))
                    .Range(LookupTables5.GetString(393195883) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195801))
                    .Range(LookupTables6.GetString(393195787) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195882))
                    .Range(LookupTables3.GetString(393195785) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196347))
                    .Range(LookupTables2.GetText(393195891) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195784))
                    .Range(LookupTables7.GetString(393196695) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196788))
                    .Range(LookupTables5.GetString(393195881) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195829))
                    .Range(LookupTables6.GetString(393195786) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196473))
                    .Range(LookupTables3.GetString(393195791) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195785))
                    .Range(LookupTables2.GetText(393195890) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195790))
                    .Range(LookupTables7.GetString(393196694) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196301))
                    .Range(LookupTables5.GetString(393195880) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195800))
                    .Range(LookupTables6.GetString(393195784) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196309))
                    .Range(LookupTables3.GetString(393195789) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196257))
                    .Range(LookupTables2.GetText(393195889) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196628))
                    ' Every line reads a column of drDW by name, so each record costs 187 name
                    ' lookups on the DataRow in addition to 187 COM calls into Excel. The lines do
                    ' not depend on one another, and their order only affects which cell is
                    ' written first.
                    .Range(LookupTables7.GetString(393196693) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196783))
                    .Range(LookupTables5.GetString(393195887) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195818))
                    .Range(LookupTables6.GetString(393195791) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196308))
                    .Range(LookupTables3.GetString(393195788) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196207))
                    .Range(LookupTables2.GetText(393195888) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195779))
                    .Range(LookupTables7.GetString(393196692) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195895))
                    .Range(LookupTables5.GetString(393195886) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196405))
                    .Range(LookupTables6.GetString(393195790) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196299))
                    .Range(LookupTables3.GetString(393195778) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195789))
                    .Range(LookupTables2.GetText(393197276) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196742))
                    .Range(LookupTables7.GetString(393196683) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196770))
                    .Range(LookupTables5.GetString(393195885) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196257))
                    .Range(LookupTables6.GetString(393195788) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196298))
                    .Range(LookupTables3.GetString(393195777) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196660))
                    .Range(LookupTables2.GetText(393195894) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195776))
                    .Range(LookupTables7.GetString(393196682) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195893))
                    .Range(LookupTables5.GetString(393195884) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195838))
                    .Range(LookupTables6.GetString(393195779) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196297))
                    .Range(LookupTables3.GetString(393195783) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195778))
                    .Range(LookupTables2.GetText(393195892) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196966))
                    .Range(LookupTables7.GetString(393195807) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196774))
                    .Range(LookupTables5.GetString(393195875) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195806))
                    .Range(LookupTables6.GetString(393195777) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196296))
                    .Range(LookupTables3.GetString(393196841) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196339))
                    .Range(LookupTables2.GetText(393195883) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196620))
                    .Range(LookupTables7.GetString(393196681) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196163))
                    .Range(LookupTables5.GetString(393195874) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196184))
                    .Range(LookupTables6.GetString(393195776) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196303))
                    .Range(LookupTables3.GetString(393197266) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195783))
                    .Range(LookupTables2.GetText(393195882) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195782))
                    .Range(LookupTables7.GetString(393195805) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196761))
                    .Range(LookupTables5.GetString(393195873) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196611))
                    .Range(LookupTables6.GetString(393195782) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196302))
                    .Range(LookupTables3.GetString(393195781) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195781))
                    .Range(LookupTables2.GetText(393195881) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196345))
                    .Range(LookupTables7.GetString(393195804) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196648))
                    .Range(LookupTables5.GetString(393195872) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196751))
                    .Range(LookupTables6.GetString(393196780) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196300))
                    .Range(LookupTables3.GetString(393195780) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196401))
                    .Range(LookupTables2.GetText(393196825) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195803))
                    .Range(LookupTables7.GetString(393195795) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393195880))
                    .Range(LookupTables5.GetString(393196688) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196198))
                    .Range(LookupTables6.GetString(393195780) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195827))
                    .Range(LookupTables3.GetString(393195899) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195899))
                    .Range(LookupTables2.GetText(393195887) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196745))
                    .Range(LookupTables7.GetString(393195794) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196647))
                    .Range(LookupTables5.GetString(393196695) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393195793))
                    .Range(LookupTables6.GetString(393195898) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195879))
                    .Range(LookupTables3.GetString(393195898) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196392))
                    .Range(LookupTables2.GetText(393195886) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393196351))
                    .Range(LookupTables7.GetString(393195792) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196281))
                    .Range(LookupTables5.GetString(393196694) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196294))
                    .Range(LookupTables6.GetString(393195897) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393196617))
                    .Range(LookupTables3.GetString(393195897) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195817))
                    .Range(LookupTables2.GetText(393195885) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195896))
                    .Range(LookupTables7.GetString(393195799) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196339))
                    .Range(LookupTables5.GetString(393195878) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196612))
                    .Range(LookupTables6.GetString(393195896) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195877))
                    .Range(LookupTables3.GetString(393195903) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196329))
                    .Range(LookupTables2.GetText(393195884) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195902))
                    .Range(LookupTables7.GetString(393195798) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196755))
                    .Range(LookupTables5.GetString(393195876) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196729))
                    .Range(LookupTables6.GetString(393195903) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195867))
                    .Range(LookupTables3.GetString(393195901) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195822))
                    .Range(LookupTables2.GetText(393195875) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195900))
                    .Range(LookupTables7.GetString(393195797) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196337))
                    .Range(LookupTables5.GetString(393195866) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196734))
                    .Range(LookupTables6.GetString(393195902) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195865))
                    .Range(LookupTables3.GetString(393195891) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196323))
                    .Range(LookupTables2.GetText(393195874) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195890))
                    ' Each line pairs a column part from one class with a field name from another,
                    ' for example a LookupTables7 column part with a LookupTables2 field name.
                    ' Adding an exported field means choosing both entries. If two lines produce
                    ' the same address, the later line overwrites the earlier value in that row.
                    .Range(LookupTables7.GetString(393195796) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196759))
                    .Range(LookupTables5.GetString(393195864) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196723))
                    .Range(LookupTables6.GetString(393195901) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195871))
                    .Range(LookupTables3.GetString(393195889) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195811))
                    .Range(LookupTables2.GetText(393195873) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195888))
                    .Range(LookupTables7.GetString(393195787) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196336))
                    .Range(LookupTables5.GetString(393195870) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196720))
                    .Range(LookupTables6.GetString(393195900) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195869))
                    .Range(LookupTables3.GetString(393195895) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196325))
                    .Range(LookupTables2.GetText(393195872) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195894))
                    .Range(LookupTables7.GetString(393195786) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196747))
                    .Range(LookupTables5.GetString(393195868) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196725))
                    .Range(LookupTables6.GetString(393195891) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195859))
                    .Range(LookupTables3.GetString(393195893) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195808))
                    .Range(LookupTables2.GetText(393195879) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195892))
                    .Range(LookupTables7.GetString(393195785) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196343))
                    .Range(LookupTables5.GetString(393195858) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196714))
                    .Range(LookupTables6.GetString(393195890) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195857))
                    .Range(LookupTables3.GetString(393195883) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196319))
                    .Range(LookupTables2.GetText(393195878) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195882))
                    .Range(LookupTables7.GetString(393195784) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196751))
                    .Range(LookupTables5.GetString(393195856) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196719))
                    .Range(LookupTables6.GetString(393195889) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195863))
                    .Range(LookupTables3.GetString(393195881) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195813))
                    .Range(LookupTables2.GetText(393195877) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195880))
                    .Range(LookupTables7.GetString(393195791) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196342))
                    .Range(LookupTables5.GetString(393195862) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196716))
                    .Range(LookupTables6.GetString(393195888) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195861))
                    .Range(LookupTables3.GetString(393195887) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196305))
                    .Range(LookupTables2.GetText(393195876) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195886))
                    .Range(LookupTables7.GetString(393195790) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196739))
                    .Range(LookupTables5.GetString(393195860) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196705))
                    .Range(LookupTables6.GetString(393195895) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195851))
                    .Range(LookupTables3.GetString(393195885) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195802))
                    .Range(LookupTables2.GetText(393195867) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195884))
                    .Range(LookupTables7.GetString(393195789) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196341))
                    .Range(LookupTables5.GetString(393195850) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196710))
                    .Range(LookupTables6.GetString(393195894) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195849))
                    .Range(LookupTables3.GetString(393195875) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393196299))
                    .Range(LookupTables2.GetText(393195866) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195874))
                    .Range(LookupTables7.GetString(393195788) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196743))
                    .Range(LookupTables5.GetString(393195848) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196699))
                    .Range(LookupTables6.GetString(393195893) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195855))
                    .Range(LookupTables3.GetString(393195817) & lRow.ToString).Value = drDW.Item(LookupTables6.GetString(393195807))
                    .Range(LookupTables2.GetText(393195865) & lRow.ToString).Value = drDW.Item(LookupTables3.GetString(393195873))
                    .Range(LookupTables7.GetString(393195779) & lRow.ToString).Value = drDW.Item(LookupTables2.GetText(393196340))
                    .Range(LookupTables5.GetString(393195854) & lRow.ToString).Value = drDW.Item(LookupTables7.GetString(393196254))
                    .Range(LookupTables6.GetString(393195892) & lRow.ToString).Value = drDW.Item(LookupTables5.GetString(393195853))
                    ' The row number advances only after every cell of this record is written, so
                    ' each record fills exactly one sheet row and no rows are left blank between
                    ' records.
                    lRow = lRow + 1
                    ' One step per record. With 250 records the bar goes 90, 91, ... 340, and 340
                    ' is the Maximum set at the start, so the bar is full exactly when the loop
                    ' ends.
                    Me.ProgressBar.Value += 1
                Next
            End With
            ' Excel stays hidden, so the user never sees the workbook while it is saved and
            ' closed.
            xlApp.Visible = False

            ' SaveAs writes the workbook to SaveDialog.FileName without a format argument, so
            ' Excel chooses the file format from its defaults. There is no exception handler
            ' around this or the following steps. A failure here goes to the caller before the
            ' workbooks are closed or Excel is told to quit.
            wb.SaveAs(SaveDialog.FileName)
            ' Workbooks.Close closes every open workbook of this Excel instance. The one just
            ' saved is the only workbook this code opened.
            xlApp.Workbooks.Close()
            ' xlApp.Application returns the same application object, so Quit ends the instance
            ' started above.
            xlApp.Application.Quit()
            ' An information box built from two lookup strings. It is reached only after a
            ' successful save and quit, because any earlier failure leaves the method before this
            ' line.
            MessageBox.Show(LookupTables4.GetString(393196026), LookupTables6.GetString(393197303), MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Dropping these three references lets the runtime callable wrappers for the sheet,
            ' workbook and application be collected. While such wrappers still hold their COM
            ' references, the Excel process can stay alive even after Quit.
            ws = Nothing
            wb = Nothing
            xlApp = Nothing
            ' The bar returns to zero so it is empty for the next export. Maximum is recomputed at
            ' the start of each run, so no other reset is needed.
            Me.ProgressBar.Value = 0
            ' Restores the default pointer at the end of a successful run. This is the only cursor
            ' change in this method.
            Me.Cursor = Cursors.Default

            ' Forces a garbage collection so the unreferenced COM wrappers can be finalized and
            ' their Excel references released. That includes the many temporary Range and Font
            ' objects created inside the With block, which no variable ever held. GC.Collect only
            ' queues the finalizers; it does not wait for them to run.
            GC.Collect()

        End Sub
    End Class
End Namespace
