' Exports every row of the form's LoadedData table into a new Excel workbook through COM
' automation, saves it under the application's startup folder, and then calls ConvertSpreadsheet.
' The order is fixed: position the grid and size the progress bar, remove an existing file, start
' a hidden Excel, write headers and formats, copy the rows starting at sheet row 2, save, and quit
' Excel in a Finally block. Every cell address, column name, header text and number format comes
' from a GetString call on the imported lookup classes, so the layout is defined by those tables.
Imports System.IO
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Uses the form's ResultsGrid, LoadedData and LoadProgress and returns nothing. It stops
    ''' early, before Excel is started, when the pre-delete fails. If anything inside the Excel Try
    ''' throws, Excel is still quit, but the exception then reaches the caller, so the progress
    ''' reset, reference release and ConvertSpreadsheet call at the end are skipped.
    ''' </summary>
    Private Sub ExportGridToExcel()
        ' Moving the grid's current row to 0 also moves the binding position of its data source to
        ' the first record before the export reads the bound row count below.
        ResultsGrid.CurrentRowIndex = 0
        ' Highlights the first row so the visible selection matches the current row set on the
        ' line above.
        ResultsGrid.Select(0)

        'setup for reports
        Dim rpows As Integer = Me.BindingContext(LoadedData).Count
        ' The bar's range is the bound row count, and the loop adds exactly 1 per DataRow written,
        ' so with 50 rows the bar runs from 0 to 50. The count comes from the binding manager,
        ' while the loop walks LoadedData.Rows directly, so the two sources have to agree for the
        ' bar to finish exactly at its maximum.
        LoadProgress.Maximum = rpows
        ' Starts from 0 even if an earlier export left the bar elsewhere, for example after an
        ' exception skipped the reset at the end.
        LoadProgress.Value = 0
        ' The looked-up string is appended to StartupPath with no separator added, so that string
        ' carries its own leading separator for the path to fall inside the startup folder.
        Dim fs As String = Application.StartupPath & LookupTables4.GetString(393196450)
        ' This check only decides whether a delete is attempted; the file name passed to Kill on
        ' the next lines comes from a separate lookup call.
        Dim subf As Boolean = File.Exists(fs)
        If subf = True Then
            Try
                ' Kill deletes the named file and throws if the file cannot be removed, for
                ' example when another process still holds it open. Any exception lands in the
                ' Catch below.
                Kill(Application.StartupPath & LookupTables5.GetString(393196353))
            Catch ex As Exception
                ' The delete failed, so instead of exporting, a modal ProcessKillerForm is shown.
                ' Excel has not been created yet at this point, so nothing needs cleaning up
                ' before leaving.
                Dim dlg As New App.Export.ProcessKillerForm()
                ' Keeps the modal dialog from adding its own taskbar button alongside the main
                ' form's.
                dlg.ShowInTaskbar = False
                ' Blocks until the user closes the dialog; its result is ignored.
                dlg.ShowDialog()
                ' Leaves without exporting, whatever happened in the dialog, so the user has to
                ' start the export again once the file is free.
                Exit Sub
            End Try
        End If
        'make excel object
        Dim objApp As New Excel.Application
        ' Declared without a value and assigned inside the Try. The Finally block does not touch
        ' it, so a failure before assignment does not reach it there.
        Dim objBook As Excel.Workbook
        ' Assigned inside the Try once the workbook exists. All header and row writes go through
        ' this one worksheet reference.
        Dim objSheet As Excel.Worksheet
        Try

        ' Adds a new, empty workbook with Excel's default sheets to this private instance. It does
        ' not open any existing file.
        objBook = objApp.Workbooks.Add
        'get first sheet
        objSheet = objBook.Worksheets(1)
        ' Everything up to End With, header block and row loop alike, addresses ranges on this
        ' worksheet through the With target.
        With objSheet
            ' Sets every column on the sheet to width 30 in Excel's character-based width units.
            ' The column-wide NumberFormat calls that follow change formats but leave this width
            ' alone.
            .Columns.ColumnWidth = 30
            ' A NumberFormat set on EntireColumn covers every cell in the column holding the named
            ' range. That includes the data cells the row loop fills later, so the format is in
            ' place before any values arrive.
            .Range(LookupTables6.GetString(393197229)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            ' The header text here comes from the same StringTables call, with the same key, that
            ' the loop later uses as the DataRow column name. So this header shows exactly the
            ' column name whose values fill that sheet column.
            .Range(StringTables.GetString(1577520333)).Value = StringTables.GetString(1577519973)
            ' The bold target is a separate lookup from the range written on the line above. The
            ' code does not tie the two together, so which cells turn bold depends only on this
            ' string.
            .Range(Lexicon.GetString(393197299)).Font.Bold = True
            ' From here the header block mostly alternates a Value assignment with a Font.Bold
            ' assignment. Each range string comes from its own GetString call, and a header cell
            ' and its bold range need not share a lookup class.
            .Range(LookupTables2.GetString(393197203)).Value = LookupTables2.GetString(393196675)
            .Range(LookupTables5.GetString(393197187)).Font.Bold = True
            .Range(StringTables.GetString(1577520743)).Value = StringTables.GetString(1577519974)
            .Range(Lexicon.GetString(393197193)).Font.Bold = True
            .Range(LookupTables2.GetString(393197201)).Value = LookupTables2.GetString(393196674)
            .Range(LookupTables5.GetString(393197186)).Font.Bold = True
            .Range(StringTables.GetString(1577520737)).Value = StringTables.GetString(1577519945)
            .Range(Lexicon.GetString(393197192)).Font.Bold = True
            .Range(LookupTables2.GetString(393197207)).Value = LookupTables2.GetString(393196396)
            .Range(LookupTables5.GetString(393197185)).Font.Bold = True
            .Range(StringTables.GetString(1577520739)).Value = StringTables.GetString(1577519975)
            .Range(Lexicon.GetString(393197199)).Font.Bold = True
            .Range(LookupTables2.GetString(393197205)).Value = LookupTables2.GetString(393196387)
            .Range(LookupTables5.GetString(393197184)).Font.Bold = True
            .Range(StringTables.GetString(1577520749)).Value = StringTables.GetString(1577520473)
            .Range(Lexicon.GetString(393196419)).Font.Bold = True
            .Range(LookupTables2.GetString(393196585)).Value = LookupTables2.GetString(393196386)
            .Range(LookupTables5.GetString(393196352)).Font.Bold = True
            ' The text written here uses the same StringTables key the row loop uses as a column
            ' name, so this header repeats that column name verbatim.
            .Range(StringTables.GetString(1577519968)).Value = StringTables.GetString(1577520748)
            .Range(Lexicon.GetString(393196418)).Font.Bold = True
            .Range(LookupTables2.GetString(393196385)).Value = LookupTables2.GetString(393197204)
            .Range(LookupTables5.GetString(393196359)).Font.Bold = True
            ' A second column-wide format, from a different lookup than the first. Columns whose
            ' NumberFormat comes from the same GetString call end up with identical formats, and
            ' several calls recur in the block below.
            .Range(StringTables.GetString(1577520756)).EntireColumn.Cells.NumberFormat = LookupTables2.GetString(393197226)
            .Range(LookupTables5.GetString(393196596)).Value = LookupTables5.GetString(393196864)
            .Range(LookupTables3.GetString(393196386)).Font.Bold = True
            .Range(Lexicon.GetString(393196995)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196385)).Value = LookupTables3.GetString(393196750)
            .Range(LookupTables7.GetString(393196293)).Font.Bold = True
            .Range(LookupTables.GetString(393196688)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196292)).Value = LookupTables7.GetString(393196765)
            .Range(LookupTables6.GetString(393196302)).Font.Bold = True
            ' RGB(255, 0, 0) evaluates to 255 + 0 × 256 + 0 × 65536 = 255, the value Excel reads
            ' as pure red. Font colour is a property of the range, so values written into these
            ' cells later by the loop also appear in red.
            .Range(StringTable.GetString(393196720)).Font.Color = RGB(255, 0, 0)
            ' This header reuses the StringTables key that the loop reads as a DataRow column
            ' name, so header text and data source match for this column.
            .Range(StringTables.GetString(1577520757)).Value = StringTables.GetString(1577519969)
            .Range(Lexicon.GetString(393197203)).Font.Bold = True
            ' Another red font range. Like the bold ranges, it is addressed by its own lookup,
            ' independent of any neighbouring Value line.
            .Range(LookupTables2.GetString(393196664)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables3.GetString(393196384)).Value = LookupTables3.GetString(393196391)
            .Range(LookupTables7.GetString(393196411)).Font.Bold = True
            .Range(LookupTables.GetString(393196353)).Value = LookupTables.GetString(393196352)
            .Range(StringTable.GetString(393196393)).Font.Bold = True
            .Range(LookupTables3.GetString(393197221)).Value = LookupTables3.GetString(393196749)
            .Range(LookupTables7.GetString(393197197)).Font.Bold = True
            ' The LookupTables key used for this header text is the same one the loop uses as a
            ' column name, so this header shows the name of the column whose values fill it.
            .Range(LookupTables.GetString(393197214)).Value = LookupTables.GetString(393196359)
            .Range(StringTable.GetString(393196392)).Font.Bold = True
            .Range(LookupTables3.GetString(393196390)).Value = LookupTables3.GetString(393196389)
            .Range(LookupTables7.GetString(393196410)).Font.Bold = True
            .Range(LookupTables.GetString(393196358)).Value = LookupTables.GetString(393196357)
            .Range(StringTable.GetString(393196399)).Font.Bold = True
            ' Red font on the range named by this lookup. Colour and bold are set separately, so a
            ' cell can end up bold, red, both or neither depending on which strings name it.
            .Range(LookupTables3.GetString(393196575)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables6.GetString(393197220)).Value = LookupTables6.GetString(393196301)
            .Range(LookupTables2.GetString(393197224)).Font.Bold = True
            .Range(LookupTables4.GetString(393197222)).Value = LookupTables4.GetString(393196449)
            .Range(StringTables.GetString(1577520753)).Font.Bold = True
            ' Reuses the LookupTables4 format call from the first column format, so this column
            ' gets the same number format as that one.
            .Range(LookupTables6.GetString(393197210)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577519970)).Value = StringTables.GetString(1577520093)
            .Range(Lexicon.GetString(393196996)).Font.Bold = True
            ' One more red range, set before any values are written. The loop's Value assignments
            ' keep this font colour.
            .Range(LookupTables2.GetString(393197231)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables3.GetString(393196573)).Value = LookupTables3.GetString(393196388)
            .Range(LookupTables7.GetString(393196409)).Font.Bold = True
            .Range(LookupTables.GetString(393196597)).Value = LookupTables.GetString(393196356)
            .Range(StringTable.GetString(393196398)).Font.Bold = True
            .Range(LookupTables3.GetString(393196572)).Value = LookupTables3.GetString(393196379)
            .Range(LookupTables7.GetString(393196408)).Font.Bold = True
            .Range(LookupTables.GetString(393196596)).Value = LookupTables.GetString(393196392)
            .Range(StringTable.GetString(393196397)).Font.Bold = True
            .Range(LookupTables3.GetString(393196563)).Value = LookupTables3.GetString(393196739)
            .Range(LookupTables7.GetString(393196415)).Font.Bold = True
            .Range(LookupTables.GetString(393196587)).Value = LookupTables.GetString(393196475)
            .Range(StringTable.GetString(393196396)).Font.Bold = True
            .Range(LookupTables3.GetString(393196562)).Value = LookupTables3.GetString(393196378)
            .Range(LookupTables7.GetString(393196414)).Font.Bold = True
            .Range(LookupTables.GetString(393196586)).Value = LookupTables.GetString(393196474)
            .Range(StringTable.GetString(393196387)).Font.Bold = True
            .Range(LookupTables3.GetString(393196561)).Value = LookupTables3.GetString(393196377)
            .Range(LookupTables7.GetString(393196413)).Font.Bold = True
            ' The header text from this LookupTables key is also the column name the loop reads
            ' for one of its cells, so that column heads itself with its own field name.
            .Range(LookupTables.GetString(393196585)).Value = LookupTables.GetString(393196473)
            .Range(StringTable.GetString(393196386)).Font.Bold = True
            .Range(LookupTables3.GetString(393196560)).Value = LookupTables3.GetString(393196376)
            .Range(LookupTables7.GetString(393196412)).Font.Bold = True
            .Range(LookupTables.GetString(393196584)).Value = LookupTables.GetString(393196472)
            .Range(StringTable.GetString(393196385)).Font.Bold = True
            ' Applies the recurring LookupTables format call. Every column formatted with it shows
            ' its values the same way.
            .Range(LookupTables3.GetString(393196567)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196384)).Value = StringTable.GetString(393196391)
            .Range(LookupTables4.GetString(393196448)).Font.Bold = True
            .Range(LookupTables7.GetString(393196403)).Value = LookupTables7.GetString(393196402)
            .Range(LookupTables6.GetString(393196300)).Font.Bold = True
            .Range(StringTable.GetString(393196390)).Value = StringTable.GetString(393196389)
            .Range(LookupTables4.GetString(393196455)).Font.Bold = True
            .Range(LookupTables7.GetString(393196401)).Value = LookupTables7.GetString(393196752)
            .Range(LookupTables6.GetString(393196291)).Font.Bold = True
            .Range(StringTable.GetString(393196388)).Value = StringTable.GetString(393196379)
            .Range(LookupTables4.GetString(393196454)).Font.Bold = True
            .Range(LookupTables7.GetString(393196400)).Value = LookupTables7.GetString(393196407)
            .Range(LookupTables6.GetString(393196290)).Font.Bold = True
            .Range(StringTable.GetString(393196378)).Value = StringTable.GetString(393196377)
            .Range(LookupTables4.GetString(393196453)).Font.Bold = True
            ' The StringTable format call used here recurs through the rest of the block, so those
            ' columns share one format.
            .Range(LookupTables7.GetString(393196633)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196452)).Value = LookupTables4.GetString(393196443)
            .Range(StringTables.GetString(1577519971)).Font.Bold = True
            .Range(LookupTables6.GetString(393196289)).Value = LookupTables6.GetString(393196288)
            .Range(LookupTables2.GetString(393196384)).Font.Bold = True
            .Range(LookupTables4.GetString(393196442)).Value = LookupTables4.GetString(393196441)
            .Range(StringTables.GetString(1577519980)).Font.Bold = True
            .Range(LookupTables6.GetString(393196295)).Value = LookupTables6.GetString(393196294)
            .Range(LookupTables2.GetString(393196391)).Font.Bold = True
            .Range(LookupTables4.GetString(393196440)).Value = LookupTables4.GetString(393196447)
            .Range(StringTables.GetString(1577519981)).Font.Bold = True
            .Range(LookupTables6.GetString(393196293)).Value = LookupTables6.GetString(393196292)
            .Range(LookupTables2.GetString(393196390)).Font.Bold = True
            .Range(LookupTables4.GetString(393196586)).Value = LookupTables4.GetString(393196446)
            .Range(StringTables.GetString(1577519982)).Font.Bold = True
            .Range(LookupTables6.GetString(393196411)).Value = LookupTables6.GetString(393196410)
            .Range(LookupTables2.GetString(393196389)).Font.Bold = True
            .Range(LookupTables4.GetString(393196445)).Value = LookupTables4.GetString(393196354)
            .Range(StringTables.GetString(1577520331)).Font.Bold = True
            .Range(LookupTables6.GetString(393196669)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577519983)).Value = StringTables.GetString(1577519976)
            .Range(Lexicon.GetString(393196578)).Font.Bold = True
            ' This StringTables format call recurs in the long repeating stretch further down.
            .Range(LookupTables2.GetString(393196671)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196417)).Value = Lexicon.GetString(393196416)
            .Range(LookupTables.GetString(393196582)).Font.Bold = True
            .Range(LookupTables5.GetString(393196358)).Value = LookupTables5.GetString(393196288)
            .Range(LookupTables3.GetString(393196552)).Font.Bold = True
            .Range(Lexicon.GetString(393196423)).Value = Lexicon.GetString(393196459)
            .Range(LookupTables.GetString(393196479)).Font.Bold = True
            .Range(LookupTables5.GetString(393196357)).Value = LookupTables5.GetString(393196356)
            .Range(LookupTables3.GetString(393196383)).Font.Bold = True
            .Range(Lexicon.GetString(393196583)).Value = Lexicon.GetString(393196422)
            .Range(LookupTables.GetString(393196580)).Font.Bold = True
            .Range(LookupTables5.GetString(393196554)).Value = LookupTables5.GetString(393196475)
            .Range(LookupTables3.GetString(393196382)).Font.Bold = True
            .Range(Lexicon.GetString(393196421)).Value = Lexicon.GetString(393196420)
            .Range(LookupTables.GetString(393196478)).Font.Bold = True
            .Range(LookupTables5.GetString(393196474)).Value = LookupTables5.GetString(393196473)
            .Range(LookupTables3.GetString(393196381)).Font.Bold = True
            .Range(Lexicon.GetString(393196581)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196380)).Value = LookupTables3.GetString(393196371)
            .Range(LookupTables7.GetString(393196406)).Font.Bold = True
            .Range(LookupTables.GetString(393196569)).Value = LookupTables.GetString(393196684)
            .Range(StringTable.GetString(393196705)).Font.Bold = True
            .Range(LookupTables3.GetString(393196625)).Value = LookupTables3.GetString(393196624)
            .Range(LookupTables7.GetString(393196631)).Font.Bold = True
            .Range(LookupTables.GetString(393196675)).Value = LookupTables.GetString(393196674)
            .Range(StringTable.GetString(393196585)).Font.Bold = True
            .Range(LookupTables3.GetString(393196631)).Value = LookupTables3.GetString(393196630)
            .Range(LookupTables7.GetString(393196555)).Font.Bold = True
            .Range(LookupTables.GetString(393196673)).Value = LookupTables.GetString(393196672)
            .Range(StringTable.GetString(393196704)).Font.Bold = True
            .Range(LookupTables3.GetString(393196629)).Value = LookupTables3.GetString(393196628)
            .Range(LookupTables7.GetString(393196630)).Font.Bold = True
            .Range(LookupTables.GetString(393196573)).Value = LookupTables.GetString(393196679)
            .Range(StringTable.GetString(393196591)).Font.Bold = True
            .Range(LookupTables3.GetString(393196557)).Value = LookupTables3.GetString(393196619)
            .Range(LookupTables7.GetString(393196629)).Font.Bold = True
            .Range(LookupTables.GetString(393196678)).Value = LookupTables.GetString(393196677)
            .Range(StringTable.GetString(393196711)).Font.Bold = True
            .Range(LookupTables3.GetString(393196618)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196710)).Value = StringTable.GetString(393196709)
            .Range(LookupTables4.GetString(393196685)).Font.Bold = True
            .Range(LookupTables7.GetString(393196628)).Value = LookupTables7.GetString(393196619)
            .Range(LookupTables6.GetString(393196659)).Font.Bold = True
            .Range(StringTable.GetString(393196588)).Value = StringTable.GetString(393196708)
            .Range(LookupTables4.GetString(393196684)).Font.Bold = True
            .Range(LookupTables7.GetString(393196618)).Value = LookupTables7.GetString(393196405)
            .Range(LookupTables6.GetString(393196409)).Font.Bold = True
            .Range(StringTable.GetString(393196376)).Value = StringTable.GetString(393196383)
            .Range(LookupTables4.GetString(393196570)).Font.Bold = True
            .Range(LookupTables7.GetString(393196404)).Value = LookupTables7.GetString(393196757)
            .Range(LookupTables6.GetString(393196583)).Font.Bold = True
            .Range(StringTable.GetString(393196382)).Value = StringTable.GetString(393196381)
            .Range(LookupTables4.GetString(393196444)).Font.Bold = True
            .Range(LookupTables7.GetString(393196395)).Value = LookupTables7.GetString(393196394)
            .Range(LookupTables6.GetString(393196408)).Font.Bold = True
            .Range(StringTable.GetString(393196576)).Value = StringTable.GetString(393196309)
            .Range(LookupTables4.GetString(393196568)).Font.Bold = True
            .Range(LookupTables7.GetString(393196552)).Value = LookupTables7.GetString(393196393)
            .Range(LookupTables6.GetString(393196415)).Font.Bold = True
            .Range(StringTable.GetString(393196380)).Value = StringTable.GetString(393196371)
            .Range(LookupTables4.GetString(393196435)).Font.Bold = True
            .Range(LookupTables7.GetString(393196392)).Value = LookupTables7.GetString(393196756)
            .Range(LookupTables6.GetString(393196414)).Font.Bold = True
            ' A format from a LookupTables7 call that appears only here in this block, so this
            ' column's format differs from the shared ones.
            .Range(StringTable.GetString(393196582)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196651)).Value = LookupTables6.GetString(393196678)
            .Range(LookupTables2.GetString(393196388)).Font.Bold = True
            .Range(LookupTables4.GetString(393196573)).Value = LookupTables4.GetString(393196434)
            .Range(StringTables.GetString(1577519977)).Font.Bold = True
            .Range(LookupTables6.GetString(393196413)).Value = LookupTables6.GetString(393196412)
            .Range(LookupTables2.GetString(393196379)).Font.Bold = True
            ' Another format used once, taken from LookupTables6. Changing it affects only the
            ' column holding this range.
            .Range(LookupTables4.GetString(393196433)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetString(393196650)).Value = LookupTables2.GetString(393196775)
            .Range(LookupTables5.GetString(393196472)).Font.Bold = True
            .Range(StringTables.GetString(1577519978)).EntireColumn.Cells.NumberFormat = LookupTables2.GetString(393197226)
            .Range(LookupTables5.GetString(393196625)).Value = LookupTables5.GetString(393197447)
            .Range(LookupTables3.GetString(393196370)).Font.Bold = True
            .Range(Lexicon.GetString(393196539)).Value = Lexicon.GetString(393196538)
            .Range(LookupTables.GetString(393196553)).Font.Bold = True
            .Range(LookupTables5.GetString(393196479)).Value = LookupTables5.GetString(393196478)
            .Range(LookupTables3.GetString(393196545)).Font.Bold = True
            .Range(Lexicon.GetString(393196537)).Value = Lexicon.GetString(393196461)
            .Range(LookupTables.GetString(393196477)).Font.Bold = True
            .Range(LookupTables5.GetString(393196477)).Value = LookupTables5.GetString(393196476)
            .Range(LookupTables3.GetString(393196369)).Font.Bold = True
            .Range(Lexicon.GetString(393196554)).Value = Lexicon.GetString(393196536)
            .Range(LookupTables.GetString(393196559)).Font.Bold = True
            .Range(LookupTables5.GetString(393196547)).Value = LookupTables5.GetString(393196467)
            .Range(LookupTables3.GetString(393196368)).Font.Bold = True
            .Range(Lexicon.GetString(393196543)).Value = Lexicon.GetString(393196542)
            .Range(LookupTables.GetString(393196476)).Font.Bold = True
            .Range(LookupTables5.GetString(393196466)).Value = LookupTables5.GetString(393196303)
            .Range(LookupTables3.GetString(393196375)).Font.Bold = True
            .Range(Lexicon.GetString(393196552)).Value = Lexicon.GetString(393196541)
            .Range(LookupTables.GetString(393196467)).Font.Bold = True
            .Range(LookupTables5.GetString(393196465)).Value = LookupTables5.GetString(393196464)
            .Range(LookupTables3.GetString(393196374)).Font.Bold = True
            .Range(Lexicon.GetString(393196540)).Value = Lexicon.GetString(393196531)
            .Range(LookupTables.GetString(393196547)).Font.Bold = True
            ' The Lexicon format call here returns in each round of the five-format cycle further
            ' down, so all columns using it are formatted alike.
            .Range(LookupTables5.GetString(393196471)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196786)).Value = LookupTables.GetString(393196466)
            .Range(StringTable.GetString(393196572)).Font.Bold = True
            .Range(LookupTables3.GetString(393196373)).Value = LookupTables3.GetString(393196372)
            .Range(LookupTables7.GetString(393196556)).Font.Bold = True
            .Range(LookupTables.GetString(393196465)).Value = LookupTables.GetString(393196464)
            .Range(StringTable.GetString(393196370)).Font.Bold = True
            .Range(LookupTables3.GetString(393196363)).Value = LookupTables3.GetString(393196345)
            .Range(LookupTables7.GetString(393196608)).Font.Bold = True
            ' A red range placed among the header cells. As elsewhere, it is set before any data,
            ' so later values in it also display in red.
            .Range(LookupTables.GetString(393196545)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables4.GetString(393196432)).Value = LookupTables4.GetString(393196439)
            .Range(StringTables.GetString(1577519979)).Font.Bold = True
            .Range(LookupTables6.GetString(393196403)).Value = LookupTables6.GetString(393196402)
            .Range(LookupTables2.GetString(393196378)).Font.Bold = True
            .Range(LookupTables4.GetString(393196552)).Value = LookupTables4.GetString(393196438)
            .Range(StringTables.GetString(1577520363)).Font.Bold = True
            .Range(LookupTables6.GetString(393196569)).Value = LookupTables6.GetString(393196401)
            .Range(LookupTables2.GetString(393196377)).Font.Bold = True
            .Range(LookupTables4.GetString(393196437)).Value = LookupTables4.GetString(393196436)
            .Range(StringTables.GetString(1577519892)).Font.Bold = True
            .Range(LookupTables6.GetString(393196400)).Value = LookupTables6.GetString(393196407)
            .Range(LookupTables2.GetString(393196376)).Font.Bold = True
            .Range(LookupTables4.GetString(393196558)).Value = LookupTables4.GetString(393196349)
            .Range(StringTables.GetString(1577519893)).Font.Bold = True
            .Range(LookupTables6.GetString(393196406)).Value = LookupTables6.GetString(393196405)
            .Range(LookupTables2.GetString(393196383)).Font.Bold = True
            .Range(LookupTables4.GetString(393196427)).Value = LookupTables4.GetString(393196472)
            .Range(StringTables.GetString(1577520279)).Font.Bold = True
            .Range(LookupTables6.GetString(393196404)).Value = LookupTables6.GetString(393196395)
            .Range(LookupTables2.GetString(393196569)).Font.Bold = True
            .Range(LookupTables4.GetString(393196426)).Value = LookupTables4.GetString(393196425)
            .Range(StringTables.GetString(1577519894)).Font.Bold = True
            .Range(LookupTables6.GetString(393196394)).Value = LookupTables6.GetString(393196682)
            .Range(LookupTables2.GetString(393196382)).Font.Bold = True
            .Range(LookupTables4.GetString(393196546)).Value = LookupTables4.GetString(393196424)
            .Range(StringTables.GetString(1577520272)).Font.Bold = True
            .Range(LookupTables6.GetString(393196393)).Value = LookupTables6.GetString(393196392)
            .Range(LookupTables2.GetString(393196381)).Font.Bold = True
            .Range(LookupTables4.GetString(393196431)).Value = LookupTables4.GetString(393196430)
            .Range(StringTables.GetString(1577519895)).Font.Bold = True
            .Range(LookupTables6.GetString(393196399)).Value = LookupTables6.GetString(393196398)
            .Range(LookupTables2.GetString(393196380)).Font.Bold = True
            ' A LookupTables6 format used only here. Columns formatted by the recurring calls are
            ' unaffected if it changes.
            .Range(LookupTables4.GetString(393196429)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393196397)
            .Range(LookupTables2.GetString(393196634)).Value = LookupTables2.GetString(393196371)
            .Range(LookupTables5.GetString(393196470)).Font.Bold = True
            .Range(StringTables.GetString(1577519888)).Value = StringTables.GetString(1577520121)
            .Range(Lexicon.GetString(393196530)).Font.Bold = True
            ' Another single-use format string from StringTables, applied to the whole column
            ' before the loop writes data into it.
            .Range(LookupTables2.GetString(393196370)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520156)
            .Range(Lexicon.GetString(393196784)).Value = Lexicon.GetString(393196529)
            .Range(LookupTables.GetString(393196471)).Font.Bold = True
            .Range(LookupTables5.GetString(393196469)).Value = LookupTables5.GetString(393196468)
            .Range(LookupTables3.GetString(393196362)).Font.Bold = True
            .Range(Lexicon.GetString(393196528)).Value = Lexicon.GetString(393196535)
            .Range(LookupTables.GetString(393196470)).Font.Bold = True
            ' From here to near the end of the header block, the statements repeat a cycle of five
            ' column formats in a fixed order: Lexicon 393197297, LookupTables 393197215,
            ' StringTable 393197210, LookupTables4 393197204, StringTables 1577520652. Each format
            ' is followed by one header value and one bold range, so changing one of those five
            ' strings reformats every column in the cycle that uses it.
            .Range(LookupTables5.GetString(393196459)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196790)).Value = LookupTables.GetString(393196469)
            .Range(StringTable.GetString(393196369)).Font.Bold = True
            .Range(LookupTables3.GetString(393196361)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196690)).Value = StringTable.GetString(393196368)
            .Range(LookupTables4.GetString(393196290)).Font.Bold = True
            .Range(LookupTables7.GetString(393196399)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196794)).Value = LookupTables4.GetString(393196476)
            .Range(StringTables.GetString(1577519889)).Font.Bold = True
            ' The cycle's fourth format is the same LookupTables4 call that formatted the first
            ' column at the top of the block, so these columns match that one.
            .Range(LookupTables6.GetString(393196396)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520157)).Value = StringTables.GetString(1577520103)
            .Range(Lexicon.GetString(393196534)).Font.Bold = True
            .Range(LookupTables2.GetString(393196415)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196791)).Value = Lexicon.GetString(393196533)
            .Range(LookupTables.GetString(393196468)).Font.Bold = True
            .Range(LookupTables5.GetString(393196458)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196789)).Value = LookupTables.GetString(393196459)
            .Range(StringTable.GetString(393196375)).Font.Bold = True
            .Range(LookupTables3.GetString(393196360)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196689)).Value = StringTable.GetString(393196374)
            .Range(LookupTables4.GetString(393196428)).Font.Bold = True
            .Range(LookupTables7.GetString(393196398)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196793)).Value = LookupTables4.GetString(393196292)
            .Range(StringTables.GetString(1577519954)).Font.Bold = True
            ' The cycle starts over here with the same five format calls. Only the range, header
            ' and bold lookups change from round to round.
            .Range(LookupTables6.GetString(393196334)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520158)).Value = StringTables.GetString(1577519890)
            .Range(Lexicon.GetString(393196532)).Font.Bold = True
            .Range(LookupTables2.GetString(393196369)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196790)).Value = Lexicon.GetString(393196523)
            .Range(LookupTables.GetString(393196458)).Font.Bold = True
            .Range(LookupTables5.GetString(393196457)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196788)).Value = LookupTables.GetString(393196457)
            .Range(StringTable.GetString(393196373)).Font.Bold = True
            .Range(LookupTables3.GetString(393196367)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196688)).Value = StringTable.GetString(393196372)
            .Range(LookupTables4.GetString(393196409)).Font.Bold = True
            .Range(LookupTables7.GetString(393196397)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196792)).Value = LookupTables4.GetString(393196465)
            .Range(StringTables.GetString(1577519891)).Font.Bold = True
            ' Another round of the same cycle. Inserting or removing a column inside it shifts
            ' which format falls on which neighbour, because each format line is bound to a fixed
            ' range string, not to a position.
            .Range(LookupTables6.GetString(393196387)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520159)).Value = StringTables.GetString(1577520108)
            .Range(Lexicon.GetString(393196522)).Font.Bold = True
            .Range(LookupTables2.GetString(393196412)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196789)).Value = Lexicon.GetString(393196521)
            .Range(LookupTables.GetString(393196456)).Font.Bold = True
            .Range(LookupTables5.GetString(393196456)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196779)).Value = LookupTables.GetString(393196463)
            .Range(StringTable.GetString(393196363)).Font.Bold = True
            .Range(LookupTables3.GetString(393196366)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196695)).Value = StringTable.GetString(393196362)
            .Range(LookupTables4.GetString(393196419)).Font.Bold = True
            .Range(LookupTables7.GetString(393196396)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196799)).Value = LookupTables4.GetString(393196403)
            .Range(StringTables.GetString(1577519966)).Font.Bold = True
            .Range(LookupTables6.GetString(393196320)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520152)).Value = StringTables.GetString(1577519900)
            .Range(Lexicon.GetString(393196520)).Font.Bold = True
            .Range(LookupTables2.GetString(393196368)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196788)).Value = Lexicon.GetString(393196527)
            .Range(LookupTables.GetString(393196462)).Font.Bold = True
            .Range(LookupTables5.GetString(393196463)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196778)).Value = LookupTables.GetString(393196461)
            .Range(StringTable.GetString(393196361)).Font.Bold = True
            .Range(LookupTables3.GetString(393196365)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196694)).Value = StringTable.GetString(393196360)
            .Range(LookupTables4.GetString(393196400)).Font.Bold = True
            .Range(LookupTables7.GetString(393196387)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196798)).Value = LookupTables4.GetString(393196470)
            .Range(StringTables.GetString(1577519901)).Font.Bold = True
            .Range(LookupTables6.GetString(393196386)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520153)).Value = StringTables.GetString(1577520105)
            .Range(Lexicon.GetString(393196526)).Font.Bold = True
            .Range(LookupTables2.GetString(393196401)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196779)).Value = Lexicon.GetString(393196525)
            .Range(LookupTables.GetString(393196460)).Font.Bold = True
            .Range(LookupTables5.GetString(393196462)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196777)).Value = LookupTables.GetString(393196451)
            .Range(StringTable.GetString(393196367)).Font.Bold = True
            .Range(LookupTables3.GetString(393196364)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196693)).Value = StringTable.GetString(393196366)
            .Range(LookupTables4.GetString(393196418)).Font.Bold = True
            .Range(LookupTables7.GetString(393196386)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196797)).Value = LookupTables4.GetString(393196394)
            .Range(StringTables.GetString(1577519962)).Font.Bold = True
            .Range(LookupTables6.GetString(393196314)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520154)).Value = StringTables.GetString(1577519902)
            .Range(Lexicon.GetString(393196524)).Font.Bold = True
            .Range(LookupTables2.GetString(393196375)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196778)).Value = Lexicon.GetString(393196515)
            .Range(LookupTables.GetString(393196450)).Font.Bold = True
            .Range(LookupTables5.GetString(393196461)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196776)).Value = LookupTables.GetString(393196449)
            .Range(StringTable.GetString(393196365)).Font.Bold = True
            .Range(LookupTables3.GetString(393196355)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196692)).Value = StringTable.GetString(393196364)
            .Range(LookupTables4.GetString(393196399)).Font.Bold = True
            .Range(LookupTables7.GetString(393196385)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196796)).Value = LookupTables4.GetString(393196459)
            .Range(StringTables.GetString(1577519903)).Font.Bold = True
            ' The cycle continues unchanged. Nothing here computes ranges, so each column's
            ' address is whatever its lookup string says, with no check that they are adjacent or
            ' distinct.
            .Range(LookupTables6.GetString(393196385)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520155)).Value = StringTables.GetString(1577520022)
            .Range(Lexicon.GetString(393196514)).Font.Bold = True
            .Range(LookupTables2.GetString(393196406)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196777)).Value = Lexicon.GetString(393196513)
            .Range(LookupTables.GetString(393196448)).Font.Bold = True
            .Range(LookupTables5.GetString(393196460)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196783)).Value = LookupTables.GetString(393196455)
            .Range(StringTable.GetString(393196355)).Font.Bold = True
            .Range(LookupTables3.GetString(393196354)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196683)).Value = StringTable.GetString(393196354)
            .Range(LookupTables4.GetString(393196417)).Font.Bold = True
            .Range(LookupTables7.GetString(393196384)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196787)).Value = LookupTables4.GetString(393196385)
            .Range(StringTables.GetString(1577519942)).Font.Bold = True
            .Range(LookupTables6.GetString(393196316)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520132)).Value = StringTables.GetString(1577519896)
            .Range(Lexicon.GetString(393196512)).Font.Bold = True
            .Range(LookupTables2.GetString(393196374)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196776)).Value = Lexicon.GetString(393196519)
            .Range(LookupTables.GetString(393196454)).Font.Bold = True
            .Range(LookupTables5.GetString(393196451)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196782)).Value = LookupTables.GetString(393196453)
            .Range(StringTable.GetString(393196353)).Font.Bold = True
            .Range(LookupTables3.GetString(393196353)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196682)).Value = StringTable.GetString(393196352)
            .Range(LookupTables4.GetString(393196390)).Font.Bold = True
            .Range(LookupTables7.GetString(393196391)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196786)).Value = LookupTables4.GetString(393196456)
            .Range(StringTables.GetString(1577519897)).Font.Bold = True
            .Range(LookupTables6.GetString(393196384)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520133)).Value = StringTables.GetString(1577520019)
            .Range(Lexicon.GetString(393196518)).Font.Bold = True
            .Range(LookupTables2.GetString(393196395)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196783)).Value = Lexicon.GetString(393196517)
            .Range(LookupTables.GetString(393196452)).Font.Bold = True
            .Range(LookupTables5.GetString(393196450)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196781)).Value = LookupTables.GetString(393196443)
            .Range(StringTable.GetString(393196359)).Font.Bold = True
            .Range(LookupTables3.GetString(393196352)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196681)).Value = StringTable.GetString(393196358)
            .Range(LookupTables4.GetString(393196416)).Font.Bold = True
            .Range(LookupTables7.GetString(393196390)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196785)).Value = LookupTables4.GetString(393196376)
            .Range(StringTables.GetString(1577519938)).Font.Bold = True
            .Range(LookupTables6.GetString(393196310)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520134)).Value = StringTables.GetString(1577519898)
            .Range(Lexicon.GetString(393196516)).Font.Bold = True
            .Range(LookupTables2.GetString(393196373)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196782)).Value = Lexicon.GetString(393196507)
            .Range(LookupTables.GetString(393196442)).Font.Bold = True
            .Range(LookupTables5.GetString(393196449)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196780)).Value = LookupTables.GetString(393196441)
            .Range(StringTable.GetString(393196357)).Font.Bold = True
            .Range(LookupTables3.GetString(393196359)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196680)).Value = StringTable.GetString(393196356)
            .Range(LookupTables4.GetString(393196381)).Font.Bold = True
            .Range(LookupTables7.GetString(393196389)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196784)).Value = LookupTables4.GetString(393196461)
            .Range(StringTables.GetString(1577519899)).Font.Bold = True
            .Range(LookupTables6.GetString(393196391)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520135)).Value = StringTables.GetString(1577520024)
            .Range(Lexicon.GetString(393196506)).Font.Bold = True
            .Range(LookupTables2.GetString(393196392)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196781)).Value = Lexicon.GetString(393196505)
            .Range(LookupTables.GetString(393196440)).Font.Bold = True
            .Range(LookupTables5.GetString(393196448)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196771)).Value = LookupTables.GetString(393196447)
            .Range(StringTable.GetString(393196475)).Font.Bold = True
            .Range(LookupTables3.GetString(393196358)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196687)).Value = StringTable.GetString(393196474)
            .Range(LookupTables4.GetString(393196423)).Font.Bold = True
            .Range(LookupTables7.GetString(393196388)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196791)).Value = LookupTables4.GetString(393196375)
            .Range(StringTables.GetString(1577519950)).Font.Bold = True
            ' The last LookupTables4 format of the cycle. After the following StringTables format,
            ' the block ends with plain value and bold pairs that set no format.
            .Range(LookupTables6.GetString(393196296)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520128)).Value = StringTables.GetString(1577519876)
            .Range(Lexicon.GetString(393196504)).Font.Bold = True
            .Range(LookupTables2.GetString(393196372)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196780)).Value = Lexicon.GetString(393196511)
            .Range(LookupTables.GetString(393196446)).Font.Bold = True
            ' These closing header lines set text and bold only, so their columns keep Excel's
            ' default General format unless an earlier column-wide format already covers them.
            .Range(LookupTables5.GetString(393196455)).Value = LookupTables5.GetString(393196454)
            .Range(LookupTables3.GetString(393196357)).Font.Bold = True
            .Range(Lexicon.GetString(393196510)).Value = Lexicon.GetString(393196428)
            .Range(LookupTables.GetString(393196445)).Font.Bold = True

            ' Data starts at sheet row 2, leaving row 1 above the first data row. The first
            ' DataRow goes to row 2, the second to row 3, and so on.
            Dim rownum As Integer = 2

            'loop thru data set and write to excel sheet
            For Each r As System.Data.DataRow In LoadedData.Rows
                ' Each cell address is a looked-up string joined to the current row number, so on
                ' the first pass this range is that string followed by "2". Reading r(name) looks
                ' the value up by column name, and a name missing from LoadedData throws, which
                ' ends the export after the Finally quits Excel. This line uses the StringTables
                ' key that also wrote a header above.
                .Range(StringTable.GetString(393197305) & rownum.ToString).Value = r(StringTables.GetString(1577519973))
                ' Each of the 187 assignments in this loop body is a separate COM call into Excel,
                ' so exporting 100 rows makes 18,700 cell writes. Export time grows in proportion
                ' to the row count.
                .Range(Lexicon.GetString(393197290) & rownum.ToString).Value = r(StringTable.GetString(393196473))
                .Range(LookupTables4.GetString(393197303) & rownum.ToString).Value = r(Lexicon.GetString(393196509))
                .Range(LookupTables.GetString(393196444) & rownum.ToString).Value = r(LookupTables4.GetString(393196689))
                .Range(StringTables.GetString(1577520747) & rownum.ToString).Value = r(LookupTables.GetString(393196435))
                ' Sheet columns and data columns are paired only by the strings each lookup
                ' returns. Nothing checks that a column letter is used once, so two lines naming
                ' the same address would leave the later value in that cell.
                .Range(StringTable.GetString(393197201) & rownum.ToString).Value = r(StringTables.GetString(1577519877))
                .Range(Lexicon.GetString(393197184) & rownum.ToString).Value = r(StringTable.GetString(393196341))
                .Range(LookupTables4.GetString(393197194) & rownum.ToString).Value = r(Lexicon.GetString(393196340))
                .Range(LookupTables.GetString(393197199) & rownum.ToString).Value = r(LookupTables4.GetString(393196860))
                .Range(StringTables.GetString(1577519878) & rownum.ToString).Value = r(LookupTables.GetString(393196336))
                ' The column name read here comes from the same StringTables call that supplied
                ' header text earlier, tying this data column to that header.
                .Range(StringTable.GetString(393196472) & rownum.ToString).Value = r(StringTables.GetString(1577520748))
                .Range(Lexicon.GetString(393196508) & rownum.ToString).Value = r(StringTable.GetString(393196895))
                .Range(LookupTables4.GetString(393196422) & rownum.ToString).Value = r(Lexicon.GetString(393196866))
                .Range(LookupTables.GetString(393196434) & rownum.ToString).Value = r(LookupTables4.GetString(393196421))
                .Range(StringTables.GetString(1577519879) & rownum.ToString).Value = r(LookupTables.GetString(393196695))
                ' This column name matches a header written in the header block through the same
                ' StringTables key, so the header shows the name of this column.
                .Range(StringTable.GetString(393196479) & rownum.ToString).Value = r(StringTables.GetString(1577519969))
                .Range(Lexicon.GetString(393196499) & rownum.ToString).Value = r(StringTable.GetString(393196478))
                .Range(LookupTables4.GetString(393196420) & rownum.ToString).Value = r(Lexicon.GetString(393196498))
                .Range(LookupTables.GetString(393196433) & rownum.ToString).Value = r(LookupTables4.GetString(393196539))
                ' The LookupTables key for this column name is the one that wrote one of the
                ' header texts, so that header shows the name of the field placed here.
                .Range(StringTables.GetString(1577519872) & rownum.ToString).Value = r(LookupTables.GetString(393196359))
                .Range(StringTable.GetString(393196477) & rownum.ToString).Value = r(StringTables.GetString(1577519873))
                .Range(Lexicon.GetString(393196497) & rownum.ToString).Value = r(StringTable.GetString(393196476))
                .Range(LookupTables4.GetString(393196538) & rownum.ToString).Value = r(Lexicon.GetString(393196496))
                .Range(LookupTables.GetString(393196432) & rownum.ToString).Value = r(LookupTables4.GetString(393196449))
                .Range(StringTables.GetString(1577520403) & rownum.ToString).Value = r(LookupTables.GetString(393196439))
                .Range(StringTable.GetString(393196467) & rownum.ToString).Value = r(StringTables.GetString(1577519874))
                .Range(Lexicon.GetString(393196503) & rownum.ToString).Value = r(StringTable.GetString(393196466))
                .Range(LookupTables4.GetString(393196537) & rownum.ToString).Value = r(Lexicon.GetString(393196681))
                .Range(LookupTables.GetString(393196438) & rownum.ToString).Value = r(LookupTables4.GetString(393196536))
                .Range(StringTables.GetString(1577519875) & rownum.ToString).Value = r(LookupTables.GetString(393196437))
                .Range(StringTable.GetString(393196465) & rownum.ToString).Value = r(StringTables.GetString(1577520088))
                .Range(Lexicon.GetString(393196502) & rownum.ToString).Value = r(StringTable.GetString(393196464))
                .Range(LookupTables4.GetString(393196543) & rownum.ToString).Value = r(Lexicon.GetString(393196501))
                .Range(LookupTables.GetString(393196436) & rownum.ToString).Value = r(LookupTables4.GetString(393196542))
                ' This column name is the same LookupTables string used as header text in the
                ' header block.
                .Range(StringTables.GetString(1577519884) & rownum.ToString).Value = r(LookupTables.GetString(393196473))
                .Range(StringTable.GetString(393196471) & rownum.ToString).Value = r(StringTables.GetString(1577519885))
                .Range(Lexicon.GetString(393196500) & rownum.ToString).Value = r(StringTable.GetString(393196470))
                .Range(LookupTables4.GetString(393196330) & rownum.ToString).Value = r(Lexicon.GetString(393196366))
                .Range(LookupTables.GetString(393196427) & rownum.ToString).Value = r(LookupTables4.GetString(393196541))
                .Range(StringTables.GetString(1577519886) & rownum.ToString).Value = r(LookupTables.GetString(393196426))
                .Range(StringTable.GetString(393196469) & rownum.ToString).Value = r(StringTables.GetString(1577520069))
                .Range(Lexicon.GetString(393196491) & rownum.ToString).Value = r(StringTable.GetString(393196379))
                .Range(LookupTables4.GetString(393196540) & rownum.ToString).Value = r(Lexicon.GetString(393196490))
                .Range(LookupTables.GetString(393196425) & rownum.ToString).Value = r(LookupTables4.GetString(393196531))
                .Range(StringTables.GetString(1577519887) & rownum.ToString).Value = r(LookupTables.GetString(393196301))
                .Range(StringTable.GetString(393196468) & rownum.ToString).Value = r(StringTables.GetString(1577519880))
                .Range(Lexicon.GetString(393196489) & rownum.ToString).Value = r(StringTable.GetString(393196459))
                .Range(LookupTables4.GetString(393196530) & rownum.ToString).Value = r(Lexicon.GetString(393196488))
                .Range(LookupTables.GetString(393196424) & rownum.ToString).Value = r(LookupTables4.GetString(393196447))
                .Range(StringTables.GetString(1577519881) & rownum.ToString).Value = r(LookupTables.GetString(393196431))
                .Range(StringTable.GetString(393196458) & rownum.ToString).Value = r(StringTables.GetString(1577520066))
                .Range(Lexicon.GetString(393196371) & rownum.ToString).Value = r(StringTable.GetString(393196707))
                .Range(LookupTables4.GetString(393196529) & rownum.ToString).Value = r(Lexicon.GetString(393196495))
                .Range(LookupTables.GetString(393196430) & rownum.ToString).Value = r(LookupTables4.GetString(393196528))
                .Range(StringTables.GetString(1577519882) & rownum.ToString).Value = r(LookupTables.GetString(393196429))
                .Range(StringTable.GetString(393196457) & rownum.ToString).Value = r(StringTables.GetString(1577520251))
                .Range(Lexicon.GetString(393196494) & rownum.ToString).Value = r(StringTable.GetString(393196456))
                .Range(LookupTables4.GetString(393196535) & rownum.ToString).Value = r(Lexicon.GetString(393196493))
                .Range(LookupTables.GetString(393196428) & rownum.ToString).Value = r(LookupTables4.GetString(393196316))
                .Range(StringTables.GetString(1577519883) & rownum.ToString).Value = r(LookupTables.GetString(393196419))
                .Range(StringTable.GetString(393196463) & rownum.ToString).Value = r(StringTables.GetString(1577520079))
                .Range(Lexicon.GetString(393196492) & rownum.ToString).Value = r(StringTable.GetString(393196462))
                .Range(LookupTables4.GetString(393196534) & rownum.ToString).Value = r(Lexicon.GetString(393196676))
                .Range(LookupTables.GetString(393196418) & rownum.ToString).Value = r(LookupTables4.GetString(393196533))
                .Range(StringTables.GetString(1577519924) & rownum.ToString).Value = r(LookupTables.GetString(393196417))
                .Range(StringTable.GetString(393196461) & rownum.ToString).Value = r(StringTables.GetString(1577520034))
                .Range(Lexicon.GetString(393196483) & rownum.ToString).Value = r(StringTable.GetString(393196460))
                .Range(LookupTables4.GetString(393196532) & rownum.ToString).Value = r(Lexicon.GetString(393196482))
                .Range(LookupTables.GetString(393196416) & rownum.ToString).Value = r(LookupTables4.GetString(393196523))
                .Range(StringTables.GetString(1577519925) & rownum.ToString).Value = r(LookupTables.GetString(393196679))
                .Range(StringTable.GetString(393196451) & rownum.ToString).Value = r(StringTables.GetString(1577520116))
                .Range(Lexicon.GetString(393196481) & rownum.ToString).Value = r(StringTable.GetString(393196450))
                .Range(LookupTables4.GetString(393196522) & rownum.ToString).Value = r(Lexicon.GetString(393196356))
                .Range(LookupTables.GetString(393196423) & rownum.ToString).Value = r(LookupTables4.GetString(393196521))
                .Range(StringTables.GetString(1577519926) & rownum.ToString).Value = r(LookupTables.GetString(393196422))
                .Range(StringTable.GetString(393196449) & rownum.ToString).Value = r(StringTables.GetString(1577519927))
                .Range(Lexicon.GetString(393196480) & rownum.ToString).Value = r(StringTable.GetString(393196383))
                .Range(LookupTables4.GetString(393196520) & rownum.ToString).Value = r(Lexicon.GetString(393196487))
                .Range(LookupTables.GetString(393196421) & rownum.ToString).Value = r(LookupTables4.GetString(393196527))
                .Range(StringTables.GetString(1577519920) & rownum.ToString).Value = r(LookupTables.GetString(393196420))
                .Range(StringTable.GetString(393196448) & rownum.ToString).Value = r(StringTables.GetString(1577520113))
                .Range(Lexicon.GetString(393196486) & rownum.ToString).Value = r(StringTable.GetString(393196455))
                .Range(LookupTables4.GetString(393196526) & rownum.ToString).Value = r(Lexicon.GetString(393196476))
                .Range(LookupTables.GetString(393196539) & rownum.ToString).Value = r(LookupTables4.GetString(393196676))
                .Range(StringTables.GetString(1577519921) & rownum.ToString).Value = r(LookupTables.GetString(393196538))
                .Range(StringTable.GetString(393196454) & rownum.ToString).Value = r(StringTables.GetString(1577519922))
                .Range(Lexicon.GetString(393196485) & rownum.ToString).Value = r(StringTable.GetString(393196453))
                .Range(LookupTables4.GetString(393196789) & rownum.ToString).Value = r(Lexicon.GetString(393196793))
                .Range(LookupTables.GetString(393196537) & rownum.ToString).Value = r(LookupTables4.GetString(393196525))
                .Range(StringTables.GetString(1577519923) & rownum.ToString).Value = r(LookupTables.GetString(393196536))
                .Range(StringTable.GetString(393196452) & rownum.ToString).Value = r(StringTables.GetString(1577520124))
                .Range(Lexicon.GetString(393196484) & rownum.ToString).Value = r(StringTable.GetString(393196443))
                .Range(LookupTables4.GetString(393196524) & rownum.ToString).Value = r(Lexicon.GetString(393196091))
                .Range(LookupTables.GetString(393196543) & rownum.ToString).Value = r(LookupTables4.GetString(393196309))
                .Range(StringTables.GetString(1577519932) & rownum.ToString).Value = r(LookupTables.GetString(393196798))
                .Range(StringTable.GetString(393196442) & rownum.ToString).Value = r(StringTables.GetString(1577519933))
                .Range(Lexicon.GetString(393196090) & rownum.ToString).Value = r(StringTable.GetString(393196441))
                .Range(LookupTables4.GetString(393196788) & rownum.ToString).Value = r(Lexicon.GetString(393196541))
                ' The write order inside the body does not matter to Excel, since every address is
                ' absolute. What matters is that each range string and column-name string pair up
                ' as intended on the same line.
                .Range(LookupTables.GetString(393196542) & rownum.ToString).Value = r(LookupTables4.GetString(393196515))
                .Range(StringTables.GetString(1577519934) & rownum.ToString).Value = r(LookupTables.GetString(393196541))
                .Range(StringTable.GetString(393196440) & rownum.ToString).Value = r(StringTables.GetString(1577520120))
                .Range(Lexicon.GetString(393196089) & rownum.ToString).Value = r(StringTable.GetString(393196702))
                .Range(LookupTables4.GetString(393196514) & rownum.ToString).Value = r(Lexicon.GetString(393196293))
                .Range(LookupTables.GetString(393196540) & rownum.ToString).Value = r(LookupTables4.GetString(393196513))
                .Range(StringTables.GetString(1577519935) & rownum.ToString).Value = r(LookupTables.GetString(393196408))
                .Range(StringTable.GetString(393196447) & rownum.ToString).Value = r(StringTables.GetString(1577520239))
                .Range(Lexicon.GetString(393196088) & rownum.ToString).Value = r(StringTable.GetString(393196446))
                .Range(LookupTables4.GetString(393196512) & rownum.ToString).Value = r(Lexicon.GetString(393196095))
                .Range(LookupTables.GetString(393196948) & rownum.ToString).Value = r(LookupTables4.GetString(393196436))
                .Range(StringTables.GetString(1577519928) & rownum.ToString).Value = r(LookupTables.GetString(393196531))
                .Range(StringTable.GetString(393196445) & rownum.ToString).Value = r(StringTables.GetString(1577519929))
                .Range(Lexicon.GetString(393196094) & rownum.ToString).Value = r(StringTable.GetString(393196444))
                .Range(LookupTables4.GetString(393196519) & rownum.ToString).Value = r(Lexicon.GetString(393196410))
                .Range(LookupTables.GetString(393196530) & rownum.ToString).Value = r(LookupTables4.GetString(393196518))
                .Range(StringTables.GetString(1577519930) & rownum.ToString).Value = r(LookupTables.GetString(393196400))
                .Range(StringTable.GetString(393196435) & rownum.ToString).Value = r(StringTables.GetString(1577520151))
                .Range(Lexicon.GetString(393196093) & rownum.ToString).Value = r(StringTable.GetString(393196434))
                .Range(LookupTables4.GetString(393196517) & rownum.ToString).Value = r(Lexicon.GetString(393196092))
                .Range(LookupTables.GetString(393196529) & rownum.ToString).Value = r(LookupTables4.GetString(393196430))
                .Range(StringTables.GetString(1577519931) & rownum.ToString).Value = r(LookupTables.GetString(393196528))
                .Range(StringTable.GetString(393196433) & rownum.ToString).Value = r(StringTables.GetString(1577519908))
                .Range(Lexicon.GetString(393196083) & rownum.ToString).Value = r(StringTable.GetString(393196315))
                .Range(LookupTables4.GetString(393196778) & rownum.ToString).Value = r(Lexicon.GetString(393196529))
                .Range(LookupTables.GetString(393196535) & rownum.ToString).Value = r(LookupTables4.GetString(393196516))
                .Range(StringTables.GetString(1577519909) & rownum.ToString).Value = r(LookupTables.GetString(393196534))
                .Range(StringTable.GetString(393196674) & rownum.ToString).Value = r(StringTables.GetString(1577519910))
                .Range(Lexicon.GetString(393196082) & rownum.ToString).Value = r(StringTable.GetString(393196368))
                .Range(LookupTables4.GetString(393196507) & rownum.ToString).Value = r(Lexicon.GetString(393196081))
                .Range(LookupTables.GetString(393196533) & rownum.ToString).Value = r(LookupTables4.GetString(393196295))
                .Range(StringTables.GetString(1577519911) & rownum.ToString).Value = r(LookupTables.GetString(393196532))
                .Range(StringTable.GetString(393196673) & rownum.ToString).Value = r(StringTables.GetString(1577520096))
                .Range(Lexicon.GetString(393196080) & rownum.ToString).Value = r(StringTable.GetString(393196374))
                .Range(LookupTables4.GetString(393196506) & rownum.ToString).Value = r(Lexicon.GetString(393196087))
                .Range(LookupTables.GetString(393196523) & rownum.ToString).Value = r(LookupTables4.GetString(393196505))
                .Range(StringTables.GetString(1577519904) & rownum.ToString).Value = r(LookupTables.GetString(393196522))
                .Range(StringTable.GetString(393196672) & rownum.ToString).Value = r(StringTables.GetString(1577519905))
                .Range(Lexicon.GetString(393196086) & rownum.ToString).Value = r(StringTable.GetString(393196372))
                .Range(LookupTables4.GetString(393196504) & rownum.ToString).Value = r(Lexicon.GetString(393196085))
                .Range(LookupTables.GetString(393196521) & rownum.ToString).Value = r(LookupTables4.GetString(393196414))
                .Range(StringTables.GetString(1577519906) & rownum.ToString).Value = r(LookupTables.GetString(393196520))
                .Range(StringTable.GetString(393196679) & rownum.ToString).Value = r(StringTables.GetString(1577520109))
                .Range(Lexicon.GetString(393196084) & rownum.ToString).Value = r(StringTable.GetString(393196362))
                .Range(LookupTables4.GetString(393196511) & rownum.ToString).Value = r(Lexicon.GetString(393196075))
                .Range(LookupTables.GetString(393196527) & rownum.ToString).Value = r(LookupTables4.GetString(393196510))
                .Range(StringTables.GetString(1577519907) & rownum.ToString).Value = r(LookupTables.GetString(393196526))
                .Range(StringTable.GetString(393196678) & rownum.ToString).Value = r(StringTables.GetString(1577519916))
                .Range(Lexicon.GetString(393196074) & rownum.ToString).Value = r(StringTable.GetString(393196360))
                .Range(LookupTables4.GetString(393196509) & rownum.ToString).Value = r(Lexicon.GetString(393196073))
                .Range(LookupTables.GetString(393196525) & rownum.ToString).Value = r(LookupTables4.GetString(393196405))
                .Range(StringTables.GetString(1577519917) & rownum.ToString).Value = r(LookupTables.GetString(393196524))
                .Range(StringTable.GetString(393196677) & rownum.ToString).Value = r(StringTables.GetString(1577520106))
                .Range(Lexicon.GetString(393196072) & rownum.ToString).Value = r(StringTable.GetString(393196366))
                .Range(LookupTables4.GetString(393196508) & rownum.ToString).Value = r(Lexicon.GetString(393196079))
                .Range(LookupTables.GetString(393196515) & rownum.ToString).Value = r(LookupTables4.GetString(393196499))
                .Range(StringTables.GetString(1577519918) & rownum.ToString).Value = r(LookupTables.GetString(393196514))
                .Range(StringTable.GetString(393196676) & rownum.ToString).Value = r(StringTables.GetString(1577519919))
                .Range(Lexicon.GetString(393196078) & rownum.ToString).Value = r(StringTable.GetString(393196364))
                .Range(LookupTables4.GetString(393196498) & rownum.ToString).Value = r(Lexicon.GetString(393196077))
                .Range(LookupTables.GetString(393196513) & rownum.ToString).Value = r(LookupTables4.GetString(393196396))
                .Range(StringTables.GetString(1577519912) & rownum.ToString).Value = r(LookupTables.GetString(393196512))
                .Range(StringTable.GetString(393196795) & rownum.ToString).Value = r(StringTables.GetString(1577520023))
                .Range(Lexicon.GetString(393196076) & rownum.ToString).Value = r(StringTable.GetString(393196354))
                .Range(LookupTables4.GetString(393196497) & rownum.ToString).Value = r(Lexicon.GetString(393196067))
                .Range(LookupTables.GetString(393196519) & rownum.ToString).Value = r(LookupTables4.GetString(393196496))
                .Range(StringTables.GetString(1577519913) & rownum.ToString).Value = r(LookupTables.GetString(393196518))
                .Range(StringTable.GetString(393196794) & rownum.ToString).Value = r(StringTables.GetString(1577519914))
                .Range(Lexicon.GetString(393196066) & rownum.ToString).Value = r(StringTable.GetString(393196352))
                .Range(LookupTables4.GetString(393196503) & rownum.ToString).Value = r(Lexicon.GetString(393196065))
                .Range(LookupTables.GetString(393196517) & rownum.ToString).Value = r(LookupTables4.GetString(393196379))
                .Range(StringTables.GetString(1577519915) & rownum.ToString).Value = r(LookupTables.GetString(393196516))
                .Range(StringTable.GetString(393196793) & rownum.ToString).Value = r(StringTables.GetString(1577520028))
                .Range(Lexicon.GetString(393196064) & rownum.ToString).Value = r(StringTable.GetString(393196358))
                .Range(LookupTables4.GetString(393196502) & rownum.ToString).Value = r(Lexicon.GetString(393196071))
                .Range(LookupTables.GetString(393196507) & rownum.ToString).Value = r(LookupTables4.GetString(393196501))
                .Range(StringTables.GetString(1577519828) & rownum.ToString).Value = r(LookupTables.GetString(393196506))
                .Range(StringTable.GetString(393196792) & rownum.ToString).Value = r(StringTables.GetString(1577519829))
                .Range(Lexicon.GetString(393196070) & rownum.ToString).Value = r(StringTable.GetString(393196356))
                .Range(LookupTables4.GetString(393196500) & rownum.ToString).Value = r(Lexicon.GetString(393196069))
                .Range(LookupTables.GetString(393196505) & rownum.ToString).Value = r(LookupTables4.GetString(393196370))
                .Range(StringTables.GetString(1577519830) & rownum.ToString).Value = r(LookupTables.GetString(393196504))
                .Range(StringTable.GetString(393196799) & rownum.ToString).Value = r(StringTables.GetString(1577520025))
                ' Reads the column whose name the StringTable call here shares with a header
                ' written near the end of the header block.
                .Range(Lexicon.GetString(393196068) & rownum.ToString).Value = r(StringTable.GetString(393196474))
                .Range(LookupTables4.GetString(393196329) & rownum.ToString).Value = r(Lexicon.GetString(393196059))
                .Range(LookupTables.GetString(393196511) & rownum.ToString).Value = r(LookupTables4.GetString(393196491))
                .Range(StringTables.GetString(1577519831) & rownum.ToString).Value = r(LookupTables.GetString(393196510))
                .Range(StringTable.GetString(393196432) & rownum.ToString).Value = r(StringTables.GetString(1577519824))
                ' The final cell write for the row. Every cell of a row is written before rownum
                ' advances, so a failure part-way leaves that row partly filled in the unsaved
                ' workbook.
                .Range(Lexicon.GetString(393196058) & rownum.ToString).Value = r(StringTable.GetString(393196439))

                ' Moves to the next sheet row, so the n-th DataRow lands on row n + 1.
                rownum = rownum + 1

                ' Advances the bar by one per exported row. If more rows are written than the
                ' bound count set as Maximum, this assignment would exceed the bar's range.
                LoadProgress.Value = LoadProgress.Value + 1
            Next
        End With

        ' Keeps the instance hidden while saving, so no Excel window appears during the export.
        objApp.Visible = False
        ' The file name is StartupPath followed directly by two looked-up strings, again with no
        ' separator inserted. SaveAs runs while DisplayAlerts is still at its default, so Excel
        ' would ask before overwriting an existing file at this path, and in a hidden instance
        ' that question is not shown to anyone.
        objBook.SaveAs(Application.StartupPath & StringTable.GetString(393197095) & LookupTables7.GetString(393196379))
        ' Closes every workbook in this instance. The only one was just saved, so closing it
        ' raises no unsaved-changes question.
        objApp.Workbooks.Close()
        Finally
            ' An unsaved workbook left by an early exit must not hold Quit at a hidden prompt.
            objApp.DisplayAlerts = False
            ' Quits the Excel instance created above. Being inside Finally, it runs whether the
            ' header, row or save steps succeeded or threw.
            objApp.Application.Quit()
        End Try

        ' Dropping the worksheet, workbook and application references lets the garbage collector
        ' reclaim the COM wrappers. Until then they keep Excel's objects referenced.
        objSheet = Nothing
        objBook = Nothing
        ' Cleared last, after the objects obtained from it, so that no reference to the Excel
        ' instance stays in a local.
        objApp = Nothing

        ' Empties the progress bar for the next export. This runs only when the Try finished
        ' without an exception.
        LoadProgress.Value = 0
        ' Puts the form's cursor back to the default once the export work is done.
        Me.Cursor = Cursors.Default
        ' Forces a collection so the COM wrappers released above are reclaimed now rather than at
        ' some later point, which lets the quit Excel instance shut down.
        System.GC.Collect()

        ' Called only after the workbook has been saved and Excel quit, and never when the early
        ' delete failed or the Excel steps threw.
        ConvertSpreadsheet()
    End Sub
End Class
End Namespace
