' Starts Excel through COM automation, fills the first worksheet of a new workbook with a fixed
' header layout, and writes that workbook to disk. Every cell address, header text, number format
' and message string is fetched at run time from the lookup-table classes by integer key, so the
' layout's content lives in those tables rather than here. Control runs straight through one
' method: create Excel, stop with an error box if that failed, apply the layout while ProgressBar
' steps through fixed percentages, then save, quit, update RefreshButton2, confirm and drop the
' COM references. Because it reads and writes form controls directly, it must run on the form's UI
' thread.
Imports App.Lookup
Imports Messages

Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds the fixed report layout on a blank worksheet: column widths, column number formats,
    ''' bold header cells and red columns. It then saves the workbook to the path already chosen in
    ''' SaveDialog, quits Excel, and confirms to the user. Progress is shown on ProgressBar
    ''' throughout, and the bar is reset to 0 afterwards.
    ''' </summary>
    Private Sub ExportToExcel2()


        ' Maximum is forced to 100 so every later Value assignment reads as a percentage. The
        ' WinForms ProgressBar throws ArgumentOutOfRangeException for a Value outside
        ' Minimum..Maximum, so each checkpoint below has to stay within 0 to 100, provided Minimum
        ' is not raised elsewhere.
        ProgressBar.Maximum = 100
        ' Resetting to 0 at the start matters after a failed save, which leaves the bar at 100,
        ' because the reset at the end of the method is only reached on the success path.
        ProgressBar.Value = 0
        ' Starts as Nothing so the check after the Try block can tell whether creating the
        ' Application succeeded.
        Dim xlApp As Excel.Application = Nothing
        Try
            ' Creating the Application object starts an Excel process through COM. If Excel is
            ' missing or cannot be started, the exception is swallowed by the empty Catch and
            ' xlApp stays Nothing. Only this one statement is guarded here.
            xlApp = New Excel.Application
        Catch
        End Try
        Dim xlBook As Excel.Workbook
        Dim xlSheet As Excel.Worksheet
        Dim sheet As Excel.Worksheet
        ' This is the only failure handled before any workbook exists. It returns with the bar at
        ' 0, nothing saved and RefreshButton2 untouched.
        If xlApp Is Nothing Then
            ' Both the message and the caption come from lookup tables. The Error icon and the
            ' single OK button make the call block until the user dismisses it.
            MessageBox.Show(LookupTables.GetText(393197195), LookupTables3.GetText(393197390), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Leaving here, before Workbooks.Add, means no workbook or worksheet was created, so
            ' there is nothing to close or release on this path.
            Exit Sub

        End If
        ' Workbooks.Add with no argument creates a new blank workbook in this Excel instance.
        ' Every cell starts empty, so the layout below never has to clear earlier content.
        xlBook = xlApp.Workbooks.Add()
        ' Excel collections are 1-based, so index 1 is the first worksheet of the new book. The
        ' collection returns Object, and the assignment to a Worksheet variable relies on VB's
        ' implicit conversion.
        xlSheet = xlBook.Worksheets(1)

        ' sheet is a second reference to the same worksheet, not a copy. Formatting written
        ' through it is what ends up in xlBook when the book is saved.
        sheet = xlSheet

        ' Every call in this block targets the one worksheet. Each .Range argument is an address
        ' string fetched from a lookup class by integer key. A key number identifies text only
        ' within its own class, so the same number on two classes need not give the same address.
        ' If two keys resolve to overlapping cells, the later assignment wins, which makes the
        ' order of the lines significant.
        With sheet
            ' Setting ColumnWidth on .Columns applies one width of 30 character units to every
            ' column of the sheet at once. That is why no per-column width appears further down.
            .Columns.ColumnWidth = 30
            ' EntireColumn widens the looked-up range to its full column or columns. The format
            ' therefore covers every row, including the header row and any data later written into
            ' this sheet. A number format changes only how values are displayed, never the stored
            ' values.
            .Range(LookupTables2.GetString(393197212)).EntireColumn.Cells.NumberFormat = StringTables.GetText(1577520652)
            ' Headers are written in two steps: text goes into one looked-up range, then Font.Bold
            ' is set on a range fetched by a different key. The two addresses are not tied
            ' together in code, so moving a header means changing both keys to keep the text and
            ' the bold in step.
            .Range(LookupTables7.GetText(393197283)).Value = LookupTables7.GetText(393196264)
            ' Bold is applied to the range as a whole. If the looked-up address covers several
            ' cells, all of them turn bold, not only the one holding header text.
            .Range(Lexicon.GetText(393197299)).Font.Bold = True
            ' Excel parses a string assigned to Range.Value the same way it parses typed input.
            ' Header text that looks like a number or a date could therefore be converted,
            ' depending on the column's format.
            .Range(LookupTables.GetText(393197211)).Value = LookupTables.GetText(393195889)

            .Range(LookupTables2.GetString(393197203)).Font.Bold = True
            ' Same key number as the previous value line but a different class, so this is a
            ' separate lookup that may return a different address and text.
            .Range(LookupTables5.GetText(393197211)).Value = LookupTables5.GetText(393196306)
            .Range(LookupTables4.GetText(393197188)).Font.Bold = True
            .Range(StringTables.GetText(1577520641)).Value = StringTables.GetText(1577519744)
            .Range(LookupTables7.GetText(393197295)).Font.Bold = True
            .Range(LookupTables6.GetText(393197308)).Value = LookupTables6.GetText(393196551)
            .Range(LookupTables.GetText(393195888)).Font.Bold = True
            .Range(StringTable.GetText(393195808)).Value = StringTable.GetText(393196313)
            .Range(LookupTables5.GetText(393197185)).Font.Bold = True
            .Range(LookupTables3.GetText(393196242)).Value = LookupTables3.GetText(393196241)
            .Range(StringTables.GetText(1577520739)).Font.Bold = True
            .Range(Lexicon.GetText(393197296)).Value = Lexicon.GetText(393196340)
            .Range(LookupTables6.GetText(393196941)).Font.Bold = True
            .Range(LookupTables2.GetString(393196665)).Value = LookupTables2.GetString(393197206)
            .Range(StringTable.GetText(393197306)).Font.Bold = True
            .Range(LookupTables4.GetText(393197229)).Value = LookupTables4.GetText(393196694)
            .Range(LookupTables3.GetText(393197304)).Font.Bold = True

            .Range(LookupTables7.GetText(393197192)).Value = LookupTables7.GetText(393197239)
            .Range(Lexicon.GetText(393196418)).Font.Bold = True
            .Range(LookupTables.GetText(393195895)).Value = LookupTables.GetText(393196343)
            .Range(LookupTables2.GetString(393196385)).Font.Bold = True
            ' Progress checkpoints are fixed by their place in the code, not computed from how
            ' many cells are done. The bar jumps in steps that do not match the amount of work
            ' between them.
            ProgressBar.Value = 20
            ' This LookupTables2 format key is applied again to another column further down, so
            ' both columns share whatever format string the table holds under that key.
            .Range(StringTables.GetText(1577520756)).EntireColumn.Cells.NumberFormat = LookupTables2.GetString(393197226)
            .Range(StringTable.GetText(393196331)).Value = StringTable.GetText(393196766)
            .Range(LookupTables5.GetText(393196596)).Font.Bold = True

            ProgressBar.Value = 30
            ' This format comes from LookupTables5. Later column formats with the same key number
            ' come from LookupTables, so they are separate entries even though the number matches.
            .Range(Lexicon.GetText(393196995)).EntireColumn.Cells.NumberFormat = LookupTables5.GetText(393197215)

            .Range(LookupTables4.GetText(393196313)).Value = LookupTables4.GetText(393196421)
            .Range(LookupTables3.GetText(393196385)).Font.Bold = True
            .Range(LookupTables7.GetText(393196292)).EntireColumn.Cells.NumberFormat = StringTable.GetText(393197210)
            .Range(LookupTables5.GetText(393197214)).Value = LookupTables5.GetText(393196378)
            .Range(LookupTables4.GetText(393197217)).Font.Bold = True
            ' VB's RGB packs red into the low byte: RGB(255, 0, 0) = 255 + 0*256 + 0*65536 = 255.
            ' Excel's Font.Color uses the same red-low order, so 255 displays as pure red. The
            ' empty parentheses after Color are just the property access.
            .Range(StringTables.GetText(1577520750)).Font.Color() = RGB(255, 0, 0)
            .Range(LookupTables6.GetText(393197185)).Value = LookupTables6.GetText(393196548)
            .Range(LookupTables.GetText(393195894)).Font.Bold = True
            .Range(StringTable.GetText(393196330)).Font.Color() = RGB(255, 0, 0)
            .Range(LookupTables3.GetText(393196384)).Value = LookupTables3.GetText(393196391)
            .Range(StringTables.GetText(1577519503)).Font.Bold = True

            .Range(Lexicon.GetText(393197187)).Value = Lexicon.GetText(393196498)
            .Range(LookupTables6.GetText(393196265)).Font.Bold = True
            .Range(LookupTables2.GetString(393197194)).Value = LookupTables2.GetString(393196318)
            .Range(StringTable.GetText(393195815)).Font.Bold = True
            .Range(LookupTables4.GetText(393195862)).Value = LookupTables4.GetText(393196613)
            .Range(LookupTables3.GetText(393196568)).Font.Bold = True
            .Range(LookupTables7.GetText(393196410)).Value = LookupTables7.GetText(393196271)
            .Range(Lexicon.GetText(393196999)).Font.Bold = True

            ' Here the address and the text come from neighbouring key numbers of the same class.
            ' Nothing in the code relies on keys being adjacent; each call is an independent
            ' lookup.
            .Range(LookupTables.GetText(393196358)).Value = LookupTables.GetText(393196357)
            .Range(LookupTables2.GetString(393196316)).Font.Bold = True

            ' Font colour and cell value are independent properties. Setting the red colour before
            ' the value is written, as here, gives the same result as setting it after, because
            ' writing Value does not reset the font.
            .Range(LookupTables5.GetText(393196584)).Font.Color() = RGB(255, 0, 0)
            .Range(StringTables.GetText(1577519496)).Value = StringTables.GetText(1577519497)
            .Range(LookupTables7.GetText(393196311)).Font.Bold = True

            .Range(LookupTables6.GetText(393196667)).Value = LookupTables6.GetText(393196692)
            .Range(LookupTables.GetText(393196299)).Font.Bold = True

            .Range(StringTable.GetText(393196725)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196640)
            .Range(Lexicon.GetText(393196996)).Value = Lexicon.GetText(393195880)
            .Range(LookupTables6.GetText(393197210)).Font.Bold = True

            ' Each red range is its own lookup. Adding another red column means adding another
            ' Font.Color line with its own key; there is no shared list of red columns.
            .Range(LookupTables2.GetString(393197231)).Font.Color() = RGB(255, 0, 0)
            ProgressBar.Value = 40
            .Range(LookupTables7.GetText(393196409)).Value = LookupTables7.GetText(393196755)
            .Range(Lexicon.GetText(393196692)).Font.Bold = True
            .Range(LookupTables.GetText(393196597)).Value = LookupTables.GetText(393196356)
            .Range(LookupTables2.GetString(393197230)).Font.Bold = True

            .Range(LookupTables5.GetText(393196578)).Value = LookupTables5.GetText(393196231)
            .Range(LookupTables4.GetText(393197210)).Font.Bold = True
            .Range(StringTables.GetText(1577520063)).Value = StringTables.GetText(1577520095)
            .Range(LookupTables7.GetText(393196270)).Font.Bold = True
            .Range(LookupTables6.GetText(393196264)).Value = LookupTables6.GetText(393196271)
            .Range(LookupTables.GetText(393196692)).Font.Bold = True
            .Range(StringTable.GetText(393196396)).Value = StringTable.GetText(393196318)
            .Range(LookupTables5.GetText(393196646)).Font.Bold = True

            .Range(LookupTables3.GetText(393196562)).Value = LookupTables3.GetText(393196378)
            .Range(StringTables.GetText(1577519498)).Font.Bold = True

            .Range(Lexicon.GetText(393196605)).Value = Lexicon.GetText(393196501)
            .Range(LookupTables6.GetText(393196270)).Font.Bold = True
            .Range(LookupTables2.GetString(393196311)).Value = LookupTables2.GetString(393196793)
            .Range(StringTable.GetText(393195814)).Font.Bold = True

            .Range(LookupTables4.GetText(393195861)).Value = LookupTables4.GetText(393195860)
            .Range(LookupTables3.GetText(393196639)).Font.Bold = True

            .Range(LookupTables7.GetText(393196412)).Value = LookupTables7.GetText(393196753)
            .Range(Lexicon.GetText(393196674)).Font.Bold = True
            .Range(LookupTables.GetText(393196584)).Value = LookupTables.GetText(393196472)
            .Range(LookupTables2.GetString(393196234)).Font.Bold = True
            ' This Lexicon format key is reused for two more columns later in the block. All three
            ' columns get the same display format, and changing that table entry changes all of
            ' them.
            .Range(LookupTables5.GetText(393196568)).EntireColumn.Cells.NumberFormat = Lexicon.GetText(393197297)
            .Range(LookupTables6.GetText(393196269)).Value = LookupTables6.GetText(393196287)
            .Range(LookupTables.GetText(393196297)).Font.Bold = True
            ' Reaching this checkpoint means every earlier line ran. Any COM error raised inside
            ' the block leaves the method at once, with the bar at its last value and Excel
            ' objects still referenced.
            ProgressBar.Value = 50
            .Range(LookupTables3.GetText(393196289)).Value = LookupTables3.GetText(393196240)
            .Range(StringTables.GetText(1577519499)).Font.Bold = True
            .Range(Lexicon.GetText(393196365)).Value = Lexicon.GetText(393196364)
            .Range(LookupTables6.GetText(393196268)).Font.Bold = True
            .Range(LookupTables2.GetString(393196233)).Value = LookupTables2.GetString(393196232)
            .Range(StringTable.GetText(393196715)).Font.Bold = True
            .Range(LookupTables4.GetText(393196454)).Value = LookupTables4.GetText(393195884)
            .Range(LookupTables3.GetText(393196565)).Font.Bold = True
            .Range(LookupTables7.GetText(393196400)).Value = LookupTables7.GetText(393196407)
            .Range(Lexicon.GetText(393196587)).Font.Bold = True
            .Range(LookupTables.GetText(393196302)).Value = LookupTables.GetText(393196398)
            .Range(LookupTables2.GetString(393196239)).Font.Bold = True
            .Range(LookupTables5.GetText(393196371)).EntireColumn.Cells.NumberFormat = Lexicon.GetText(393197297)
            .Range(LookupTables6.GetText(393196665)).Value = LookupTables6.GetText(393196203)
            .Range(LookupTables.GetText(393196588)).Font.Bold = True
            .Range(StringTable.GetText(393196713)).Value = StringTable.GetText(393196712)
            .Range(LookupTables5.GetText(393196560)).Font.Bold = True
            .Range(LookupTables3.GetText(393196247)).Value = LookupTables3.GetText(393196350)
            .Range(StringTables.GetText(1577519980)).Font.Bold = True
            .Range(Lexicon.GetText(393195887)).Value = Lexicon.GetText(393196488)
            .Range(LookupTables6.GetText(393196295)).Font.Bold = True
            .Range(LookupTables2.GetString(393196238)).Value = LookupTables2.GetString(393196237)
            .Range(StringTable.GetText(393196332)).Font.Bold = True
            .Range(LookupTables4.GetText(393196687)).Value = LookupTables4.GetText(393195851)
            .Range(LookupTables3.GetText(393196292)).Font.Bold = True
            .Range(LookupTables7.GetText(393196627)).Value = LookupTables7.GetText(393196626)
            .Range(Lexicon.GetText(393195886)).Font.Bold = True
            .Range(LookupTables.GetText(393195893)).Value = LookupTables.GetText(393195892)
            .Range(LookupTables2.GetString(393196389)).Font.Bold = True

            .Range(LookupTables5.GetText(393196230)).Value = LookupTables5.GetText(393196229)
            .Range(LookupTables4.GetText(393196445)).Font.Bold = True

            ' Second use of the LookupTables2 format key that was applied earlier, so these two
            ' columns always display alike.
            .Range(StringTables.GetText(1577519983)).EntireColumn.Cells.NumberFormat = LookupTables2.GetString(393197226)
            .Range(StringTable.GetText(393196706)).Value = StringTable.GetText(393196322)
            .Range(LookupTables5.GetText(393196228)).Font.Bold = True

            ' LookupTables.GetText(393197215) is applied to this column and to two more further
            ' down. Editing that single table entry changes the format of all three columns.
            .Range(LookupTables3.GetText(393196246)).EntireColumn.Cells.NumberFormat = LookupTables.GetText(393197215)

            .Range(LookupTables2.GetString(393196671)).Value = LookupTables2.GetString(393196670)
            .Range(StringTable.GetText(393196592)).Font.Bold = True
            .Range(LookupTables4.GetText(393196591)).Value = LookupTables4.GetText(393195850)

            .Range(LookupTables3.GetText(393196552)).Font.Bold = True

            .Range(LookupTables7.GetText(393196565)).Value = LookupTables7.GetText(393196269)
            .Range(Lexicon.GetText(393196423)).Font.Bold = True
            .Range(LookupTables.GetText(393195883)).Value = LookupTables.GetText(393195882)
            .Range(LookupTables2.GetString(393196298)).Font.Bold = True
            .Range(LookupTables5.GetText(393196637)).Value = LookupTables5.GetText(393195835)
            .Range(LookupTables4.GetText(393196317)).Font.Bold = True
            .Range(StringTables.GetText(1577520229)).Value = StringTables.GetText(1577520230)
            .Range(LookupTables7.GetText(393196268)).Font.Bold = True
            .Range(LookupTables6.GetText(393196259)).Value = LookupTables6.GetText(393196258)
            .Range(LookupTables.GetText(393196478)).Font.Bold = True
            .Range(StringTable.GetText(393195813)).Value = StringTable.GetText(393196462)
            .Range(LookupTables5.GetText(393196474)).Font.Bold = True
            .Range(LookupTables3.GetText(393196380)).EntireColumn.Cells.NumberFormat = LookupTables.GetText(393197215)
            .Range(LookupTables2.GetString(393196656)).Value = LookupTables2.GetString(393196303)
            .Range(StringTable.GetText(393195812)).Font.Bold = True
            .Range(LookupTables4.GetText(393195849)).Value = LookupTables4.GetText(393196533)
            .Range(LookupTables3.GetText(393196245)).Font.Bold = True

            ProgressBar.Value = 60
            .Range(LookupTables.GetText(393196568)).Value = LookupTables.GetText(393196417)
            .Range(LookupTables2.GetString(393196302)).Font.Bold = True
            .Range(LookupTables5.GetText(393195834)).Value = LookupTables5.GetText(393195833)
            .Range(LookupTables4.GetText(393196577)).Font.Bold = True
            .Range(StringTables.GetText(1577520371)).Value = StringTables.GetText(1577520074)
            .Range(LookupTables7.GetText(393196555)).Font.Bold = True
            .Range(LookupTables6.GetText(393196577)).Value = LookupTables6.GetText(393196257)
            .Range(LookupTables.GetText(393196673)).Font.Bold = True

            .Range(StringTable.GetText(393195803)).Value = StringTable.GetText(393195802)
            .Range(LookupTables5.GetText(393196368)).Font.Bold = True

            .Range(LookupTables3.GetText(393196244)).Value = LookupTables3.GetText(393196235)
            .Range(StringTables.GetText(1577520044)).Font.Bold = True

            .Range(Lexicon.GetText(393195885)).Value = Lexicon.GetText(393195884)
            .Range(LookupTables6.GetText(393196256)).Font.Bold = True
            .Range(LookupTables2.GetString(393196236)).Value = LookupTables2.GetString(393196782)
            .Range(StringTable.GetText(393196711)).Font.Bold = True

            ' This LookupTables6 format key is applied again to a later column, so the two columns
            ' always share one format.
            .Range(LookupTables4.GetText(393196685)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables.GetText(393196294)).Value = LookupTables.GetText(393195899)
            .Range(LookupTables2.GetString(393196288)).Font.Bold = True

            .Range(LookupTables5.GetText(393196374)).Value = LookupTables5.GetText(393196373)
            .Range(LookupTables4.GetText(393195848)).Font.Bold = True
            .Range(StringTables.GetText(1577519540)).Value = StringTables.GetText(1577520118)
            .Range(LookupTables7.GetText(393196259)).Font.Bold = True
            .Range(LookupTables6.GetText(393196409)).Value = LookupTables6.GetText(393196285)
            .Range(LookupTables.GetText(393195881)).Font.Bold = True

            .Range(StringTable.GetText(393196376)).Value = StringTable.GetText(393196383)

            .Range(LookupTables5.GetText(393195832)).Font.Bold = True

            ProgressBar.Value = 70
            .Range(Lexicon.GetText(393196572)).Value = Lexicon.GetText(393196487)
            .Range(LookupTables6.GetText(393196583)).Font.Bold = True
            .Range(LookupTables2.GetString(393196576)).Value = LookupTables2.GetString(393196227)
            .Range(StringTable.GetText(393196382)).Font.Bold = True
            .Range(LookupTables4.GetText(393196672)).Value = LookupTables4.GetText(393196679)
            .Range(LookupTables3.GetText(393196414)).Font.Bold = True
            .Range(LookupTables7.GetText(393196258)).Value = LookupTables7.GetText(393196257)
            .Range(Lexicon.GetText(393196478)).Font.Bold = True
            .Range(LookupTables.GetText(393195880)).Value = LookupTables.GetText(393195887)
            .Range(LookupTables2.GetString(393196226)).Font.Bold = True

            .Range(LookupTables5.GetText(393195839)).Value = LookupTables5.GetText(393195838)
            .Range(LookupTables4.GetText(393196435)).Font.Bold = True

            .Range(StringTables.GetText(1577520226)).Value = StringTables.GetText(1577519541)
            .Range(LookupTables7.GetText(393196392)).Font.Bold = True
            ' This LookupTables4 format key appears nowhere else in the method. Its column's
            ' format can therefore be changed without affecting any other column.
            .Range(LookupTables6.GetText(393196651)).EntireColumn.Cells.NumberFormat = LookupTables4.GetText(393197204)
            .Range(LookupTables3.GetText(393196403)).Value = LookupTables3.GetText(393196402)
            .Range(StringTables.GetText(1577520227)).Font.Bold = True
            .Range(Lexicon.GetText(393195875)).Value = Lexicon.GetText(393195874)
            .Range(LookupTables6.GetText(393196263)).Font.Bold = True
            .Range(LookupTables2.GetString(393196379)).Value = LookupTables2.GetString(393196225)
            .Range(StringTable.GetText(393195801)).Font.Bold = True
            .Range(LookupTables4.GetText(393196433)).EntireColumn.Cells.NumberFormat = LookupTables6.GetText(393197216)
            .Range(LookupTables.GetText(393196676)).Value = LookupTables.GetText(393195886)
            .Range(LookupTables2.GetString(393196650)).Font.Bold = True
            .Range(LookupTables5.GetText(393196625)).EntireColumn.Cells.NumberFormat = Lexicon.GetText(393197297)
            .Range(LookupTables6.GetText(393196350)).Value = LookupTables6.GetText(393196956)
            .Range(LookupTables.GetText(393196554)).Font.Bold = True
            .Range(StringTable.GetText(393196571)).Value = StringTable.GetText(393195800)
            .Range(LookupTables5.GetText(393196556)).Font.Bold = True
            .Range(LookupTables3.GetText(393196545)).Value = LookupTables3.GetText(393196165)
            .Range(StringTables.GetText(1577519542)).Font.Bold = True
            .Range(Lexicon.GetText(393196537)).Value = Lexicon.GetText(393196461)
            .Range(LookupTables6.GetText(393196262)).Font.Bold = True
            .Range(LookupTables2.GetString(393196294)).Value = LookupTables2.GetString(393196224)
            .Range(StringTable.GetText(393196698)).Font.Bold = True
            .Range(LookupTables4.GetText(393196310)).Value = LookupTables4.GetText(393196309)
            .Range(LookupTables3.GetText(393196621)).Font.Bold = True
            .Range(LookupTables7.GetText(393196256)).Value = LookupTables7.GetText(393196796)
            .Range(Lexicon.GetText(393195873)).Font.Bold = True
            .Range(LookupTables.GetText(393196476)).Value = LookupTables.GetText(393195885)
            .Range(LookupTables2.GetString(393196231)).Font.Bold = True
            .Range(LookupTables5.GetText(393196466)).Value = LookupTables5.GetText(393196303)
            .Range(LookupTables4.GetText(393196566)).Font.Bold = True
            .Range(StringTables.GetText(1577520366)).Value = StringTables.GetText(1577519543)
            .Range(LookupTables7.GetText(393196622)).Font.Bold = True
            .Range(LookupTables6.GetText(393196343)).Value = LookupTables6.GetText(393196342)
            .Range(LookupTables.GetText(393196556)).Font.Bold = True
            .Range(StringTable.GetText(393196573)).Value = StringTable.GetText(393195807)
            .Range(LookupTables5.GetText(393196546)).Font.Bold = True
            .Range(LookupTables3.GetText(393196551)).EntireColumn.Cells.NumberFormat = LookupTables.GetText(393197215)
            .Range(LookupTables2.GetString(393196230)).Value = LookupTables2.GetString(393196348)
            .Range(StringTable.GetText(393196572)).Font.Bold = True
            .Range(LookupTables4.GetText(393196555)).Value = LookupTables4.GetText(393195872)
            .Range(LookupTables3.GetText(393196373)).Font.Bold = True
            ProgressBar.Value = 80
            .Range(LookupTables.GetText(393196465)).Value = LookupTables.GetText(393196464)
            .Range(LookupTables2.GetString(393196229)).Font.Bold = True
            .Range(LookupTables5.GetText(393196355)).Value = LookupTables5.GetText(393196349)
            .Range(LookupTables4.GetText(393196795)).Font.Bold = True

            ' A single red range set between headers. Like the other red ranges, it changes only
            ' the font colour, not the value or the bold state.
            .Range(StringTables.GetText(1577519957)).Font.Color() = RGB(255, 0, 0)

            .Range(LookupTables6.GetText(393196261)).Value = LookupTables6.GetText(393196273)
            .Range(LookupTables.GetText(393196544)).Font.Bold = True
            .Range(StringTable.GetText(393196561)).Value = StringTable.GetText(393196296)
            .Range(LookupTables5.GetText(393195837)).Font.Bold = True
            .Range(LookupTables3.GetText(393196234)).Value = LookupTables3.GetText(393196746)
            .Range(StringTables.GetText(1577520363)).Font.Bold = True
            .Range(Lexicon.GetText(393196546)).Value = Lexicon.GetText(393196095)
            .Range(LookupTables6.GetText(393196569)).Font.Bold = True
            ' From here to the end of the block the bar stays at 90 across the longest stretch of
            ' cells. The jump to 100 comes only after the last header has been written.
            ProgressBar.Value = 90
            .Range(LookupTables4.GetText(393196437)).Value = LookupTables4.GetText(393196436)
            .Range(LookupTables3.GetText(393196233)).Font.Bold = True
            .Range(LookupTables7.GetText(393196300)).Value = LookupTables7.GetText(393196762)
            .Range(Lexicon.GetText(393196799)).Font.Bold = True
            .Range(LookupTables.GetText(393196412)).Value = LookupTables.GetText(393196403)
            .Range(LookupTables2.GetString(393196652)).Font.Bold = True
            .Range(LookupTables5.GetText(393195836)).Value = LookupTables5.GetText(393195827)
            .Range(LookupTables4.GetText(393196557)).Font.Bold = True
            .Range(StringTables.GetText(1577520279)).Value = StringTables.GetText(1577519536)
            .Range(LookupTables7.GetText(393196263)).Font.Bold = True
            .Range(LookupTables6.GetText(393196404)).Value = LookupTables6.GetText(393196395)
            .Range(LookupTables.GetText(393196548)).Font.Bold = True
            .Range(StringTable.GetText(393196564)).Value = StringTable.GetText(393196753)
            .Range(LookupTables5.GetText(393196551)).Font.Bold = True
            .Range(LookupTables3.GetText(393196548)).Value = LookupTables3.GetText(393196392)
            .Range(StringTables.GetText(1577520150)).Font.Bold = True
            .Range(Lexicon.GetText(393195872)).Value = Lexicon.GetText(393196448)
            .Range(LookupTables6.GetText(393196999)).Font.Bold = True
            .Range(LookupTables2.GetString(393196381)).Value = LookupTables2.GetString(393196228)
            .Range(StringTable.GetText(393195806)).Font.Bold = True
            .Range(LookupTables4.GetText(393196431)).Value = LookupTables4.GetText(393196430)
            .Range(LookupTables3.GetText(393196232)).Font.Bold = True
            .Range(LookupTables7.GetText(393196288)).Value = LookupTables7.GetText(393196760)
            .Range(Lexicon.GetText(393196787)).Font.Bold = True
            .Range(LookupTables.GetText(393196785)).EntireColumn.Cells.NumberFormat = LookupTables3.GetText(393196387)
            .Range(StringTables.GetText(1577519537)).Value = StringTables.GetText(1577519908)
            .Range(LookupTables7.GetText(393196295)).Font.Bold = True
            .Range(LookupTables6.GetText(393196260)).Value = LookupTables6.GetText(393196205)
            .Range(LookupTables.GetText(393195884)).Font.Bold = True
            ' Format strings and addresses are drawn from the same lookup classes. The code passes
            ' both to Excel simply as strings, so the class a key belongs to says nothing about
            ' which kind of text it holds.
            .Range(StringTable.GetText(393195805)).EntireColumn.Cells.NumberFormat = LookupTables7.GetText(393196262)
            .Range(Lexicon.GetText(393196784)).Value = Lexicon.GetText(393196529)
            .Range(LookupTables6.GetText(393196251)).Font.Bold = True
            .Range(LookupTables2.GetString(393196409)).Value = LookupTables2.GetString(393196166)
            .Range(StringTable.GetText(393196691)).Font.Bold = True
            .Range(LookupTables4.GetText(393196300)).Value = LookupTables4.GetText(393196291)
            .Range(LookupTables3.GetText(393196731)).Font.Bold = True
            .Range(LookupTables7.GetText(393196613)).Value = LookupTables7.GetText(393196612)
            .Range(Lexicon.GetText(393195879)).Font.Bold = True
            .Range(LookupTables.GetText(393195875)).Value = LookupTables.GetText(393195874)
            .Range(LookupTables2.GetString(393196633)).Font.Bold = True

            ' The lookup class changes from line to line in this stretch, but the class has no
            ' effect on how Excel treats the address or text it supplies. Only the returned string
            ' matters.
            .Range(LookupTables5.GetText(393196623)).Value = LookupTables5.GetText(393195826)
            .Range(LookupTables4.GetText(393196794)).Font.Bold = True
            .Range(StringTables.GetText(1577520157)).Value = StringTables.GetText(1577520103)
            .Range(LookupTables7.GetText(393196261)).Font.Bold = True
            .Range(LookupTables6.GetText(393196328)).Value = LookupTables6.GetText(393196335)
            .Range(LookupTables.GetText(393196468)).Font.Bold = True
            .Range(StringTable.GetText(393196375)).Value = StringTable.GetText(393196288)
            .Range(LookupTables5.GetText(393196458)).Font.Bold = True
            .Range(LookupTables3.GetText(393196360)).Value = LookupTables3.GetText(393196337)
            .Range(StringTables.GetText(1577519538)).Font.Bold = True
            .Range(Lexicon.GetText(393195878)).Value = Lexicon.GetText(393196087)
            .Range(LookupTables6.GetText(393196250)).Font.Bold = True
            .Range(LookupTables2.GetString(393196414)).Value = LookupTables2.GetString(393196753)
            .Range(StringTable.GetText(393195804)).Font.Bold = True
            .Range(LookupTables4.GetText(393196411)).Value = LookupTables4.GetText(393196410)
            .Range(LookupTables3.GetText(393196733)).Font.Bold = True
            .Range(LookupTables7.GetText(393196735)).Value = LookupTables7.GetText(393196734)
            .Range(Lexicon.GetText(393195877)).Font.Bold = True
            .Range(LookupTables.GetText(393195873)).Value = LookupTables.GetText(393195872)
            .Range(LookupTables2.GetString(393196627)).Font.Bold = True

            .Range(LookupTables5.GetText(393196609)).Value = LookupTables5.GetText(393195825)
            .Range(LookupTables4.GetText(393196792)).Font.Bold = True
            .Range(StringTables.GetText(1577520159)).Value = StringTables.GetText(1577520108)
            .Range(LookupTables7.GetText(393196260)).Font.Bold = True
            .Range(LookupTables6.GetText(393196322)).Value = LookupTables6.GetText(393196321)
            .Range(LookupTables.GetText(393196456)).Font.Bold = True
            .Range(StringTable.GetText(393196363)).Value = StringTable.GetText(393196292)
            .Range(LookupTables5.GetText(393196456)).Font.Bold = True
            .Range(LookupTables3.GetText(393196366)).Value = LookupTables3.GetText(393196343)
            .Range(StringTables.GetText(1577519539)).Font.Bold = True
            .Range(Lexicon.GetText(393195876)).Value = Lexicon.GetText(393196075)
            .Range(LookupTables6.GetText(393196249)).Font.Bold = True
            .Range(LookupTables2.GetString(393196403)).Value = LookupTables2.GetString(393196757)
            .Range(StringTable.GetText(393195795)).Font.Bold = True
            .Range(LookupTables4.GetText(393196402)).Value = LookupTables4.GetText(393196401)
            .Range(LookupTables3.GetText(393196727)).Font.Bold = True
            .Range(LookupTables7.GetText(393196721)).Value = LookupTables7.GetText(393196720)
            .Range(Lexicon.GetText(393195867)).Font.Bold = True
            .Range(LookupTables.GetText(393195879)).Value = LookupTables.GetText(393195878)
            .Range(LookupTables2.GetString(393196629)).Font.Bold = True
            .Range(LookupTables5.GetText(393196731)).Value = LookupTables5.GetText(393195824)
            .Range(LookupTables4.GetText(393196798)).Font.Bold = True
            .Range(StringTables.GetText(1577520153)).Value = StringTables.GetText(1577520105)
            .Range(LookupTables7.GetText(393196251)).Font.Bold = True
            .Range(LookupTables6.GetText(393196324)).Value = LookupTables6.GetText(393196315)
            .Range(LookupTables.GetText(393196460)).Font.Bold = True
            .Range(StringTable.GetText(393196367)).Value = StringTable.GetText(393196408)
            .Range(LookupTables5.GetText(393196462)).Font.Bold = True
            .Range(LookupTables3.GetText(393196364)).Value = LookupTables3.GetText(393196341)
            .Range(StringTables.GetText(1577519548)).Font.Bold = True
            .Range(Lexicon.GetText(393195866)).Value = Lexicon.GetText(393196079)
            .Range(LookupTables6.GetText(393196248)).Font.Bold = True
            .Range(LookupTables2.GetString(393196400)).Value = LookupTables2.GetString(393196745)
            .Range(StringTable.GetText(393195794)).Font.Bold = True
            .Range(LookupTables4.GetText(393196393)).Value = LookupTables4.GetText(393196392)
            .Range(LookupTables3.GetText(393196713)).Font.Bold = True
            .Range(LookupTables7.GetText(393196715)).Value = LookupTables7.GetText(393196714)
            .Range(Lexicon.GetText(393195865)).Font.Bold = True
            .Range(LookupTables.GetText(393195877)).Value = LookupTables.GetText(393195876)
            .Range(LookupTables2.GetString(393196623)).Font.Bold = True

            .Range(LookupTables5.GetText(393196733)).Value = LookupTables5.GetText(393195831)
            .Range(LookupTables4.GetText(393196796)).Font.Bold = True
            .Range(StringTables.GetText(1577520155)).Value = StringTables.GetText(1577520022)
            .Range(LookupTables7.GetText(393196250)).Font.Bold = True
            .Range(LookupTables6.GetText(393196318)).Value = LookupTables6.GetText(393196317)
            .Range(LookupTables.GetText(393196448)).Font.Bold = True
            .Range(StringTable.GetText(393196355)).Value = StringTable.GetText(393196412)
            .Range(LookupTables5.GetText(393196460)).Font.Bold = True
            .Range(LookupTables3.GetText(393196354)).Value = LookupTables3.GetText(393196331)
            .Range(StringTables.GetText(1577519549)).Font.Bold = True
            .Range(Lexicon.GetText(393195864)).Value = Lexicon.GetText(393196067)
            .Range(LookupTables6.GetText(393196255)).Font.Bold = True
            .Range(LookupTables2.GetString(393196405)).Value = LookupTables2.GetString(393196749)
            .Range(StringTable.GetText(393195793)).Font.Bold = True
            .Range(LookupTables4.GetText(393196384)).Value = LookupTables4.GetText(393196391)
            .Range(LookupTables3.GetText(393196707)).Font.Bold = True
            .Range(LookupTables7.GetText(393196717)).Value = LookupTables7.GetText(393196716)
            .Range(Lexicon.GetText(393195871)).Font.Bold = True
            .Range(LookupTables.GetText(393195867)).Value = LookupTables.GetText(393195866)
            .Range(LookupTables2.GetString(393196609)).Font.Bold = True

            .Range(LookupTables5.GetText(393196727)).Value = LookupTables5.GetText(393195830)
            .Range(LookupTables4.GetText(393196786)).Font.Bold = True

            .Range(StringTables.GetText(1577520133)).Value = StringTables.GetText(1577520019)
            .Range(LookupTables7.GetText(393196249)).Font.Bold = True
            .Range(LookupTables6.GetText(393196304)).Value = LookupTables6.GetText(393196311)
            .Range(LookupTables.GetText(393196452)).Font.Bold = True
            .Range(StringTable.GetText(393196359)).Value = StringTable.GetText(393196400)
            .Range(LookupTables5.GetText(393196450)).Font.Bold = True
            .Range(LookupTables3.GetText(393196352)).Value = LookupTables3.GetText(393196329)
            .Range(StringTables.GetText(1577519550)).Font.Bold = True
            .Range(Lexicon.GetText(393195870)).Value = Lexicon.GetText(393196071)
            .Range(LookupTables6.GetText(393196254)).Font.Bold = True
            .Range(LookupTables2.GetString(393196394)).Value = LookupTables2.GetString(393196737)
            .Range(StringTable.GetText(393195792)).Font.Bold = True
            .Range(LookupTables4.GetText(393196383)).Value = LookupTables4.GetText(393196382)
            .Range(LookupTables3.GetText(393196709)).Font.Bold = True
            .Range(LookupTables7.GetText(393196711)).Value = LookupTables7.GetText(393196710)
            .Range(Lexicon.GetText(393195869)).Font.Bold = True
            .Range(LookupTables.GetText(393195865)).Value = LookupTables.GetText(393195864)
            .Range(LookupTables2.GetString(393196731)).Font.Bold = True

            .Range(LookupTables5.GetText(393196713)).Value = LookupTables5.GetText(393195829)
            .Range(LookupTables4.GetText(393196784)).Font.Bold = True

            .Range(StringTables.GetText(1577520135)).Value = StringTables.GetText(1577520024)
            .Range(LookupTables7.GetText(393196248)).Font.Bold = True
            .Range(LookupTables6.GetText(393196298)).Value = LookupTables6.GetText(393196297)
            .Range(LookupTables.GetText(393196440)).Font.Bold = True
            .Range(StringTable.GetText(393196475)).Value = StringTable.GetText(393196404)
            .Range(LookupTables5.GetText(393196448)).Font.Bold = True
            .Range(LookupTables3.GetText(393196358)).Value = LookupTables3.GetText(393196335)
            .Range(StringTables.GetText(1577519551)).Font.Bold = True
            .Range(Lexicon.GetText(393195868)).Value = Lexicon.GetText(393196059)
            .Range(LookupTables6.GetText(393196253)).Font.Bold = True
            .Range(LookupTables2.GetString(393196399)).Value = LookupTables2.GetString(393196741)
            .Range(StringTable.GetText(393195799)).Font.Bold = True
            .Range(LookupTables4.GetText(393196374)).Value = LookupTables4.GetText(393196373)
            .Range(LookupTables3.GetText(393196703)).Font.Bold = True
            .Range(LookupTables7.GetText(393196255)).Value = LookupTables7.GetText(393196254)
            .Range(Lexicon.GetText(393195859)).Font.Bold = True
            .Range(LookupTables.GetText(393196445)).Value = LookupTables.GetText(393195871)
            ' Last bold step of the layout. After the With block ends, no further cell is touched
            ' before saving.
            .Range(LookupTables2.GetString(393195835)).Font.Bold = True
        End With

        ' The bar reaches 100 before the save, so it already shows complete while SaveAs is
        ' writing the file.
        ProgressBar.Value = 100
        ' This clears only the alias. xlSheet still holds the worksheet until it is cleared after
        ' the confirmation.
        sheet = Nothing
        ' Keeps the Excel window hidden while saving and quitting, so the user sees only this form
        ' and its message boxes.
        xlApp.Visible = False
        ' This method never shows the dialog. SaveDialog.FileName must already hold the target
        ' path when it runs, and the workbook is written to exactly that path. If SaveAs throws,
        ' the workbook is closed unsaved and Excel quits, then the exception propagates to the
        ' caller.
        Try
            xlBook.SaveAs(SaveDialog.FileName)
        Catch
            ' Passing False discards the book without asking, so no save prompt holds up the Quit
            ' that follows.
            xlBook.Close(False)
            xlApp.Quit()
            ' A bare Throw rethrows the caught exception with its original stack trace. Everything
            ' after End Try is skipped, so the bar stays at 100 and RefreshButton2 is not changed
            ' on this path.
            Throw
        End Try
        ' Closes every workbook open in this Excel instance. The book was just written by SaveAs,
        ' so there are no unsaved changes to ask about.
        xlApp.Workbooks.Close()

        ' The Application property of an Application returns that same instance, so this quits the
        ' Excel started at the top of the method.
        xlApp.Application.Quit()

        ' RefreshButton2 is changed only on the success path. Its new colour and text remain on
        ' the form as a sign that the export finished, after the message box is gone.
        RefreshButton2.BackColor = Color.Aqua
        RefreshButton2.Text = LookupTables3.GetText(393196239)
        ' The confirmation is modal. The reference clearing and progress reset below wait until
        ' the user clicks OK, and the bar keeps showing 100 until then.
        MessageBox.Show(LookupTables3.GetText(393196238), LookupTables.GetText(393195870), MessageBoxButtons.OK, MessageBoxIcon.Information)
        ' Clearing the remaining references makes the runtime callable wrappers around the Excel
        ' COM objects unreachable. Until those wrappers are collected, they keep their COM
        ' references to Excel open.
        xlSheet = Nothing
        xlBook = Nothing
        xlApp = Nothing
        ' Reset last so the bar reads 0 for the next export. On the SaveAs failure path this line
        ' is not reached.
        ProgressBar.Value = 0
        ' Forces a collection now, so the wrappers released above are finalised sooner. Their COM
        ' references to Excel are then released without waiting for some later collection.
        GC.Collect()
    End Sub


End Class
End Namespace
