' Builds an Excel workbook from the rows of ResultTable3 and saves it to the path in
' saveExcel.FileName, so that path must be set before the call. ExportToExcel3 starts its own
' Excel instance and fills row 1 of the first sheet with labels, bold fonts and per-column number
' formats. It then writes one worksheet row per DataRow, starting at row 2, and advances
' BackupProgress once per row. The Finally block closes the workbooks and quits Excel whether or
' not the save succeeded. Only after a normal finish does it reset the cursor, the progress bar
' and lb00359load, then show a completion message.
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs entirely on the calling (UI) thread, so the form does not process other input until the
    ''' save and cleanup have finished. Every cell address, header label, column name and format
    ''' string comes from a GetText lookup keyed by an integer. If a key does not resolve to text
    ''' that Excel or the DataTable accepts, the export fails with an exception.
    ''' </summary>
    Private Sub ExportToExcel3()

        Dim rowCount As Integer
        ' Takes the row count from the form's binding manager for ResultTable3 rather than from
        ' the table itself. This count becomes the progress bar's upper bound, so one step per
        ' exported row fills the bar.
        rowCount = Me.BindingContext(ResultTable3).Count
        ' ProgressBar rejects a Value above Maximum. The per-row increment in the loop therefore
        ' relies on this maximum being at least the number of rows the loop visits.
        BackupProgress.Maximum = rowCount
        ' Starts from zero so that a value left over from an earlier export is not carried into
        ' this one.
        BackupProgress.Value = 0

        ' Excel-Export
        Dim excelapp As Excel.Application
        ' Creating ApplicationClass starts a separate Excel instance through COM interop. Every
        ' property set below is a call into that instance, which is why the Finally block must
        ' shut it down on every path.
        excelapp = New Excel.ApplicationClass
        ' Declared outside the Try so the Finally block can still refer to it.
        Dim excelbook As Excel.Workbook
        ' Initialised to Nothing so the variable is definitely assigned when the Finally block
        ' clears it.
        Dim sheet1 As Excel.Worksheet = Nothing
        ' Everything from creating the workbook through SaveAs is inside this Try. An exception at
        ' any step still reaches the Finally cleanup, then propagates to the caller without the
        ' status updates that follow End Try.
        Try
        ' Workbooks.Add creates a fresh workbook in the new instance. Nothing from other open
        ' workbooks is touched, because this Excel instance was created above and holds only this
        ' workbook.
        excelbook = excelapp.Workbooks.Add
        ' The Excel object model indexes worksheets from 1, so this is the first sheet of the new
        ' workbook.
        sheet1 = excelbook.Worksheets(1)
        ' Excel rejects sheet names that are too long or contain reserved characters by raising a
        ' COM exception. If the looked-up text breaks those rules, the export stops here and goes
        ' straight to cleanup.
        sheet1.Name = LookupTables6.GetText(393195994)
        ' When this branch is taken, Exit Sub inside the Try still passes through the Finally
        ' block. The cursor, progress and label resets after End Try are then skipped.
        If excelapp Is Nothing Then
            MessageBox.Show(LookupTables3.GetText(393196667), LookupTables.GetText(393196631), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Inside this With block, every member access that starts with a dot targets sheet1,
        ' including all the cell writes in the row loop further down.
        With sheet1
            ' Sets one width for every column of the sheet at once. The per-column calls below
            ' change only values, fonts and number formats, so all columns keep this width.
            .Columns.ColumnWidth = 30
            ' The header row follows a repeating pattern: a label is written to a cell, a range is
            ' set bold, and for some columns the number format of the whole column is set. The
            ' cell that receives a label and the range made bold are resolved by separate keys.
            ' Moving or inserting a header column therefore means updating both lookups, and the
            ' matching data-cell prefix in the row loop.
            .Range(LookupTables.GetText(393197307)).Value = LookupTables.GetText(393197265)
            .Range(StringTable.GetText(393196940)).Font.Bold = True
            ' EntireColumn applies the format to every cell of the column, including the header
            ' cell and all data cells written later. The format therefore governs how the values
            ' from the row loop are shown, without any per-cell formatting in the loop.
            .Range(LookupTables3.GetText(393197297)).EntireColumn.Cells.NumberFormat = LookupTables.GetText(393197215)
            .Range(StringTable.GetText(393197190)).Value = StringTable.GetText(393197002)
            .Range(LookupTables4.GetText(393197207)).Font.Bold = True
            ' Same whole-column formatting as above, with the format text taken from a different
            ' lookup. The formats used across the sheet are not all the same string.
            .Range(LookupTables7.GetText(393197282)).EntireColumn.Cells.NumberFormat = StringTable.GetText(393197210)
            ' From here the header cells follow a strict pairing: a label write followed by a bold
            ' call. No column formats are set until the next NumberFormat line further down.
            .Range(LookupTables4.GetText(393197188)).Value = LookupTables4.GetText(393196485)
            .Range(StringTables.GetText(1577520743)).Font.Bold = True
            .Range(LookupTables6.GetText(393197300)).Value = LookupTables6.GetText(393196938)
            .Range(LookupTables2.GetText(393197201)).Font.Bold = True
            .Range(LookupTables4.GetText(393197297)).Value = LookupTables4.GetText(393196038)
            .Range(StringTables.GetText(1577520737)).Font.Bold = True
            .Range(LookupTables6.GetText(393196942)).Value = LookupTables6.GetText(393195993)
            .Range(LookupTables2.GetText(393197207)).Font.Bold = True
            .Range(LookupTables4.GetText(393197046)).Value = LookupTables4.GetText(393197414)
            .Range(StringTables.GetText(1577520739)).Font.Bold = True
            .Range(LookupTables6.GetText(393196941)).Value = LookupTables6.GetText(393196446)
            .Range(LookupTables2.GetText(393197205)).Font.Bold = True
            .Range(LookupTables4.GetText(393196597)).Value = LookupTables4.GetText(393195598)
            .Range(StringTables.GetText(1577520749)).Font.Bold = True
            .Range(LookupTables6.GetText(393196589)).Value = LookupTables6.GetText(393195992)
            .Range(LookupTables2.GetText(393196585)).Font.Bold = True
            .Range(LookupTables4.GetText(393196587)).Value = LookupTables4.GetText(393195597)
            .Range(StringTables.GetText(1577519968)).Font.Bold = True
            .Range(LookupTables6.GetText(393196743)).Value = LookupTables6.GetText(393195999)
            .Range(LookupTables2.GetText(393196385)).Font.Bold = True
            .Range(LookupTables4.GetText(393197219)).Value = LookupTables4.GetText(393195596)
            .Range(StringTables.GetText(1577520756)).Font.Bold = True
            .Range(LookupTables6.GetText(393197218)).Value = LookupTables6.GetText(393195998)
            .Range(LookupTables2.GetText(393197239)).Font.Bold = True
            .Range(LookupTables4.GetText(393197217)).Value = LookupTables4.GetText(393196106)
            .Range(StringTables.GetText(1577520750)).Font.Bold = True
            .Range(LookupTables6.GetText(393197185)).Value = LookupTables6.GetText(393195866)
            .Range(LookupTables2.GetText(393196664)).Font.Bold = True
            .Range(LookupTables4.GetText(393195587)).Value = LookupTables4.GetText(393195586)
            .Range(StringTables.GetText(1577519503)).Font.Bold = True
            .Range(LookupTables6.GetText(393196265)).Value = LookupTables6.GetText(393196211)
            .Range(LookupTables2.GetText(393196011)).Font.Bold = True
            .Range(LookupTables4.GetText(393195585)).Value = LookupTables4.GetText(393196147)
            .Range(StringTables.GetText(1577519359)).Font.Bold = True
            .Range(LookupTables6.GetText(393197223)).Value = LookupTables6.GetText(393195997)
            .Range(LookupTables2.GetText(393196010)).Font.Bold = True
            .Range(LookupTables4.GetText(393195584)).Value = LookupTables4.GetText(393196860)
            .Range(StringTables.GetText(1577519352)).Font.Bold = True
            .Range(LookupTables6.GetText(393195996)).Value = LookupTables6.GetText(393196481)
            .Range(LookupTables2.GetText(393196316)).Font.Bold = True
            .Range(LookupTables4.GetText(393196683)).Value = LookupTables4.GetText(393196868)
            .Range(StringTables.GetText(1577519496)).Font.Bold = True
            .Range(LookupTables6.GetText(393196667)).Value = LookupTables6.GetText(393197140)
            .Range(LookupTables2.GetText(393195975)).Font.Bold = True
            ' The format text here comes from the same LookupTables6 entry that, further down, is
            ' reused for every fifth formatted column. Changing that one entry changes all of
            ' those columns together.
            .Range(LookupTables4.GetText(393196682)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            ' Labels continue in pairs of a value write and a bold call, with no format, up to the
            ' next EntireColumn line.
            .Range(LookupTables2.GetText(393197231)).Value = LookupTables2.GetText(393197006)
            .Range(LookupTables5.GetText(393195576)).Font.Bold = True
            .Range(StringTables.GetText(1577520754)).Value = StringTables.GetText(1577519339)
            .Range(Lexicon.GetText(393196692)).Font.Bold = True
            .Range(LookupTables2.GetText(393197230)).Value = LookupTables2.GetText(393195974)
            .Range(LookupTables5.GetText(393196642)).Font.Bold = True
            .Range(StringTables.GetText(1577520755)).Value = StringTables.GetText(1577520115)
            .Range(Lexicon.GetText(393196682)).Font.Bold = True
            .Range(LookupTables2.GetText(393197229)).Value = LookupTables2.GetText(393195926)
            .Range(LookupTables5.GetText(393196640)).Font.Bold = True
            .Range(StringTables.GetText(1577519306)).Value = StringTables.GetText(1577519501)
            .Range(Lexicon.GetText(393196680)).Font.Bold = True
            .Range(LookupTables2.GetText(393195910)).Value = LookupTables2.GetText(393197257)
            .Range(LookupTables5.GetText(393196646)).Font.Bold = True
            ' From here to the end of the header block, each column takes three lines: a
            ' whole-column number format, the header label, then a bold call. The formats rotate
            ' through five lookups in a fixed order: LookupTables2, LookupTables5, LookupTables3,
            ' LookupTables7, LookupTables6. The group that begins 15 lines further down reuses the
            ' same format lookup as this one.
            .Range(StringTables.GetText(1577519498)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196582)).Value = LookupTables5.GetText(393196294)
            .Range(LookupTables3.GetText(393196562)).Font.Bold = True
            ' Second format in the five-step rotation. Each column whose format comes from this
            ' LookupTables5 entry is formatted identically.
            .Range(Lexicon.GetText(393196605)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196632)).Value = LookupTables3.GetText(393196338)
            .Range(LookupTables7.GetText(393195994)).Font.Bold = True
            ' Third format in the rotation, from LookupTables3. It applies to every column whose
            ' format line is a multiple of 15 lines below this one.
            .Range(LookupTables.GetText(393196682)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196413)).Value = LookupTables7.GetText(393196738)
            .Range(LookupTables6.GetText(393195987)).Font.Bold = True
            ' Fourth format in the rotation, from LookupTables7.
            .Range(StringTable.GetText(393196386)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393195942)).Value = LookupTables6.GetText(393196787)
            .Range(LookupTables2.GetText(393195908)).Font.Bold = True
            ' Fifth format in the rotation, taken from the same LookupTables6 entry used for the
            ' single formatted column earlier in the header. After this one the cycle starts again
            ' with LookupTables2.
            .Range(LookupTables4.GetText(393195629)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196310)).Value = LookupTables2.GetText(393196755)
            .Range(LookupTables5.GetText(393196570)).Font.Bold = True
            ' The rotation restarts: this format is the same lookup as the one 15 lines above.
            ' Inserting or removing a single three-line group here would shift which format each
            ' later column receives.
            .Range(StringTables.GetText(1577520059)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196632)).Value = LookupTables5.GetText(393196293)
            .Range(LookupTables3.GetText(393196638)).Font.Bold = True
            .Range(Lexicon.GetText(393196672)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196567)).Value = LookupTables3.GetText(393196337)
            .Range(LookupTables7.GetText(393196645)).Font.Bold = True
            .Range(LookupTables.GetText(393196591)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196403)).Value = LookupTables7.GetText(393196737)
            .Range(LookupTables6.GetText(393196300)).Font.Bold = True
            .Range(StringTable.GetText(393196390)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196268)).Value = LookupTables6.GetText(393196786)
            .Range(LookupTables2.GetText(393195793)).Font.Bold = True
            .Range(LookupTables4.GetText(393195591)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196233)).Value = LookupTables2.GetText(393196337)
            .Range(LookupTables5.GetText(393196383)).Font.Bold = True
            .Range(StringTables.GetText(1577519351)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196572)).Value = LookupTables5.GetText(393196292)
            .Range(LookupTables3.GetText(393196565)).Font.Bold = True
            .Range(Lexicon.GetText(393196587)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196295)).Value = LookupTables3.GetText(393196336)
            .Range(LookupTables7.GetText(393196400)).Font.Bold = True
            .Range(LookupTables.GetText(393196302)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196634)).Value = LookupTables7.GetText(393196736)
            .Range(LookupTables6.GetText(393195986)).Font.Bold = True
            .Range(StringTable.GetText(393196334)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196665)).Value = LookupTables6.GetText(393196785)
            .Range(LookupTables2.GetText(393196025)).Font.Bold = True
            .Range(LookupTables4.GetText(393196681)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196384)).Value = LookupTables2.GetText(393196759)
            .Range(LookupTables5.GetText(393196560)).Font.Bold = True
            .Range(StringTables.GetText(1577519980)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393195779)).Value = LookupTables5.GetText(393196411)
            .Range(LookupTables3.GetText(393196247)).Font.Bold = True
            .Range(Lexicon.GetText(393195887)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196554)).Value = LookupTables3.GetText(393196343)
            .Range(LookupTables7.GetText(393196308)).Font.Bold = True
            .Range(LookupTables.GetText(393196578)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196637)).Value = LookupTables7.GetText(393196743)
            .Range(LookupTables6.GetText(393196671)).Font.Bold = True
            .Range(StringTable.GetText(393196595)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196293)).Value = LookupTables6.GetText(393196784)
            .Range(LookupTables2.GetText(393196390)).Font.Bold = True
            .Range(LookupTables4.GetText(393196586)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393195973)).Value = LookupTables2.GetText(393196336)
            .Range(LookupTables5.GetText(393195783)).Font.Bold = True
            .Range(StringTables.GetText(1577520330)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393195583)).Value = LookupTables5.GetText(393196410)
            .Range(LookupTables3.GetText(393196410)).Font.Bold = True
            .Range(Lexicon.GetText(393196579)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393195813)).Value = LookupTables3.GetText(393196342)
            .Range(LookupTables7.GetText(393196625)).Font.Bold = True
            .Range(LookupTables.GetText(393196583)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393195826)).Value = LookupTables7.GetText(393196742)
            .Range(LookupTables6.GetText(393196669)).Font.Bold = True
            .Range(StringTable.GetText(393196592)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393195826)).Value = LookupTables6.GetText(393196791)
            .Range(LookupTables2.GetText(393196671)).Font.Bold = True
            .Range(LookupTables4.GetText(393196591)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196299)).Value = LookupTables2.GetText(393196747)
            .Range(LookupTables5.GetText(393196358)).Font.Bold = True
            ' Still the same rotation, 75 lines (five full cycles of 15) after its first
            ' LookupTables2 format. Column formats are tied to their position in this sequence
            ' rather than to the data they hold.
            .Range(StringTables.GetText(1577520373)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196638)).Value = LookupTables5.GetText(393196409)
            .Range(LookupTables3.GetText(393195581)).Font.Bold = True
            .Range(Lexicon.GetText(393196576)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196383)).Value = LookupTables3.GetText(393196341)
            .Range(LookupTables7.GetText(393195993)).Font.Bold = True
            .Range(LookupTables.GetText(393196580)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393195824)).Value = LookupTables7.GetText(393196741)
            .Range(LookupTables6.GetText(393195824)).Font.Bold = True
            .Range(StringTable.GetText(393196597)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196346)).Value = LookupTables6.GetText(393196790)
            .Range(LookupTables2.GetText(393196297)).Font.Bold = True
            .Range(LookupTables4.GetText(393196588)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196658)).Value = LookupTables2.GetText(393196343)
            .Range(LookupTables5.GetText(393196636)).Font.Bold = True
            .Range(StringTables.GetText(1577520368)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196474)).Value = LookupTables5.GetText(393196408)
            .Range(LookupTables3.GetText(393196381)).Font.Bold = True
            .Range(Lexicon.GetText(393196581)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196380)).Value = LookupTables3.GetText(393196340)
            .Range(LookupTables7.GetText(393196406)).Font.Bold = True
            .Range(LookupTables.GetText(393196569)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393195992)).Value = LookupTables7.GetText(393196740)
            .Range(LookupTables6.GetText(393195831)).Font.Bold = True
            .Range(StringTable.GetText(393196586)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393195829)).Value = LookupTables6.GetText(393196789)
            .Range(LookupTables2.GetText(393196302)).Font.Bold = True
            .Range(LookupTables4.GetText(393196577)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393195972)).Value = LookupTables2.GetText(393196751)
            .Range(LookupTables5.GetText(393195834)).Font.Bold = True
            .Range(StringTables.GetText(1577520371)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196369)).Value = LookupTables5.GetText(393196415)
            .Range(LookupTables3.GetText(393196631)).Font.Bold = True
            .Range(Lexicon.GetText(393196570)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393195580)).Value = LookupTables3.GetText(393196331)
            .Range(LookupTables7.GetText(393195999)).Font.Bold = True
            .Range(LookupTables.GetText(393196574)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196630)).Value = LookupTables7.GetText(393196347)
            .Range(LookupTables6.GetText(393195819)).Font.Bold = True
            .Range(StringTable.GetText(393196591)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393195985)).Value = LookupTables6.GetText(393196788)
            .Range(LookupTables2.GetText(393195579)).Font.Bold = True
            .Range(LookupTables4.GetText(393196582)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196289)).Value = LookupTables2.GetText(393196342)
            .Range(LookupTables5.GetText(393196375)).Font.Bold = True
            .Range(StringTables.GetText(1577520382)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393195582)).Value = LookupTables5.GetText(393196414)
            .Range(LookupTables3.GetText(393195571)).Font.Bold = True
            .Range(Lexicon.GetText(393196575)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196618)).Value = LookupTables3.GetText(393196330)
            .Range(LookupTables7.GetText(393195817)).Font.Bold = True
            .Range(LookupTables.GetText(393196563)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196628)).Value = LookupTables7.GetText(393196346)
            .Range(LookupTables6.GetText(393196659)).Font.Bold = True
            .Range(StringTable.GetText(393196588)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            ' The header and bold steps stay unconditional. Header labels are written even when
            ' ResultTable3 has no rows, so an empty table still produces a sheet with headers
            ' only.
            .Range(LookupTables6.GetText(393195984)).Value = LookupTables6.GetText(393196779)
            .Range(LookupTables2.GetText(393195578)).Font.Bold = True
            .Range(LookupTables4.GetText(393196571)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393195799)).Value = LookupTables2.GetText(393196739)
            .Range(LookupTables5.GetText(393196372)).Font.Bold = True
            .Range(StringTables.GetText(1577520377)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393195832)).Value = LookupTables5.GetText(393196413)
            .Range(LookupTables3.GetText(393195570)).Font.Bold = True
            .Range(Lexicon.GetText(393196572)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196415)).Value = LookupTables3.GetText(393196329)
            .Range(LookupTables7.GetText(393196404)).Font.Bold = True
            .Range(LookupTables.GetText(393196560)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393195816)).Value = LookupTables7.GetText(393196345)
            .Range(LookupTables6.GetText(393196656)).Font.Bold = True
            .Range(StringTable.GetText(393196577)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196408)).Value = LookupTables6.GetText(393196778)
            .Range(LookupTables2.GetText(393195577)).Font.Bold = True
            .Range(LookupTables4.GetText(393196568)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196662)).Value = LookupTables2.GetText(393196341)
            .Range(LookupTables5.GetText(393195581)).Font.Bold = True
            .Range(StringTables.GetText(1577520356)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196367)).Value = LookupTables5.GetText(393196412)
            .Range(LookupTables3.GetText(393196413)).Font.Bold = True
            .Range(Lexicon.GetText(393196561)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393195569)).Value = LookupTables3.GetText(393196328)
            .Range(LookupTables7.GetText(393195822)).Font.Bold = True
            .Range(LookupTables.GetText(393196565)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393196392)).Value = LookupTables7.GetText(393196344)
            .Range(LookupTables6.GetText(393196414)).Font.Bold = True
            .Range(StringTable.GetText(393196582)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393196651)).Value = LookupTables6.GetText(393196777)
            .Range(LookupTables2.GetText(393196388)).Font.Bold = True
            .Range(LookupTables4.GetText(393196573)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196660)).Value = LookupTables2.GetText(393196743)
            .Range(LookupTables5.GetText(393196626)).Font.Bold = True
            .Range(StringTables.GetText(1577520359)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetText(393196022)).Value = LookupTables5.GetText(393196403)
            .Range(LookupTables3.GetText(393196401)).Font.Bold = True
            .Range(Lexicon.GetText(393196566)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)
            .Range(LookupTables3.GetText(393196018)).Value = LookupTables3.GetText(393196335)
            .Range(LookupTables7.GetText(393196296)).Font.Bold = True
            .Range(LookupTables.GetText(393196554)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393197211)
            .Range(LookupTables7.GetText(393195932)).Value = LookupTables7.GetText(393196351)
            .Range(LookupTables6.GetText(393196350)).Font.Bold = True
            .Range(StringTable.GetText(393196571)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(LookupTables6.GetText(393195914)).Value = LookupTables6.GetText(393196776)
            .Range(LookupTables2.GetText(393196009)).Font.Bold = True
            ' Last column format of the header block. It uses the LookupTables6 entry, closing a
            ' rotation cycle.
            .Range(LookupTables4.GetText(393196562)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables2.GetText(393196295)).Value = LookupTables2.GetText(393196340)
            ' Last bold call of the header. Row 1 is now complete and holds only labels; no data
            ' is written to it.
            .Range(LookupTables5.GetText(393196479)).Font.Bold = True

            ' Row 1 holds the headers, so data begins on row 2. For a table with 3 rows the loop
            ' writes rows 2, 3 and 4, and the last data row is always one more than the number of
            ' rows visited.
            Dim iRow As Integer = 2
            ' Visits ResultTable3.Rows in collection order and writes every row in the collection.
            ' Reading a column name that the table does not contain throws ArgumentException,
            ' which aborts the export and sends control to the Finally cleanup without saving.
            For Each xzrow As DataRow In ResultTable3.Rows
                ' Each line builds an A1-style address by joining a looked-up column prefix with
                ' the current row number. For example, a prefix P with iRow = 5 gives the address
                ' P5. The cell is set to the DataRow value for the looked-up column name. There
                ' are 91 such writes per row, each a separate call into Excel, so 1,000 rows mean
                ' 91,000 cell writes.
                .Range(LookupTables3.GetText(393197310) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393197097))
                .Range(LookupTables2.GetText(393197192) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393197197))
                .Range(LookupTables7.GetText(393197308) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393196980))
                .Range(LookupTables5.GetText(393197300) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393196937))
                .Range(LookupTables6.GetText(393195991) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393196948))
                .Range(LookupTables3.GetText(393197187) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196590))
                .Range(LookupTables2.GetText(393197199) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393197254))
                ' The column name read here comes from the same LookupTables2 key that is used as
                ' a bold range address in the header block. The shared key ties the two uses
                ' together: changing that entry affects both.
                .Range(LookupTables7.GetText(393197299) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195576))
                .Range(LookupTables5.GetText(393197306) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195998))
                .Range(LookupTables6.GetText(393195990) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195580))
                .Range(LookupTables3.GetText(393195568) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195926))
                .Range(LookupTables2.GetText(393195583) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393196030))
                .Range(LookupTables7.GetText(393196703) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195582))
                .Range(LookupTables5.GetText(393195571) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195997))
                .Range(LookupTables6.GetText(393197205) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195570))
                .Range(LookupTables3.GetText(393197214) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195989))
                .Range(LookupTables2.GetText(393197197) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195575))
                .Range(LookupTables7.GetText(393197297) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393196029))
                .Range(LookupTables5.GetText(393197305) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195917))
                .Range(LookupTables6.GetText(393195988) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393196571))
                .Range(LookupTables3.GetText(393196690) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196985))
                ' Cell prefixes and column names come from different lookup classes. Moving one
                ' field to another worksheet column means changing only the prefix lookup on its
                ' line; the data side stays the same.
                .Range(LookupTables2.GetText(393195581) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393196965))
                .Range(LookupTables7.GetText(393195996) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393197057))
                .Range(LookupTables5.GetText(393195569) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393196586))
                .Range(LookupTables6.GetText(393197195) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393197037))
                .Range(LookupTables3.GetText(393196689) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393197409))
                .Range(LookupTables2.GetText(393195580) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393197531))
                .Range(LookupTables7.GetText(393195987) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393197548))
                .Range(LookupTables5.GetText(393195568) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195986))
                .Range(LookupTables6.GetText(393195979) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393197446))
                .Range(LookupTables3.GetText(393196688) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393197039))
                .Range(LookupTables2.GetText(393195571) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195574))
                .Range(LookupTables7.GetText(393195985) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195570))
                .Range(LookupTables5.GetText(393195575) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195984))
                .Range(LookupTables6.GetText(393195978) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195911))
                .Range(LookupTables3.GetText(393196695) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195977))
                .Range(LookupTables2.GetText(393196333) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195573))
                .Range(LookupTables7.GetText(393195991) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195569))
                .Range(LookupTables5.GetText(393195574) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195990))
                .Range(LookupTables6.GetText(393195976) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195573))
                .Range(LookupTables3.GetText(393196694) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196508))
                .Range(LookupTables2.GetText(393195568) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195572))
                .Range(LookupTables7.GetText(393195989) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195575))
                .Range(LookupTables5.GetText(393195572) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195988))
                .Range(LookupTables6.GetText(393195983) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195910))
                .Range(LookupTables3.GetText(393196693) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195982))
                .Range(LookupTables2.GetText(393195574) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195563))
                .Range(LookupTables7.GetText(393195979) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195573))
                .Range(LookupTables5.GetText(393195563) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195978))
                .Range(LookupTables6.GetText(393195981) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195562))
                .Range(LookupTables3.GetText(393196692) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196499))
                ' Each value goes to Excel as the object read from the DataRow, with no conversion
                ' in this code. How it appears in the sheet therefore depends on the column's
                ' header-block number format and on how Excel interprets that object.
                .Range(LookupTables2.GetText(393196826) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195562))
                .Range(LookupTables7.GetText(393195977) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195572))
                .Range(LookupTables5.GetText(393195561) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195976))
                .Range(LookupTables6.GetText(393195980) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195909))
                .Range(LookupTables3.GetText(393196683) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195971))
                .Range(LookupTables2.GetText(393195563) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195561))
                .Range(LookupTables7.GetText(393195983) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195562))
                .Range(LookupTables5.GetText(393195560) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195982))
                .Range(LookupTables6.GetText(393195970) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195567))
                .Range(LookupTables3.GetText(393196682) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196498))
                .Range(LookupTables2.GetText(393195561) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195560))
                .Range(LookupTables7.GetText(393195981) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195560))
                .Range(LookupTables5.GetText(393195566) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195980))
                .Range(LookupTables6.GetText(393195969) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195908))
                .Range(LookupTables3.GetText(393196681) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195968))
                .Range(LookupTables2.GetText(393195567) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195567))
                .Range(LookupTables7.GetText(393195971) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195566))
                .Range(LookupTables5.GetText(393195565) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195970))
                .Range(LookupTables6.GetText(393195975) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195564))
                .Range(LookupTables3.GetText(393196680) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196497))
                .Range(LookupTables2.GetText(393195565) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195566))
                .Range(LookupTables7.GetText(393195969) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195564))
                .Range(LookupTables5.GetText(393195555) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195968))
                .Range(LookupTables6.GetText(393195974) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393196027))
                .Range(LookupTables3.GetText(393196687) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195973))
                .Range(LookupTables2.GetText(393195555) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195565))
                .Range(LookupTables7.GetText(393195975) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195554))
                .Range(LookupTables5.GetText(393195554) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195974))
                .Range(LookupTables6.GetText(393195972) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195553))
                .Range(LookupTables3.GetText(393196686) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196496))
                .Range(LookupTables2.GetText(393195553) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195564))
                .Range(LookupTables7.GetText(393195973) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195552))
                .Range(LookupTables5.GetText(393195552) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195972))
                .Range(LookupTables6.GetText(393195579) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393196026))
                .Range(LookupTables3.GetText(393196685) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393195578))
                .Range(LookupTables2.GetText(393195559) & iRow.ToString).Value = xzrow.Item(LookupTables3.GetText(393195555))
                .Range(LookupTables7.GetText(393195579) & iRow.ToString).Value = xzrow.Item(LookupTables2.GetText(393195558))
                .Range(LookupTables5.GetText(393196691) & iRow.ToString).Value = xzrow.Item(LookupTables7.GetText(393195578))
                .Range(LookupTables6.GetText(393195577) & iRow.ToString).Value = xzrow.Item(LookupTables5.GetText(393195559))
                ' Last of the 91 cell writes for the current row. All of them use the same iRow,
                ' so they stay on one worksheet row.
                .Range(LookupTables3.GetText(393195554) & iRow.ToString).Value = xzrow.Item(LookupTables6.GetText(393196503))
                ' Advances to the next worksheet row only after every column of the current
                ' DataRow has been written. This keeps data rows contiguous with no gaps.
                iRow = iRow + 1
                ' One step per exported row. With the maximum set from the binding count at the
                ' start, the bar reaches its maximum after the last row when that count equals the
                ' number of rows visited.
                BackupProgress.Value = BackupProgress.Value + 1
            Next
        End With
        ' Keeps the Excel instance hidden while it saves, so no window flashes up during the
        ' export.
        excelapp.Visible = False
        ' Saves to the file name held by saveExcel, with no explicit format argument, so Excel
        ' chooses the format it applies by default for SaveAs. A failure here, such as a path
        ' Excel cannot write, raises an exception that still passes through the Finally block.
        excelbook.SaveAs(saveExcel.FileName)
        Finally
        ' A workbook left unsaved by an earlier error must not hold the hidden instance open with a prompt.
        excelapp.DisplayAlerts = False
        ' Closes every workbook in this Excel instance, which holds only the one created above.
        ' With alerts turned off, any unsaved changes are discarded without a prompt.
        excelapp.Workbooks.Close()
        ' Quits the Excel instance started at the top of the method. Without this call the process
        ' would outlive the export, because it was created separately from any Excel the user has
        ' open.
        excelapp.Application.Quit()
        ' Clearing the variables only drops this method's references. The underlying COM objects
        ' are released when the runtime frees their interop wrappers.
        sheet1 = Nothing
        excelbook = Nothing
        excelapp = Nothing
        End Try
        ' Restores the form's default cursor. This line and the three after it run only when the
        ' Try finished normally; an exception or the early Exit Sub leaves the cursor and status
        ' as they were.
        Cursor = System.Windows.Forms.Cursors.Default
        ' Empties the progress bar so it is ready for the next export.
        BackupProgress.Value = 0
        ' Shows the completion text from LookupTables6 in the status label, reached only after
        ' SaveAs has returned without error.
        lb00359load.Text = LookupTables6.GetText(393197354)
        ' The single-argument MessageBox.Show has an OK button and no caption. It blocks until the
        ' user dismisses it, so the method returns only after that.
        MessageBox.Show(LookupTables6.GetText(393195915))
    End Sub
End Class
End Namespace
