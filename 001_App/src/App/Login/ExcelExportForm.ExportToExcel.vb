' Exports the rows of CsvImportForm.LoadedTable into a new Excel workbook through Office COM
' interop and saves it in the application's startup folder. The single method first deletes
' earlier output files and writes a fixed multi-line text file built only from lookup strings. It
' then starts Excel, lays out header cells, fonts and column number formats, and fills one
' worksheet row per data row. The Text of the ChoiceBox controls on App.Forms2.MainForm decides
' which table column feeds each sheet column. Fixed per-export values come from SessionState
' inputs and from a receipt counter seeded from FileNumberForm. CopyFilesAndLaunch is called only
' after the workbook is saved and Excel has quit; each handled failure hides the form and returns
' before that call.
Imports Microsoft.Office.Interop
Imports System.diagnostics.process
Imports System.IO
Imports System.Text
Imports System.Data
Imports App.Forms2
Imports App.Lookup
Imports Messages

Namespace App.Login
Partial Public NotInheritable Class ExcelExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CsvImportForm.LoadedTable must be set before this is called, because the first statement
    ''' reads it through the form's BindingContext. The mapping boxes on MainForm and the
    ''' SessionState inputs are read as they stand at call time. Exceptions raised outside the
    ''' guarded sections are not caught in this method and reach the caller. Those sections include
    ''' writing the text file, laying out the headers and saving the workbook.
    ''' </summary>
    Private Sub ExportToExcel()
        Dim rec_count As Integer
        ' Me.BindingContext hands back the currency manager this form uses for the table, and its
        ' Count is the number of rows that manager exposes through the table's default view. That
        ' count becomes the progress bar's Maximum, so one step per exported row brings the bar to
        ' its end. For example, 3 rows give Maximum 3, and the bar reads 3 after the third pass of
        ' the loop. An empty table gives Maximum 0, and the bar never moves.
        rec_count = Me.BindingContext(CsvImportForm.LoadedTable).Count
        Me.ProgressBar.Maximum = rec_count
        ' The bar starts empty for this export. The row loop adds exactly one per row, so the
        ' bar's position is never computed from the sheet row number and does not depend on the
        ' row offset used for the sheet.
        Me.ProgressBar.Value = 0
        ' The path is the startup folder joined directly to a looked-up string with no separator
        ' added here. The lookup must therefore carry its own leading separator for the result to
        ' point inside that folder. The same rule holds for every other path built this way in the
        ' method.
        Dim strfilename As String = Application.StartupPath & Lexicon.GetString(393196728)
        Dim FileExists As Boolean 'Used to see if file exists

        ' Only the existence of this path decides whether the delete below runs. The delete builds
        ' its target from a separate lookup in the same way, and that target is the same
        ' expression used by SaveAs at the end of the method. When this branch runs, the file the
        ' workbook is later saved to is removed first.
        FileExists = File.Exists(strfilename)
        If FileExists = True Then
            Try
                ' FileSystem.Kill removes every file that matches the given pattern. It raises an
                ' error when nothing matches or when the delete itself fails, for example because
                ' another process has the file open. Any such error lands in the Catch below, and
                ' the export stops before any new file is produced.
                Microsoft.VisualBasic.FileSystem.Kill(Application.StartupPath & LookupTables7.GetString(393196642))
            Catch ex As Exception
                ' Hiding comes before the message box, so the export form is already off screen
                ' while the error text is shown. Exit Sub then leaves the form hidden and skips
                ' every later step, including writing the text file, starting Excel and calling
                ' CopyFilesAndLaunch.
                Me.Hide()
                Dim result As Integer = MsgBox(ex.Message.ToString())
                Exit Sub
            End Try

        End If
        ' This second output file is handled like the first. The existence check and the delete
        ' each build their path from their own lookup joined to the startup folder, and neither
        ' path is used again later in the method.
        Dim strfilename1 As String = Application.StartupPath & LookupTables4.GetString(393196729)
        Dim FileExists1 As Boolean 'Used to see if file exists

        FileExists1 = File.Exists(strfilename1)
        If FileExists1 = True Then
            Try
                ' A failure here ends the export in the same way as above. If the first delete
                ' already ran, that file stays deleted, because this method never restores
                ' anything it removed.
                Microsoft.VisualBasic.FileSystem.Kill(Application.StartupPath & StringTables.GetString(1577520209))
            Catch ex As Exception
                Me.Hide()
                Dim result As Integer = MsgBox(ex.Message.ToString())
                Exit Sub
            End Try

        End If
        ' Unlike the first two files, this one path is used for the check, for the delete and for
        ' the StreamWriter below. The text file therefore never keeps content from an earlier run:
        ' it is removed here when present, and opening the writer would truncate it anyway.
        Dim strfilename2 As String = Application.StartupPath & LookupTables3.GetString(393196645)
        Dim FileExists2 As Boolean
        FileExists2 = File.Exists(strfilename2)
        If FileExists2 = True Then
            Try
                ' The delete targets the exact path just checked, so the expected failures are IO
                ' or permission errors, such as the file being held open by another program. Such
                ' an error is reported, and the method returns before the text file is written.
                Microsoft.VisualBasic.FileSystem.Kill(strfilename2)
            Catch ex As Exception
                Me.Hide()
                Dim result As Integer = MsgBox(ex.Message.ToString())
                Exit Sub
            End Try

        End If

        ' The first four lines of the text file are read into locals and written in this order.
        ' The rest of the file is written directly from lookups, without locals. No data from the
        ' loaded table or from the form's inputs goes into this file, so its content depends only
        ' on the lookup tables and is identical on every export.
        Dim s1 As String = LookupTables6.GetString(393196546)
        Dim s2 As String = StringTables.GetString(1577520210)
        Dim s3 As String = LookupTables5.GetString(393196654)
        Dim s4 As String = LookupTables.GetString(393196735)
        ' The StreamWriter constructor that takes a path creates the file, or truncates it if it
        ' exists, and writes UTF-8 text. Nothing around the writer catches exceptions, so a
        ' failure while opening or writing goes to the caller. In that case the later Excel steps
        ' never run.
        Dim objWriter As New System.IO.StreamWriter(strfilename2)
        ' WriteLine appends the platform newline after each string. Each lookup therefore becomes
        ' one line of the file, or more if the string itself contains line breaks, and the line
        ' order in the file is exactly the order of these calls.
        objWriter.WriteLine(s1)
        objWriter.WriteLine(s2)
        objWriter.WriteLine(s3)
        objWriter.WriteLine(s4)
        ' From here on, the lines come from five lookup sources in a repeating cycle:
        ' LookupTables4, StringTables, Lexicon, LookupTables and StringTable. The ids change from
        ' one round to the next. Moving, adding or removing a call shifts every later line of the
        ' file, so any consumer that reads it by position sees the change.
        objWriter.WriteLine(LookupTables4.GetString(393196728))
        objWriter.WriteLine(StringTables.GetString(1577520211))
        objWriter.WriteLine(Lexicon.GetString(393196735))
        objWriter.WriteLine(LookupTables.GetString(393196734))
        objWriter.WriteLine(StringTable.GetString(393196637))
        objWriter.WriteLine(LookupTables4.GetString(393196735))
        objWriter.WriteLine(StringTables.GetString(1577520220))
        objWriter.WriteLine(Lexicon.GetString(393196734))
        objWriter.WriteLine(LookupTables.GetString(393196733))
        objWriter.WriteLine(StringTable.GetString(393196636))
        objWriter.WriteLine(LookupTables4.GetString(393196734))
        objWriter.WriteLine(StringTables.GetString(1577520221))
        objWriter.WriteLine(Lexicon.GetString(393196733))
        objWriter.WriteLine(LookupTables.GetString(393196732))
        objWriter.WriteLine(StringTable.GetString(393196627))
        objWriter.WriteLine(LookupTables4.GetString(393196733))
        objWriter.WriteLine(StringTables.GetString(1577520222))
        objWriter.WriteLine(Lexicon.GetString(393196732))
        objWriter.WriteLine(LookupTables.GetString(393196723))
        objWriter.WriteLine(StringTable.GetString(393196626))
        objWriter.WriteLine(LookupTables4.GetString(393196732))
        objWriter.WriteLine(StringTables.GetString(1577520223))
        objWriter.WriteLine(Lexicon.GetString(393196723))
        objWriter.WriteLine(LookupTables.GetString(393196722))
        objWriter.WriteLine(StringTable.GetString(393196625))
        objWriter.WriteLine(LookupTables4.GetString(393196723))
        objWriter.WriteLine(StringTables.GetString(1577520216))
        objWriter.WriteLine(Lexicon.GetString(393196722))
        objWriter.WriteLine(LookupTables.GetString(393196721))
        objWriter.WriteLine(StringTable.GetString(393196624))
        objWriter.WriteLine(LookupTables4.GetString(393196722))
        objWriter.WriteLine(StringTables.GetString(1577520217))
        objWriter.WriteLine(Lexicon.GetString(393196721))
        objWriter.WriteLine(LookupTables.GetString(393196720))
        objWriter.WriteLine(StringTable.GetString(393196631))
        objWriter.WriteLine(LookupTables4.GetString(393196721))
        objWriter.WriteLine(StringTables.GetString(1577520218))
        objWriter.WriteLine(Lexicon.GetString(393196720))
        objWriter.WriteLine(LookupTables.GetString(393196727))
        objWriter.WriteLine(StringTable.GetString(393196630))
        objWriter.WriteLine(LookupTables4.GetString(393196720))
        objWriter.WriteLine(StringTables.GetString(1577520219))
        objWriter.WriteLine(Lexicon.GetString(393196727))
        objWriter.WriteLine(LookupTables.GetString(393196726))
        objWriter.WriteLine(StringTable.GetString(393196629))
        objWriter.WriteLine(LookupTables4.GetString(393196727))
        objWriter.WriteLine(StringTables.GetString(1577520196))
        objWriter.WriteLine(Lexicon.GetString(393196726))
        objWriter.WriteLine(LookupTables.GetString(393196725))
        objWriter.WriteLine(StringTable.GetString(393196628))
        objWriter.WriteLine(LookupTables4.GetString(393196726))
        objWriter.WriteLine(StringTables.GetString(1577520197))
        objWriter.WriteLine(Lexicon.GetString(393196725))
        objWriter.WriteLine(LookupTables.GetString(393196724))
        objWriter.WriteLine(StringTable.GetString(393196619))
        objWriter.WriteLine(LookupTables4.GetString(393196725))
        objWriter.WriteLine(StringTables.GetString(1577520198))
        objWriter.WriteLine(Lexicon.GetString(393196724))
        objWriter.WriteLine(LookupTables.GetString(393196715))
        objWriter.WriteLine(StringTable.GetString(393196618))
        objWriter.WriteLine(LookupTables4.GetString(393196724))
        objWriter.WriteLine(StringTables.GetString(1577520199))
        objWriter.WriteLine(Lexicon.GetString(393196715))
        objWriter.WriteLine(LookupTables.GetString(393196714))
        objWriter.WriteLine(StringTable.GetString(393196617))
        objWriter.WriteLine(LookupTables4.GetString(393196715))
        objWriter.WriteLine(StringTables.GetString(1577520192))
        objWriter.WriteLine(Lexicon.GetString(393196714))
        objWriter.WriteLine(LookupTables.GetString(393196713))
        objWriter.WriteLine(StringTable.GetString(393196616))
        objWriter.WriteLine(LookupTables4.GetString(393196714))
        objWriter.WriteLine(StringTables.GetString(1577520193))
        objWriter.WriteLine(Lexicon.GetString(393196713))
        objWriter.WriteLine(LookupTables.GetString(393196712))
        objWriter.WriteLine(StringTable.GetString(393196623))
        objWriter.WriteLine(LookupTables4.GetString(393196713))
        objWriter.WriteLine(StringTables.GetString(1577520194))
        objWriter.WriteLine(Lexicon.GetString(393196712))
        objWriter.WriteLine(LookupTables.GetString(393196719))
        objWriter.WriteLine(StringTable.GetString(393196622))
        objWriter.WriteLine(LookupTables4.GetString(393196712))
        objWriter.WriteLine(StringTables.GetString(1577520195))
        objWriter.WriteLine(Lexicon.GetString(393196719))
        objWriter.WriteLine(LookupTables.GetString(393196718))
        objWriter.WriteLine(StringTable.GetString(393196621))
        objWriter.WriteLine(LookupTables4.GetString(393196719))
        objWriter.WriteLine(StringTables.GetString(1577520204))
        objWriter.WriteLine(Lexicon.GetString(393196718))
        objWriter.WriteLine(LookupTables.GetString(393196717))
        objWriter.WriteLine(StringTable.GetString(393196620))
        objWriter.WriteLine(LookupTables4.GetString(393196718))
        objWriter.WriteLine(StringTables.GetString(1577520205))
        objWriter.WriteLine(Lexicon.GetString(393196717))
        objWriter.WriteLine(LookupTables.GetString(393196716))
        objWriter.WriteLine(StringTable.GetString(393196611))
        objWriter.WriteLine(LookupTables4.GetString(393196717))
        objWriter.WriteLine(StringTables.GetString(1577520206))
        objWriter.WriteLine(Lexicon.GetString(393196716))
        objWriter.WriteLine(LookupTables.GetString(393196707))
        objWriter.WriteLine(StringTable.GetString(393196610))
        objWriter.WriteLine(LookupTables4.GetString(393196716))
        objWriter.WriteLine(StringTables.GetString(1577520207))
        objWriter.WriteLine(Lexicon.GetString(393196707))
        objWriter.WriteLine(LookupTables.GetString(393196706))
        objWriter.WriteLine(StringTable.GetString(393196609))
        objWriter.WriteLine(LookupTables4.GetString(393196707))
        objWriter.WriteLine(StringTables.GetString(1577520200))
        objWriter.WriteLine(Lexicon.GetString(393196706))
        objWriter.WriteLine(LookupTables.GetString(393196705))
        objWriter.WriteLine(StringTable.GetString(393196608))
        objWriter.WriteLine(LookupTables4.GetString(393196706))
        objWriter.WriteLine(StringTables.GetString(1577520201))
        objWriter.WriteLine(Lexicon.GetString(393196705))
        objWriter.WriteLine(LookupTables.GetString(393196704))
        objWriter.WriteLine(StringTable.GetString(393196615))
        objWriter.WriteLine(LookupTables4.GetString(393196705))
        objWriter.WriteLine(StringTables.GetString(1577520202))
        objWriter.WriteLine(Lexicon.GetString(393196704))
        objWriter.WriteLine(LookupTables.GetString(393196711))
        objWriter.WriteLine(StringTable.GetString(393196614))
        objWriter.WriteLine(LookupTables4.GetString(393196704))
        objWriter.WriteLine(StringTables.GetString(1577520203))
        objWriter.WriteLine(Lexicon.GetString(393196711))
        objWriter.WriteLine(LookupTables.GetString(393196710))
        objWriter.WriteLine(StringTable.GetString(393196613))
        objWriter.WriteLine(LookupTables4.GetString(393196711))
        objWriter.WriteLine(StringTables.GetString(1577520244))
        objWriter.WriteLine(Lexicon.GetString(393196710))
        objWriter.WriteLine(LookupTables.GetString(393196709))
        objWriter.WriteLine(StringTable.GetString(393196612))
        objWriter.WriteLine(LookupTables4.GetString(393196710))
        objWriter.WriteLine(StringTables.GetString(1577520245))
        objWriter.WriteLine(Lexicon.GetString(393196709))
        objWriter.WriteLine(LookupTables.GetString(393196708))
        objWriter.WriteLine(StringTable.GetString(393196731))
        objWriter.WriteLine(LookupTables4.GetString(393196709))
        objWriter.WriteLine(StringTables.GetString(1577520246))
        objWriter.WriteLine(Lexicon.GetString(393196708))
        objWriter.WriteLine(LookupTables.GetString(393196699))
        objWriter.WriteLine(StringTable.GetString(393196730))
        objWriter.WriteLine(LookupTables4.GetString(393196708))
        objWriter.WriteLine(StringTables.GetString(1577520247))
        objWriter.WriteLine(Lexicon.GetString(393196699))
        objWriter.WriteLine(LookupTables.GetString(393196698))
        objWriter.WriteLine(StringTable.GetString(393196729))
        objWriter.WriteLine(LookupTables4.GetString(393196699))
        objWriter.WriteLine(StringTables.GetString(1577520240))
        objWriter.WriteLine(Lexicon.GetString(393196698))
        objWriter.WriteLine(LookupTables.GetString(393196697))
        objWriter.WriteLine(StringTable.GetString(393196728))
        objWriter.WriteLine(LookupTables4.GetString(393196698))
        objWriter.WriteLine(StringTables.GetString(1577520241))
        objWriter.WriteLine(Lexicon.GetString(393196697))
        objWriter.WriteLine(LookupTables.GetString(393196696))
        objWriter.WriteLine(StringTable.GetString(393196735))
        objWriter.WriteLine(LookupTables4.GetString(393196697))
        objWriter.WriteLine(StringTables.GetString(1577520242))
        objWriter.WriteLine(Lexicon.GetString(393196696))
        objWriter.WriteLine(LookupTables.GetString(393196703))
        objWriter.WriteLine(StringTable.GetString(393196734))
        objWriter.WriteLine(LookupTables4.GetString(393196696))
        objWriter.WriteLine(StringTables.GetString(1577520243))
        objWriter.WriteLine(Lexicon.GetString(393196703))
        objWriter.WriteLine(LookupTables.GetString(393196702))
        objWriter.WriteLine(StringTable.GetString(393196733))
        objWriter.WriteLine(LookupTables4.GetString(393196703))
        objWriter.WriteLine(StringTables.GetString(1577520252))
        objWriter.WriteLine(Lexicon.GetString(393196702))
        objWriter.WriteLine(LookupTables.GetString(393196701))
        objWriter.WriteLine(StringTable.GetString(393196732))
        objWriter.WriteLine(LookupTables4.GetString(393196702))
        objWriter.WriteLine(StringTables.GetString(1577520253))
        objWriter.WriteLine(Lexicon.GetString(393196701))
        objWriter.WriteLine(LookupTables.GetString(393196700))
        objWriter.WriteLine(StringTable.GetString(393196723))
        objWriter.WriteLine(LookupTables4.GetString(393196701))
        objWriter.WriteLine(StringTables.GetString(1577520254))
        objWriter.WriteLine(Lexicon.GetString(393196700))
        objWriter.WriteLine(LookupTables.GetString(393196691))
        objWriter.WriteLine(StringTable.GetString(393196722))
        objWriter.WriteLine(LookupTables4.GetString(393196700))
        objWriter.WriteLine(StringTables.GetString(1577520255))
        objWriter.WriteLine(Lexicon.GetString(393196691))
        objWriter.WriteLine(LookupTables.GetString(393196690))
        objWriter.WriteLine(StringTable.GetString(393196721))
        objWriter.WriteLine(LookupTables4.GetString(393196691))
        ' The cycle ends part way through its last round, after the LookupTables4 and StringTables
        ' entries. This is the final line written before the file is closed.
        objWriter.WriteLine(StringTables.GetString(1577520248))

        ' Close flushes the buffered text to disk and releases the file handle. Until this runs,
        ' the file on disk may be incomplete. It happens before Excel is started, so the text file
        ' is complete even when Excel cannot be created and the method returns early.
        objWriter.Close()

        ' The variable is declared as Nothing so the check below can tell a failed creation apart
        ' from a working instance. The constructor is the only statement inside the Try.
        Dim objExcel As Excel.ApplicationClass = Nothing
        Try
            ' Creating Excel.ApplicationClass starts an Excel process through COM. If Excel is not
            ' installed or COM activation fails, the empty Catch swallows the exception, and
            ' objExcel is still Nothing when the check below runs.
            objExcel = New Excel.ApplicationClass
        Catch
        End Try
        ' By the time this path runs, earlier outputs have been deleted and the text file has been
        ' written. The method shows an error box whose message and caption both come from lookups,
        ' hides the form and returns without creating a workbook.
        If objExcel Is Nothing Then
            Me.Hide()
            MessageBox.Show(LookupTables7.GetString(393196641), StringTable.GetString(393196982), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Workbooks.Add creates a new workbook from Excel's default template, so the number of
        ' sheets it starts with follows the user's Excel settings. Only the first worksheet is
        ' used, and no further sheets are added or removed.
        Dim objBooks As Excel.Workbook = objExcel.Workbooks.Add()
        Dim objSheets As Excel.Sheets = objBooks.Worksheets
        ' Excel's COM collections are 1-based, so index 1 is the first worksheet of the new
        ' workbook. The Worksheets collection lists only worksheets, not chart sheets.
        Dim objSheet As Excel.Worksheet = objSheets(1)

        Dim buf As Excel.Worksheet
        ' buf and objSheet are two references to the same worksheet object. Every write below goes
        ' through buf inside the With block, and both references are cleared once the workbook has
        ' been handled.
        buf = objSheet

        With buf
            ' Columns with no index means every column on the sheet, so each column gets width 30,
            ' measured in characters of the default font. No statement below resizes a single
            ' column, so all data columns share this width.
            .Columns.ColumnWidth = 30
            ' EntireColumn widens the looked-up cell address to its whole column, so the number
            ' format covers every row, including the data rows filled later. Setting the format
            ' before any value is written matters, because Excel parses an entered value under the
            ' cell's current format. A text format keeps values such as leading zeros exactly as
            ' entered, while changing the format after entry does not reinterpret values already
            ' stored.
            .Range(StringTable.GetString(393196940)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            ' Header text is set through Range(address).Value, where the address is any A1-style
            ' reference Excel accepts. Each value in this block is followed by a Font.Bold
            ' assignment. The bold range comes from a separate lookup, so the two lines need not
            ' name the same cell.
            .Range(LookupTables6.GetString(393197229)).Value = LookupTables6.GetString(393196545)
            ' LookupTables2 is read through GetText while the other sources use GetString. Either
            ' way the result is passed to Range as the address.
            .Range(LookupTables2.GetText(393197212)).Font.Bold = True
            ' The headers, fonts and formats are applied in full on every export, whatever the
            ' mapping boxes say. A sheet column whose box is set to skip still gets its header and
            ' format, and is simply left empty in the data rows.
            .Range(LookupTables4.GetString(393197207)).Value = LookupTables4.GetString(393196690)
            .Range(StringTables.GetString(1577520649)).Font.Bold = True
            ' Each property set is a separate COM call into the Excel process. The whole header
            ' block runs before the row loop, so the progress bar stays at zero until all of these
            ' calls have finished.
            .Range(LookupTables6.GetString(393196951)).Value = LookupTables6.GetString(393196544)
            .Range(LookupTables2.GetText(393196950)).Font.Bold = True
            .Range(LookupTables4.GetString(393197307)).Value = LookupTables4.GetString(393196689)
            .Range(StringTables.GetString(1577520641)).Font.Bold = True
            ' Content and font are independent properties of a cell. Swapping a value line with
            ' its bold line would give the same sheet, and only the order of two writes to the
            ' same address changes the outcome.
            .Range(LookupTables6.GetString(393197308)).Value = LookupTables6.GetString(393196551)
            .Range(LookupTables2.GetText(393197307)).Font.Bold = True
            .Range(LookupTables4.GetString(393197305)).Value = LookupTables4.GetString(393196688)
            .Range(StringTables.GetString(1577520642)).Font.Bold = True
            .Range(LookupTables6.GetString(393197298)).Value = LookupTables6.GetString(393196550)
            .Range(LookupTables2.GetText(393196949)).Font.Bold = True
            .Range(LookupTables4.GetString(393197230)).Value = LookupTables4.GetString(393196695)
            .Range(StringTables.GetString(1577520488)).Font.Bold = True
            .Range(LookupTables6.GetString(393197228)).Value = LookupTables6.GetString(393197136)
            .Range(LookupTables2.GetText(393196665)).Font.Bold = True
            .Range(LookupTables4.GetString(393197229)).Value = LookupTables4.GetString(393196694)
            .Range(StringTables.GetString(1577520249)).Font.Bold = True
            .Range(LookupTables6.GetString(393197219)).Value = LookupTables6.GetString(393196884)
            .Range(LookupTables2.GetText(393196584)).Font.Bold = True
            .Range(LookupTables4.GetString(393197228)).Value = LookupTables4.GetString(393196693)
            .Range(StringTables.GetString(1577520334)).Font.Bold = True
            ' The format text here comes from a different lookup than the one at the start of the
            ' block. Several format strings are reused for more than one column below, each by
            ' calling the same lookup again rather than by holding it in a local.
            .Range(LookupTables6.GetString(393196549)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520756)).Value = StringTables.GetString(1577520810)
            .Range(Lexicon.GetString(393196690)).Font.Bold = True
            ' The row loop writes only Value and never sets a format. The format a column receives
            ' here therefore decides how every data value in that column displays, and for text
            ' formats how it is stored.
            .Range(LookupTables2.GetText(393197239)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196995)).Value = Lexicon.GetString(393196689)
            .Range(LookupTables.GetString(393196689)).Font.Bold = True
            .Range(LookupTables5.GetString(393197214)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196688)).Value = LookupTables.GetString(393196695)
            .Range(StringTable.GetString(393196720)).Font.Bold = True
            ' RGB(255, 0, 0) builds the integer Excel expects for Font.Color, with red in the low
            ' byte, so the font becomes pure red. No value is written on this line, and the colour
            ' stays on those cells when the header or row values arrive later.
            .Range(LookupTables3.GetString(393196644)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables6.GetString(393197185)).Value = LookupTables6.GetString(393196548)
            .Range(LookupTables2.GetText(393196664)).Font.Bold = True
            ' Red font is set only by these Font.Color lines, five of them in this block, and
            ' never by the row loop. Any red in the data rows comes from these ranges reaching
            ' below the header row.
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
            .Range(Lexicon.GetString(393196693)).Font.Color = RGB(255, 0, 0)
            .Range(StringTable.GetString(393196727)).Value = StringTable.GetString(393196726)
            .Range(LookupTables4.GetString(393196683)).Font.Bold = True
            ' Statements inside the With block reach buf through the leading dot. A statement
            ' moved out of the block would need an explicit worksheet reference to keep writing to
            ' the same sheet.
            .Range(LookupTables7.GetString(393196647)).Value = LookupTables7.GetString(393196646)
            .Range(LookupTables6.GetString(393196667)).Font.Bold = True
            ' The format first applied at the top of the block is applied again here to another
            ' column. It is the most reused format in the header layout.
            .Range(StringTable.GetString(393196725)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393197210)).Value = LookupTables6.GetString(393196666)
            .Range(LookupTables2.GetText(393197231)).Font.Bold = True
            .Range(LookupTables4.GetString(393196682)).Font.Color = RGB(255, 0, 0)
            .Range(Lexicon.GetString(393196692)).Value = Lexicon.GetString(393196683)
            .Range(LookupTables.GetString(393196694)).Font.Bold = True
            .Range(LookupTables5.GetString(393196642)).Value = LookupTables5.GetString(393196641)
            .Range(LookupTables3.GetString(393196635)).Font.Bold = True
            .Range(Lexicon.GetString(393196682)).Value = Lexicon.GetString(393196681)
            .Range(LookupTables.GetString(393196693)).Font.Bold = True
            .Range(LookupTables5.GetString(393196640)).Value = LookupTables5.GetString(393196647)
            .Range(LookupTables3.GetString(393196634)).Font.Bold = True
            .Range(Lexicon.GetString(393196680)).Value = Lexicon.GetString(393196687)
            .Range(LookupTables.GetString(393196692)).Font.Bold = True
            .Range(LookupTables5.GetString(393196646)).Value = LookupTables5.GetString(393196645)
            .Range(LookupTables3.GetString(393196633)).Font.Bold = True
            .Range(Lexicon.GetString(393196686)).Value = Lexicon.GetString(393196685)
            .Range(LookupTables.GetString(393196683)).Font.Bold = True
            .Range(LookupTables5.GetString(393196644)).Value = LookupTables5.GetString(393196635)
            .Range(LookupTables3.GetString(393196632)).Font.Bold = True
            .Range(Lexicon.GetString(393196684)).Value = Lexicon.GetString(393196675)
            .Range(LookupTables.GetString(393196682)).Font.Bold = True
            .Range(LookupTables5.GetString(393196634)).Value = LookupTables5.GetString(393196633)
            .Range(LookupTables3.GetString(393196639)).Font.Bold = True
            .Range(Lexicon.GetString(393196674)).Value = Lexicon.GetString(393196673)
            .Range(LookupTables.GetString(393196681)).Font.Bold = True
            .Range(LookupTables5.GetString(393196632)).Value = LookupTables5.GetString(393196639)
            .Range(LookupTables3.GetString(393196638)).Font.Bold = True
            ' The layout repeats one pattern per group: format a column, write a header value,
            ' bold a range. The sequence never depends on the data, so the sheet looks the same
            ' before row filling on every export.
            .Range(Lexicon.GetString(393196672)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196567)).Value = LookupTables3.GetString(393196637)
            .Range(LookupTables7.GetString(393196645)).Font.Bold = True
            .Range(LookupTables.GetString(393196591)).Value = LookupTables.GetString(393196680)
            .Range(StringTable.GetString(393196724)).Font.Bold = True
            .Range(LookupTables3.GetString(393196566)).Value = LookupTables3.GetString(393196636)
            .Range(LookupTables7.GetString(393196644)).Font.Bold = True
            .Range(LookupTables.GetString(393196590)).Value = LookupTables.GetString(393196687)
            .Range(StringTable.GetString(393196715)).Font.Bold = True
            .Range(LookupTables3.GetString(393196565)).Value = LookupTables3.GetString(393196627)
            .Range(LookupTables7.GetString(393196635)).Font.Bold = True
            .Range(LookupTables.GetString(393196589)).Value = LookupTables.GetString(393196686)
            .Range(StringTable.GetString(393196714)).Font.Bold = True
            .Range(LookupTables3.GetString(393196564)).Value = LookupTables3.GetString(393196626)
            .Range(LookupTables7.GetString(393196634)).Font.Bold = True
            ' A format that recurs many times further down, in step with the others that make up
            ' the regular groups below.
            .Range(LookupTables.GetString(393196588)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196633)).Value = LookupTables7.GetString(393196632)
            .Range(LookupTables6.GetString(393196665)).Font.Bold = True
            .Range(StringTable.GetString(393196713)).Value = StringTable.GetString(393196712)
            .Range(LookupTables4.GetString(393196681)).Font.Bold = True
            .Range(LookupTables7.GetString(393196639)).Value = LookupTables7.GetString(393196638)
            .Range(LookupTables6.GetString(393196664)).Font.Bold = True
            .Range(StringTable.GetString(393196719)).Value = StringTable.GetString(393196718)
            .Range(LookupTables4.GetString(393196680)).Font.Bold = True
            .Range(LookupTables7.GetString(393196637)).Value = LookupTables7.GetString(393196636)
            .Range(LookupTables6.GetString(393196671)).Font.Bold = True
            .Range(StringTable.GetString(393196595)).Value = StringTable.GetString(393196717)
            .Range(LookupTables4.GetString(393196687)).Font.Bold = True
            .Range(LookupTables7.GetString(393196627)).Value = LookupTables7.GetString(393196626)
            .Range(LookupTables6.GetString(393196670)).Font.Bold = True
            .Range(StringTable.GetString(393196716)).Value = StringTable.GetString(393196707)
            .Range(LookupTables4.GetString(393196585)).Font.Bold = True
            .Range(LookupTables7.GetString(393196625)).Value = LookupTables7.GetString(393196624)
            .Range(LookupTables6.GetString(393196588)).Font.Bold = True
            .Range(StringTable.GetString(393196706)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196669)).Value = LookupTables6.GetString(393196668)
            .Range(LookupTables2.GetText(393196589)).Font.Bold = True
            .Range(LookupTables4.GetString(393196686)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196671)).Value = LookupTables2.GetText(393196670)
            .Range(LookupTables5.GetString(393196555)).Font.Bold = True
            .Range(StringTables.GetString(1577520250)).Value = StringTables.GetString(1577520251)
            .Range(Lexicon.GetString(393196679)).Font.Bold = True
            .Range(LookupTables2.GetText(393196669)).Value = LookupTables2.GetText(393196668)
            .Range(LookupTables5.GetString(393196638)).Font.Bold = True
            .Range(StringTables.GetString(1577520374)).Value = StringTables.GetString(1577520228)
            .Range(Lexicon.GetString(393196576)).Font.Bold = True
            .Range(LookupTables2.GetText(393196588)).Value = LookupTables2.GetText(393196659)
            .Range(LookupTables5.GetString(393196637)).Font.Bold = True
            .Range(StringTables.GetString(1577520229)).Value = StringTables.GetString(1577520230)
            .Range(Lexicon.GetString(393196678)).Font.Bold = True
            .Range(LookupTables2.GetText(393196658)).Value = LookupTables2.GetText(393196657)
            .Range(LookupTables5.GetString(393196636)).Font.Bold = True
            .Range(StringTables.GetString(1577520368)).Value = StringTables.GetString(1577520231)
            .Range(Lexicon.GetString(393196677)).Font.Bold = True
            .Range(LookupTables2.GetText(393196656)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196581)).Value = Lexicon.GetString(393196676)
            .Range(LookupTables.GetString(393196685)).Font.Bold = True
            .Range(LookupTables5.GetString(393196627)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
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
            ' This format string is used for this column only, and no other statement in the block
            ' applies it.
            .Range(LookupTables7.GetString(393196618)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196571)).Value = LookupTables4.GetString(393196675)
            .Range(StringTables.GetString(1577520224)).Font.Bold = True
            .Range(LookupTables6.GetString(393196658)).Value = LookupTables6.GetString(393196657)
            .Range(LookupTables2.GetText(393196663)).Font.Bold = True
            .Range(LookupTables4.GetString(393196674)).Value = LookupTables4.GetString(393196673)
            .Range(StringTables.GetString(1577520378)).Font.Bold = True
            .Range(LookupTables6.GetString(393196656)).Value = LookupTables6.GetString(393196663)
            .Range(LookupTables2.GetText(393196576)).Font.Bold = True
            .Range(LookupTables4.GetString(393196672)).Value = LookupTables4.GetString(393196679)
            .Range(StringTables.GetString(1577520225)).Font.Bold = True
            .Range(LookupTables6.GetString(393196662)).Value = LookupTables6.GetString(393196661)
            .Range(LookupTables2.GetText(393196662)).Font.Bold = True
            .Range(LookupTables4.GetString(393196575)).Value = LookupTables4.GetString(393196678)
            .Range(StringTables.GetString(1577520356)).Font.Bold = True
            .Range(LookupTables6.GetString(393196582)).Value = LookupTables6.GetString(393196660)
            .Range(LookupTables2.GetText(393196661)).Font.Bold = True
            .Range(LookupTables4.GetString(393196677)).Value = LookupTables4.GetString(393196676)
            .Range(StringTables.GetString(1577520226)).Font.Bold = True
            .Range(LookupTables6.GetString(393196651)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520227)).Value = StringTables.GetString(1577520236)
            .Range(Lexicon.GetString(393196795)).Font.Bold = True
            .Range(LookupTables2.GetText(393196660)).Value = LookupTables2.GetText(393196651)
            .Range(LookupTables5.GetString(393196626)).Font.Bold = True
            .Range(StringTables.GetString(1577520359)).Value = StringTables.GetString(1577520237)
            .Range(Lexicon.GetString(393196794)).Font.Bold = True
            .Range(LookupTables2.GetText(393196650)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196566)).Value = Lexicon.GetString(393196793)
            .Range(LookupTables.GetString(393196676)).Font.Bold = True
            .Range(LookupTables5.GetString(393196625)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196554)).Value = LookupTables.GetString(393196795)
            .Range(StringTable.GetString(393196699)).Font.Bold = True
            .Range(LookupTables3.GetString(393196617)).Value = LookupTables3.GetString(393196616)
            .Range(LookupTables7.GetString(393196617)).Font.Bold = True
            .Range(LookupTables.GetString(393196794)).Value = LookupTables.GetString(393196793)
            .Range(StringTable.GetString(393196570)).Font.Bold = True
            .Range(LookupTables3.GetString(393196623)).Value = LookupTables3.GetString(393196622)
            .Range(LookupTables7.GetString(393196558)).Font.Bold = True
            .Range(LookupTables.GetString(393196792)).Value = LookupTables.GetString(393196799)
            .Range(StringTable.GetString(393196698)).Font.Bold = True
            .Range(LookupTables3.GetString(393196621)).Value = LookupTables3.GetString(393196620)
            .Range(LookupTables7.GetString(393196616)).Font.Bold = True
            .Range(LookupTables.GetString(393196558)).Value = LookupTables.GetString(393196798)
            .Range(StringTable.GetString(393196568)).Font.Bold = True
            .Range(LookupTables3.GetString(393196544)).Value = LookupTables3.GetString(393196611)
            .Range(LookupTables7.GetString(393196623)).Font.Bold = True
            .Range(LookupTables.GetString(393196797)).Value = LookupTables.GetString(393196796)
            .Range(StringTable.GetString(393196697)).Font.Bold = True
            .Range(LookupTables3.GetString(393196610)).Value = LookupTables3.GetString(393196609)
            .Range(LookupTables7.GetString(393196622)).Font.Bold = True
            .Range(LookupTables.GetString(393196556)).Value = LookupTables.GetString(393196787)
            .Range(StringTable.GetString(393196696)).Font.Bold = True
            .Range(LookupTables3.GetString(393196608)).Value = LookupTables3.GetString(393196615)
            .Range(LookupTables7.GetString(393196621)).Font.Bold = True
            .Range(LookupTables.GetString(393196786)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196620)).Value = LookupTables7.GetString(393196611)
            .Range(LookupTables6.GetString(393196650)).Font.Bold = True
            .Range(StringTable.GetString(393196703)).Value = StringTable.GetString(393196702)
            .Range(LookupTables4.GetString(393196555)).Font.Bold = True
            .Range(LookupTables7.GetString(393196610)).Value = LookupTables7.GetString(393196609)
            .Range(LookupTables6.GetString(393196570)).Font.Bold = True
            .Range(StringTable.GetString(393196701)).Value = StringTable.GetString(393196700)
            .Range(LookupTables4.GetString(393196795)).Font.Bold = True
            ' The last of the red-font ranges. What follows in the block is values, bold ranges
            ' and column formats only.
            .Range(LookupTables7.GetString(393196608)).Font.Color = RGB(255, 0, 0)
            .Range(LookupTables2.GetText(393196649)).Value = LookupTables2.GetText(393196648)
            .Range(LookupTables5.GetString(393196545)).Font.Bold = True
            .Range(StringTables.GetString(1577520238)).Value = StringTables.GetString(1577520239)
            .Range(Lexicon.GetString(393196792)).Font.Bold = True
            .Range(LookupTables2.GetText(393196655)).Value = LookupTables2.GetText(393196654)
            .Range(LookupTables5.GetString(393196624)).Font.Bold = True
            .Range(StringTables.GetString(1577520276)).Value = StringTables.GetString(1577520232)
            .Range(Lexicon.GetString(393196546)).Font.Bold = True
            .Range(LookupTables2.GetText(393196570)).Value = LookupTables2.GetText(393196653)
            .Range(LookupTables5.GetString(393196631)).Font.Bold = True
            .Range(StringTables.GetString(1577520233)).Value = StringTables.GetString(1577520234)
            .Range(Lexicon.GetString(393196799)).Font.Bold = True
            .Range(LookupTables2.GetText(393196652)).Value = LookupTables2.GetText(393196643)
            .Range(LookupTables5.GetString(393196630)).Font.Bold = True
            .Range(StringTables.GetString(1577520278)).Value = StringTables.GetString(1577520235)
            .Range(Lexicon.GetString(393196798)).Font.Bold = True
            .Range(LookupTables2.GetText(393196642)).Value = LookupTables2.GetText(393196641)
            .Range(LookupTables5.GetString(393196629)).Font.Bold = True
            .Range(StringTables.GetString(1577520148)).Value = StringTables.GetString(1577520149)
            .Range(Lexicon.GetString(393196550)).Font.Bold = True
            .Range(LookupTables2.GetText(393196640)).Value = LookupTables2.GetText(393196647)
            .Range(LookupTables5.GetString(393196551)).Font.Bold = True
            .Range(StringTables.GetString(1577520150)).Value = StringTables.GetString(1577520151)
            .Range(Lexicon.GetString(393196797)).Font.Bold = True
            .Range(LookupTables2.GetText(393196646)).Value = LookupTables2.GetText(393196645)
            .Range(LookupTables5.GetString(393196628)).Font.Bold = True
            .Range(StringTables.GetString(1577520144)).Value = StringTables.GetString(1577520145)
            .Range(Lexicon.GetString(393196796)).Font.Bold = True
            .Range(LookupTables2.GetText(393196644)).Value = LookupTables2.GetText(393196635)
            .Range(LookupTables5.GetString(393196619)).Font.Bold = True
            .Range(StringTables.GetString(1577520146)).Value = StringTables.GetString(1577520147)
            .Range(Lexicon.GetString(393196787)).Font.Bold = True
            ' This StringTables format is applied to this single column and appears nowhere else
            ' in the block.
            .Range(LookupTables2.GetText(393196634)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520156)
            .Range(Lexicon.GetString(393196786)).Value = Lexicon.GetString(393196785)
            .Range(LookupTables.GetString(393196785)).Font.Bold = True
            .Range(LookupTables5.GetString(393196618)).Value = LookupTables5.GetString(393196617)
            .Range(LookupTables3.GetString(393196614)).Font.Bold = True
            ' This LookupTables5 format is also used only here. It differs from the LookupTables5
            ' format that the repeating groups below apply.
            .Range(Lexicon.GetString(393196784)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393196616)
            .Range(LookupTables3.GetString(393196613)).Value = LookupTables3.GetString(393196612)
            .Range(LookupTables7.GetString(393196615)).Font.Bold = True
            .Range(LookupTables.GetString(393196784)).Value = LookupTables.GetString(393196791)
            .Range(StringTable.GetString(393196691)).Font.Bold = True
            .Range(LookupTables3.GetString(393196731)).Value = LookupTables3.GetString(393196730)
            .Range(LookupTables7.GetString(393196614)).Font.Bold = True
            ' From here the block falls into a regular group of fifteen statements. Five columns
            ' each get one of five formats in a fixed order, and each format is followed by a
            ' header value and a bold range. Because every address is looked up on its own,
            ' inserting a column into a group shifts no other cell.
            .Range(LookupTables.GetString(393196790)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196613)).Value = LookupTables7.GetString(393196612)
            .Range(LookupTables6.GetString(393196649)).Font.Bold = True
            ' The second format of each group. It is the same lookup used at the very start of the
            ' block.
            .Range(StringTable.GetString(393196690)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196648)).Value = LookupTables6.GetString(393196655)
            .Range(LookupTables2.GetText(393196633)).Font.Bold = True
            .Range(LookupTables4.GetString(393196794)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196632)).Value = LookupTables2.GetText(393196639)
            .Range(LookupTables5.GetString(393196623)).Font.Bold = True
            ' LookupTables2 supplies the fourth format of each group, read through GetText like
            ' its other entries.
            .Range(StringTables.GetString(1577520157)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196622)).Value = LookupTables5.GetString(393196621)
            .Range(LookupTables3.GetString(393196729)).Font.Bold = True
            .Range(Lexicon.GetString(393196791)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196728)).Value = LookupTables3.GetString(393196735)
            .Range(LookupTables7.GetString(393196731)).Font.Bold = True
            .Range(LookupTables.GetString(393196789)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196730)).Value = LookupTables7.GetString(393196729)
            .Range(LookupTables6.GetString(393196654)).Font.Bold = True
            .Range(StringTable.GetString(393196689)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196653)).Value = LookupTables6.GetString(393196652)
            .Range(LookupTables2.GetText(393196638)).Font.Bold = True
            .Range(LookupTables4.GetString(393196793)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196637)).Value = LookupTables2.GetText(393196636)
            .Range(LookupTables5.GetString(393196620)).Font.Bold = True
            .Range(StringTables.GetString(1577520158)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196611)).Value = LookupTables5.GetString(393196610)
            .Range(LookupTables3.GetString(393196734)).Font.Bold = True
            .Range(Lexicon.GetString(393196790)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196733)).Value = LookupTables3.GetString(393196732)
            .Range(LookupTables7.GetString(393196728)).Font.Bold = True
            .Range(LookupTables.GetString(393196788)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196735)).Value = LookupTables7.GetString(393196734)
            .Range(LookupTables6.GetString(393196643)).Font.Bold = True
            .Range(StringTable.GetString(393196688)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196642)).Value = LookupTables6.GetString(393196641)
            .Range(LookupTables2.GetText(393196627)).Font.Bold = True
            .Range(LookupTables4.GetString(393196792)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196626)).Value = LookupTables2.GetText(393196625)
            .Range(LookupTables5.GetString(393196609)).Font.Bold = True
            .Range(StringTables.GetString(1577520159)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196608)).Value = LookupTables5.GetString(393196615)
            .Range(LookupTables3.GetString(393196723)).Font.Bold = True
            .Range(Lexicon.GetString(393196789)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196722)).Value = LookupTables3.GetString(393196721)
            .Range(LookupTables7.GetString(393196733)).Font.Bold = True
            .Range(LookupTables.GetString(393196779)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196732)).Value = LookupTables7.GetString(393196723)
            .Range(LookupTables6.GetString(393196640)).Font.Bold = True
            .Range(StringTable.GetString(393196695)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196647)).Value = LookupTables6.GetString(393196646)
            .Range(LookupTables2.GetText(393196624)).Font.Bold = True
            .Range(LookupTables4.GetString(393196799)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196631)).Value = LookupTables2.GetText(393196630)
            .Range(LookupTables5.GetString(393196614)).Font.Bold = True
            .Range(StringTables.GetString(1577520152)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196613)).Value = LookupTables5.GetString(393196612)
            .Range(LookupTables3.GetString(393196720)).Font.Bold = True
            .Range(Lexicon.GetString(393196788)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196727)).Value = LookupTables3.GetString(393196726)
            .Range(LookupTables7.GetString(393196722)).Font.Bold = True
            .Range(LookupTables.GetString(393196778)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196721)).Value = LookupTables7.GetString(393196720)
            .Range(LookupTables6.GetString(393196645)).Font.Bold = True
            .Range(StringTable.GetString(393196694)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196644)).Value = LookupTables6.GetString(393196635)
            .Range(LookupTables2.GetText(393196629)).Font.Bold = True
            .Range(LookupTables4.GetString(393196798)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196628)).Value = LookupTables2.GetText(393196619)
            .Range(LookupTables5.GetString(393196731)).Font.Bold = True
            .Range(StringTables.GetString(1577520153)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196730)).Value = LookupTables5.GetString(393196729)
            .Range(LookupTables3.GetString(393196725)).Font.Bold = True
            .Range(Lexicon.GetString(393196779)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196724)).Value = LookupTables3.GetString(393196715)
            .Range(LookupTables7.GetString(393196727)).Font.Bold = True
            .Range(LookupTables.GetString(393196777)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196726)).Value = LookupTables7.GetString(393196725)
            .Range(LookupTables6.GetString(393196634)).Font.Bold = True
            .Range(StringTable.GetString(393196693)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196633)).Value = LookupTables6.GetString(393196632)
            .Range(LookupTables2.GetText(393196618)).Font.Bold = True
            .Range(LookupTables4.GetString(393196797)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196617)).Value = LookupTables2.GetText(393196616)
            .Range(LookupTables5.GetString(393196728)).Font.Bold = True
            .Range(StringTables.GetString(1577520154)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196735)).Value = LookupTables5.GetString(393196734)
            .Range(LookupTables3.GetString(393196714)).Font.Bold = True
            .Range(Lexicon.GetString(393196778)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196713)).Value = LookupTables3.GetString(393196712)
            .Range(LookupTables7.GetString(393196724)).Font.Bold = True
            .Range(LookupTables.GetString(393196776)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196715)).Value = LookupTables7.GetString(393196714)
            .Range(LookupTables6.GetString(393196639)).Font.Bold = True
            .Range(StringTable.GetString(393196692)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196638)).Value = LookupTables6.GetString(393196637)
            .Range(LookupTables2.GetText(393196623)).Font.Bold = True
            .Range(LookupTables4.GetString(393196796)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196622)).Value = LookupTables2.GetText(393196621)
            .Range(LookupTables5.GetString(393196733)).Font.Bold = True
            .Range(StringTables.GetString(1577520155)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196732)).Value = LookupTables5.GetString(393196723)
            .Range(LookupTables3.GetString(393196719)).Font.Bold = True
            .Range(Lexicon.GetString(393196777)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196718)).Value = LookupTables3.GetString(393196717)
            .Range(LookupTables7.GetString(393196713)).Font.Bold = True
            .Range(LookupTables.GetString(393196783)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196712)).Value = LookupTables7.GetString(393196719)
            .Range(LookupTables6.GetString(393196636)).Font.Bold = True
            .Range(StringTable.GetString(393196683)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196627)).Value = LookupTables6.GetString(393196626)
            .Range(LookupTables2.GetText(393196620)).Font.Bold = True
            .Range(LookupTables4.GetString(393196787)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196611)).Value = LookupTables2.GetText(393196610)
            .Range(LookupTables5.GetString(393196722)).Font.Bold = True
            .Range(StringTables.GetString(1577520132)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196721)).Value = LookupTables5.GetString(393196720)
            .Range(LookupTables3.GetString(393196716)).Font.Bold = True
            .Range(Lexicon.GetString(393196776)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196707)).Value = LookupTables3.GetString(393196706)
            .Range(LookupTables7.GetString(393196718)).Font.Bold = True
            .Range(LookupTables.GetString(393196782)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196717)).Value = LookupTables7.GetString(393196716)
            .Range(LookupTables6.GetString(393196625)).Font.Bold = True
            .Range(StringTable.GetString(393196682)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196624)).Value = LookupTables6.GetString(393196631)
            .Range(LookupTables2.GetText(393196609)).Font.Bold = True
            .Range(LookupTables4.GetString(393196786)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196608)).Value = LookupTables2.GetText(393196615)
            .Range(LookupTables5.GetString(393196727)).Font.Bold = True
            .Range(StringTables.GetString(1577520133)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196726)).Value = LookupTables5.GetString(393196725)
            .Range(LookupTables3.GetString(393196705)).Font.Bold = True
            .Range(Lexicon.GetString(393196783)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196704)).Value = LookupTables3.GetString(393196711)
            .Range(LookupTables7.GetString(393196707)).Font.Bold = True
            .Range(LookupTables.GetString(393196781)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196706)).Value = LookupTables7.GetString(393196705)
            .Range(LookupTables6.GetString(393196630)).Font.Bold = True
            .Range(StringTable.GetString(393196681)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196629)).Value = LookupTables6.GetString(393196628)
            .Range(LookupTables2.GetText(393196614)).Font.Bold = True
            .Range(LookupTables4.GetString(393196785)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196613)).Value = LookupTables2.GetText(393196612)
            .Range(LookupTables5.GetString(393196724)).Font.Bold = True
            .Range(StringTables.GetString(1577520134)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196715)).Value = LookupTables5.GetString(393196714)
            .Range(LookupTables3.GetString(393196710)).Font.Bold = True
            .Range(Lexicon.GetString(393196782)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196709)).Value = LookupTables3.GetString(393196708)
            .Range(LookupTables7.GetString(393196704)).Font.Bold = True
            .Range(LookupTables.GetString(393196780)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196711)).Value = LookupTables7.GetString(393196710)
            .Range(LookupTables6.GetString(393196619)).Font.Bold = True
            .Range(StringTable.GetString(393196680)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196618)).Value = LookupTables6.GetString(393196617)
            .Range(LookupTables2.GetText(393196731)).Font.Bold = True
            .Range(LookupTables4.GetString(393196784)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196730)).Value = LookupTables2.GetText(393196729)
            .Range(LookupTables5.GetString(393196713)).Font.Bold = True
            .Range(StringTables.GetString(1577520135)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196712)).Value = LookupTables5.GetString(393196719)
            .Range(LookupTables3.GetString(393196699)).Font.Bold = True
            .Range(Lexicon.GetString(393196781)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196698)).Value = LookupTables3.GetString(393196697)
            .Range(LookupTables7.GetString(393196709)).Font.Bold = True
            .Range(LookupTables.GetString(393196771)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196708)).Value = LookupTables7.GetString(393196699)
            .Range(LookupTables6.GetString(393196616)).Font.Bold = True
            .Range(StringTable.GetString(393196687)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196623)).Value = LookupTables6.GetString(393196622)
            .Range(LookupTables2.GetText(393196728)).Font.Bold = True
            .Range(LookupTables4.GetString(393196791)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            .Range(LookupTables2.GetText(393196735)).Value = LookupTables2.GetText(393196734)
            .Range(LookupTables5.GetString(393196718)).Font.Bold = True
            .Range(StringTables.GetString(1577520128)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)
            .Range(LookupTables5.GetString(393196717)).Value = LookupTables5.GetString(393196716)
            .Range(LookupTables3.GetString(393196696)).Font.Bold = True
            ' The last column of the regular groups. The assignments after it set header values
            ' and bold ranges without a column format.
            .Range(Lexicon.GetString(393196780)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196703)).Value = LookupTables3.GetString(393196702)
            .Range(LookupTables7.GetString(393196698)).Font.Bold = True
            ' These are the final header assignments. Past this point the sheet holds only headers
            ' and formats, and everything that follows writes data rows inside the guarded
            ' section.
            .Range(LookupTables.GetString(393196770)).Value = LookupTables.GetString(393196769)
            .Range(StringTable.GetString(393196686)).Font.Bold = True
            .Range(LookupTables3.GetString(393196701)).Value = LookupTables3.GetString(393196700)
            .Range(LookupTables7.GetString(393196697)).Font.Bold = True

            ' v_receiptNo is the receipt text for the current row, and v_PlusReceiptNo is its
            ' numeric part when a prefix is used. One of the two is advanced at the end of every
            ' row. This happens whether or not the receipt column is being written for that
            ' export.
            Dim v_receiptNo As String
            Dim v_PlusReceiptNo As Integer
            ' When the current prefix equals this looked-up value, the receipt is the bare number,
            ' converted to text on assignment. Otherwise the prefix and the number are joined. For
            ' example, a prefix R with CurrentNumber 100 gives R100 for the first row, and
            ' v_PlusReceiptNo starts at 100. v_PlusReceiptNo is assigned only in the Else branch;
            ' otherwise it keeps the default 0 of an Integer local.
            If FileNumberForm.CurrentPrefix = LookupTables5.GetString(393197341) Then
                v_receiptNo = FileNumberForm.CurrentNumber
            Else
                v_receiptNo = FileNumberForm.CurrentPrefix & FileNumberForm.CurrentNumber.ToString
                v_PlusReceiptNo = FileNumberForm.CurrentNumber
            End If
            ' Assigning text to a Date converts it with the current culture and throws for text
            ' that is not a date. This runs inside the Try around the loop, so that failure ends
            ' the export through the message below.
            Try
            ' SessionState.DateInput is read once here, before any row is written. The same
            ' control's raw text is also copied into a column of every row later, alongside the
            ' formatted value computed next.
            Dim lol As Date = SessionState.DateInput.Text
            ' Format with a Date and a pattern string returns the date laid out by that pattern.
            ' AdDate is computed once and written unchanged to every row, so all rows of one
            ' export share the same formatted date.
            Dim AdDate As String = Format(lol, LookupTables.GetString(393196816))
            Dim v_empty As String = StringTable.GetString(393196685)
            ' Both fee strings are fetched once and reused for each row. v_agentFee is written
            ' only when the choice input matches its lookup, while v_adminFee goes into every row.
            Dim v_agentFee As String = LookupTables6.GetString(393196621)
            Dim v_adminFee As String = StringTables.GetString(1577521068)

            ' Any failure while filling rows lands in this Catch, including a mapped column name
            ' the table lacks or a receipt that will not convert. The workbook is then never saved
            ' and CopyFilesAndLaunch is not reached. Rows already written are lost with the
            ' unsaved workbook.
                ' Records start at row 2, so nothing in the loop writes row 1. Every cell address
                ' below is a column lookup joined with this number. For example, with 3 records
                ' the rows written are 2, 3 and 4.
                Dim rwInstallment As Integer = 2
                ' The loop walks the table's Rows collection in stored order, not the
                ' BindingContext view used for the progress count. Sheet rows follow one another
                ' with no gaps, even when every mapping for a table row is skipped.
                For Each row As DataRow In CsvImportForm.LoadedTable.Rows
                    ' When the receipt mapping box shows this looked-up value, the generated
                    ' receipt number goes into its column. Otherwise the box text is taken as a
                    ' column name, and that column's value is copied. The two branches write to
                    ' addresses from different lookups.
                    If App.Forms2.MainForm.SelectedCombo.Text = StringTable.GetString(393196684) Then
                        ' v_receiptNo is assigned as a string, so Excel parses it as if it were
                        ' typed. A bare number may end up as a numeric cell, subject to the format
                        ' set on that column in the header block.
                        .Range(LookupTables2.GetText(393196931) & rwInstallment.ToString).Value = v_receiptNo
                    Else
                        ' row(name) indexes the DataRow by column name and returns the stored
                        ' value as an Object. A name the table lacks throws ArgumentException,
                        ' which ends the whole export through the Catch at the end of the loop.
                        .Range(LookupTables7.GetString(393196696) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.SelectedCombo.Text)
                    End If
                    ' Each mapping box is compared with its own sentinel lookup. When the box text
                    ' equals the sentinel, that sheet cell is left empty for this row; otherwise
                    ' the box text names the source column. Unless the project sets Option Compare
                    ' Text, the <> comparison is case-sensitive, so a sentinel typed in different
                    ' case is taken as a column name.
                    If App.Forms2.MainForm.ChoiceBox002.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393197196) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox002.Text)
                    End If
                    ' The sentinels rotate through a handful of lookups, one per box in turn.
                    ' Whether two boxes share the same sentinel text depends on the lookup tables,
                    ' not on this code.
                    If App.Forms2.MainForm.ChoiceBox003.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196707) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox003.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox004.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393197306) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox004.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox005.Text <> LookupTables.GetString(393196768) Then
                        ' Cell addresses are a column lookup joined with the row number. If the
                        ' lookup yields a column letter, say C, then row 5 gives C5. A lookup that
                        ' already ends in a digit would therefore form a different row.
                        .Range(LookupTables6.GetString(393197202) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox005.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox006.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393197299) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox006.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox007.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196691) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox007.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox008.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196706) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox008.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox009.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393197219) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox009.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox010.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196620) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox010.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox011.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196703) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox011.Text)
                    End If
                    ' The boxes are not visited in numeric order: 019 and 022 follow 011, and 020,
                    ' 021 and 012 come later. The order matters only when two boxes target the
                    ' same address, where the later write wins.
                    If App.Forms2.MainForm.ChoiceBox019.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393197184) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox019.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox022.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196705) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox022.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox023.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196733) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox023.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox024.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196611) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox024.Text)
                    End If
                    ' This box works the other way round. When it equals its sentinel, the text
                    ' from SessionState.TextInputK is written to one column; otherwise the mapped
                    ' table column goes to a different column. For each row exactly one of the two
                    ' addresses is filled.
                    If App.Forms2.MainForm.ChoiceBox025.Text = Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393197297) & rwInstallment.ToString).Value = SessionState.TextInputK.Text
                    Else
                        .Range(LookupTables2.GetText(393196732) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox025.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox026.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196610) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox026.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox027.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393197189) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox027.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox029.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196690) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox029.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox030.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196704) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox030.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox020.Text <> StringTable.GetString(393196684) Then
                        ' 020 and 021 are handled after 030. They continue the same sentinel
                        ' rotation as their neighbours, so their position in this sequence carries
                        ' no special meaning.
                        .Range(LookupTables2.GetText(393197216) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox020.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox021.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196609) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox021.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox012.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196702) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox012.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox013.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196689) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox013.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox014.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196711) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox014.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox015.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196723) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox015.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox016.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393197199) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox016.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox017.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196701) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox017.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox018.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196688) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox018.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox032.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196710) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox032.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox033.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196722) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox033.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox034.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196608) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox034.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox035.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196700) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox035.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox036.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196695) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox036.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox037.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196838) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox037.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox038.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196721) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox038.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox039.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196615) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox039.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox040.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196691) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox040.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox041.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196694) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox041.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox042.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196709) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox042.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox043.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196720) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox043.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox044.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196832) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox044.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox045.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196690) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox045.Text)
                    End If
                    ' The 147 to 164 boxes sit between 045 and 046 in write order and follow the
                    ' same pattern: a sentinel check, then a column copy.
                    If App.Forms2.MainForm.ChoiceBox147.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196693) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox147.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox148.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196708) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox148.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox149.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196727) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox149.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox150.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196614) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox150.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox151.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196689) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox151.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox152.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196692) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox152.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox153.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196699) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox153.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox154.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196726) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox154.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox155.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196613) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox155.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox156.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196688) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox156.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox157.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196683) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox157.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox158.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196698) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox158.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox159.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196725) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox159.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox160.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196612) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox160.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox161.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196695) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox161.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox162.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196682) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox162.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox163.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196697) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox163.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox164.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196724) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox164.Text)
                    End If
                    ' The 046 to 069 boxes run in numeric order from here up to the block of
                    ' session values.
                    If App.Forms2.MainForm.ChoiceBox046.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196731) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox046.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox047.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196694) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox047.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox048.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196681) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox048.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox049.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196696) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox049.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox050.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196715) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox050.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox051.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196730) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox051.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox052.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196693) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox052.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox053.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196680) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox053.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox054.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196703) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox054.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox055.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196714) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox055.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox056.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196729) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox056.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox057.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196692) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox057.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox058.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196687) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox058.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox059.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196702) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox059.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox060.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196713) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox060.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox061.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196728) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox061.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox062.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196683) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox062.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox063.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196686) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox063.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox064.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196701) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox064.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox065.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196712) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox065.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox066.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196735) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox066.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox067.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196682) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox067.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox068.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196685) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox068.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox069.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196700) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox069.Text)
                    End If
                    ' These session values are written to every row with no mapping check, so each
                    ' row repeats the same text from the corresponding input controls. They are
                    ' read again on every pass rather than once before the loop.
                    .Range(LookupTables4.GetString(393196789) & rwInstallment.ToString).Value = SessionState.TextInputP.Text
                    .Range(LookupTables5.GetString(393196691) & rwInstallment.ToString).Value = SessionState.TextInputQ.Text
                    .Range(StringTable.GetString(393196668) & rwInstallment.ToString).Value = SessionState.TextInputR.Text
                    .Range(LookupTables2.GetText(393196719) & rwInstallment.ToString).Value = SessionState.TextInputT.Text
                    .Range(LookupTables.GetString(393196775) & rwInstallment.ToString).Value = SessionState.TextInputU.Text
                    .Range(LookupTables6.GetString(393196734) & rwInstallment.ToString).Value = SessionState.TextInputV.Text
                    .Range(Lexicon.GetString(393196770) & rwInstallment.ToString).Value = SessionState.TextInputW.Text
                    ' ValueX and ValueY are read directly, not through a Text property, and are
                    ' handed to Excel as whatever object they hold.
                    .Range(LookupTables7.GetString(393196681) & rwInstallment.ToString).Value = SessionState.ValueX
                    .Range(LookupTables2.GetText(393196718) & rwInstallment.ToString).Value = SessionState.ValueY
                    .Range(LookupTables3.GetString(393196684) & rwInstallment.ToString).Value = SessionState.TextInputVA.Text
                    .Range(LookupTables4.GetString(393196788) & rwInstallment.ToString).Value = SessionState.TextInputVB.Text
                    .Range(LookupTables5.GetString(393196690) & rwInstallment.ToString).Value = SessionState.TextInputVC.Text
                    .Range(StringTable.GetString(393196658) & rwInstallment.ToString).Value = SessionState.TextInputVD.Text
                    .Range(LookupTables2.GetText(393196717) & rwInstallment.ToString).Value = SessionState.TextInputVE.Text
                    ' Boxes 145, 142 and 141 are checked in that descending order, directly after
                    ' the fixed session values.
                    If App.Forms2.MainForm.ChoiceBox145.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196680) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox145.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox142.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196675) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox142.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox141.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196689) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox141.Text)
                    End If
                    ' The raw DateInput text goes into this column, while a formatted copy of the
                    ' same date goes into another column further down. Both come from the one
                    ' control.
                    .Range(LookupTables4.GetString(393196779) & rwInstallment.ToString).Value = SessionState.DateInput.Text
                    ' This box compares against a sentinel that differs from those in the cycle
                    ' just above. The same sentinel lookup is reused by 071, 076 and every fifth
                    ' box after them.
                    If App.Forms2.MainForm.ChoiceBox031.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196774) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox031.Text)
                    End If
                    .Range(LookupTables2.GetText(393196707) & rwInstallment.ToString).Value = SessionState.TextInputVF.Text
                    ' Boxes 130 to 140 run in numeric order, followed by 028 and 144. After them
                    ' come the formatted date and the fee choice.
                    If App.Forms2.MainForm.ChoiceBox130.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196687) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox130.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox131.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196674) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox131.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox132.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196688) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox132.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox133.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196706) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox133.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox134.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196733) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox134.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox135.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196686) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox135.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox136.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196673) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox136.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox137.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196695) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox137.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox138.Text <> StringTable.GetString(393196684) Then
                        .Range(LookupTables2.GetText(393196705) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox138.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox139.Text <> LookupTables.GetString(393196768) Then
                        .Range(LookupTables6.GetString(393196732) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox139.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox140.Text <> Lexicon.GetString(393196771) Then
                        .Range(LookupTables7.GetString(393196685) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox140.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox028.Text <> StringTables.GetString(1577520129) Then
                        .Range(LookupTables3.GetString(393196672) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox028.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox144.Text <> LookupTables4.GetString(393196790) Then
                        .Range(LookupTables5.GetString(393196694) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox144.Text)
                    End If
                    ' AdDate, computed before the loop, lands here. The Date conversion it depends
                    ' on has already succeeded by the time any row is written.
                    .Range(LookupTables4.GetString(393196778) & rwInstallment.ToString).Value = AdDate
                    ' The choice input decides between two columns. When it equals the looked-up
                    ' value, the agent fee string is written to one address; otherwise the choice
                    ' text itself goes to another.
                    If SessionState.ChoiceInput.Text = LookupTables5.GetString(393196693) Then
                        .Range(StringTable.GetString(393196675) & rwInstallment.ToString).Value = v_agentFee
                    Else
                        .Range(Lexicon.GetString(393196769) & rwInstallment.ToString).Value = SessionState.ChoiceInput.Text
                    End If
                    If App.Forms2.MainForm.ChoiceBox146.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196777) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox146.Text)
                    End If
                    ' From ChoiceBox070 to ChoiceBox129 the boxes run in numeric order. Each one
                    ' cycles through five sentinel lookups (LookupTables5, LookupTables2,
                    ' LookupTables6, LookupTables7, LookupTables3) and five address sources.
                    If App.Forms2.MainForm.ChoiceBox070.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196674) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox070.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox071.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196773) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox071.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox072.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196768) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox072.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox073.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520130) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox073.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox074.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196776) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox074.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox075.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196673) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox075.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox076.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196772) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox076.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox077.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196775) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox077.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox078.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520131) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox078.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox079.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196783) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox079.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox080.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196672) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox080.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox081.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196763) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox081.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox082.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196774) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox082.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox083.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520140) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox083.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox084.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196782) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox084.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox085.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196679) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox085.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox086.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196762) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox086.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox087.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196773) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox087.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox088.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520141) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox088.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox089.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196781) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox089.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox090.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196678) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox090.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox091.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196761) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox091.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox092.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196772) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox092.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox093.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520142) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox093.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox094.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196780) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox094.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox095.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196677) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox095.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox096.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196760) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox096.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox097.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196763) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox097.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox098.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520143) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox098.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox099.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196771) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox099.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox100.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196676) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox100.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox101.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196767) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox101.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox102.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196762) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox102.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox103.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520136) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox103.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox104.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196770) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox104.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox105.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196795) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox105.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox106.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196766) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox106.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox107.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196761) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox107.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox108.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520137) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox108.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox109.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196769) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox109.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox110.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196794) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox110.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox111.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196765) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox111.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox112.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196760) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox112.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox113.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520138) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox113.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox114.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196768) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox114.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox115.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196793) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox115.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox116.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196764) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox116.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox117.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196767) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox117.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox118.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520139) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox118.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox119.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196775) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox119.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox120.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196792) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox120.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox121.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196755) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox121.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox122.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196766) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox122.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox123.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520180) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox123.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox124.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196774) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox124.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox125.Text <> LookupTables5.GetString(393196692) Then
                        .Range(StringTable.GetString(393196799) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox125.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox126.Text <> LookupTables2.GetText(393196716) Then
                        .Range(LookupTables.GetString(393196754) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox126.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox127.Text <> LookupTables6.GetString(393196723) Then
                        .Range(Lexicon.GetString(393196765) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox127.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox128.Text <> LookupTables7.GetString(393196684) Then
                        .Range(StringTables.GetString(1577520181) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox128.Text)
                    End If
                    If App.Forms2.MainForm.ChoiceBox129.Text <> LookupTables3.GetString(393196679) Then
                        .Range(LookupTables4.GetString(393196773) & rwInstallment.ToString).Value = row(App.Forms2.MainForm.ChoiceBox129.Text)
                    End If
                    ' The admin fee text is written to every row unconditionally, after all mapped
                    ' columns.
                    .Range(LookupTables3.GetString(393196678) & rwInstallment.ToString).Value = v_adminFee
                    ' This advances the receipt for the next row, and the branch is chosen by its
                    ' own comparison value. In the first branch the string v_receiptNo is added to
                    ' 1: VB converts the text to a number, adds 1 and stores the result back as
                    ' text, so 100 becomes 101, and non-numeric text throws into the Catch. In the
                    ' Else branch the numeric part is incremented and rejoined with the prefix, so
                    ' R100 becomes R101.
                    If FileNumberForm.CurrentPrefix = LookupTables6.GetString(393197354) Then
                        v_receiptNo = v_receiptNo + 1
                    Else
                        v_PlusReceiptNo = v_PlusReceiptNo + 1
                        v_receiptNo = FileNumberForm.CurrentPrefix & v_PlusReceiptNo.ToString
                    End If
                    ' The row number advances only after every column of the current row is
                    ' written, which keeps all of a table row's values on one sheet line. The row
                    ' number and the progress bar move together, one step per table row.
                    rwInstallment = rwInstallment + 1
                    ' ProgressBar.Value must stay between Minimum and Maximum. Maximum was taken
                    ' from the binding count, and the bar ends exactly at Maximum when that count
                    ' equals the number of rows looped over.
                    Me.ProgressBar.Value += 1
                Next
            Catch ex As Exception
                ' On any failure in the date conversion or the row loop, a looked-up message is
                ' shown first, and the COM objects are still open at that point.
                MessageBox.Show(StringTable.GetString(393196798))
                ' Close(False) discards the workbook without saving and without a prompt. No
                ' partial workbook reaches disk, while the text file written earlier stays in
                ' place.
                objBooks.Close(False)
                ' objExcel.Application refers to the same Excel instance. Quit shuts it down
                ' before the form is hidden.
                objExcel.Application.Quit()
                ' Exit Sub skips the save, the reference clearing and CopyFilesAndLaunch, leaving
                ' the form hidden.
                Me.Hide()
                Exit Sub
            End Try
        End With
        ' Only the With-block alias is cleared here. objSheet still refers to the same worksheet
        ' until it is cleared after Excel has quit.
        buf = Nothing
        ' Excel started through COM is hidden by default. Setting Visible to False keeps it off
        ' screen while the workbook is saved and closed.
        objExcel.Visible = False
        ' SaveAs writes to the same startup-folder path that the first delete targets. The empty
        ' arguments leave file format, passwords and the other options at Excel's defaults.
        ' XlSaveAsAccessMode.xlNoChange keeps the workbook's current access mode.
        objBooks.SaveAs(Application.StartupPath & LookupTables7.GetString(393196642), , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
        ' Workbooks.Close closes every workbook open in this Excel instance. The one added above
        ' has just been saved, so closing it does not ask to save.
        objExcel.Workbooks.Close()
        ' Quit ends the Excel instance created at the start of the workbook steps, after the save
        ' and close above.
        objExcel.Application.Quit()


        ' The three references are cleared in sheet, workbook, application order, which drops this
        ' method's handles on the COM objects. The underlying COM references are released when the
        ' runtime collects their wrappers.
        objSheet = Nothing
        objBooks = Nothing
        objExcel = Nothing

        ' CopyFilesAndLaunch runs only on this path. Every early return above skips it, so when it
        ' runs, both the text file and the workbook have been written during this call.
        CopyFilesAndLaunch()
    End Sub

End Class
End Namespace
