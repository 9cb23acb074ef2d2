Imports System.IO
Imports App.Lookup
Imports Messages

Namespace App.Export
Partial Public NotInheritable Class ExportForm
    Inherits Form

    ''' <summary>
    ''' Writes every row of ResultTable to a new Excel workbook: headings in row 1, per-column
    ''' number formats, then one sheet row per record. It saves the workbook under the startup
    ''' folder and then opens the mail-merge window. Exceptions from Excel outside the two Try
    ''' blocks are not caught here and reach the caller.
    ''' </summary>
    Private Sub ExportToExcel2()

        ' Progress is sized from the binding count, but the loop below advances it once per entry
        ' in ResultTable.Rows. The two counts must agree. ProgressBar throws
        ' ArgumentOutOfRangeException when Value is set above Maximum, so a binding count smaller
        ' than the row count would stop the export part-way through. With zero rows, Maximum and
        ' Value are both 0, the loop does nothing, and a workbook with headings only is saved.
        Dim rowCount As Integer = BindingContext(ResultTable).Count

        ' Maximum is set before Value is reset, so the reset can never be above it. When the new
        ' Maximum is lower than the Value left by an earlier run, ProgressBar lowers Value to the
        ' new Maximum by itself. For example, if a failed run left Value at 40 and this run has 10
        ' bindings, Maximum becomes 10, Value is pulled down to 10, and the next line sets it to
        ' 0.
        Progress.Maximum = rowCount
        ' Reset here as well as at the end, because the save-failure return below leaves the bar
        ' where it stopped.
        Progress.Value = 0

        ' The looked-up name is appended to StartupPath with no separator added, so the lookup has
        ' to supply its own leading separator. SaveAs below rebuilds the same expression, and the
        ' two must be changed together.
        Dim filePath = Application.StartupPath & Lexicon.GetString(393196638)

        ' Deletion is attempted only when this output path already exists; on a first run Excel is
        ' started straight away.
        Dim fileExists As Boolean = File.Exists(filePath)

        ' The existence check and the delete are separate steps. If the file is removed by
        ' something else between them, Kill fails in the same way as a locked file, and the dialog
        ' path below runs.
        If fileExists Then
            ' Kill throws when the file cannot be deleted, for example while the workbook is still
            ' open in Excel. In that case ProcessKillerForm is shown and the export ends before
            ' any Excel instance is started, so this path has nothing to close. Nothing is
            ' retried, so the user has to start the export again after the dialog closes.
            Try
                ' The path deleted here is built from a different lookup than filePath, so what
                ' gets removed depends on that lookup's text and not on the check above. Kill
                ' accepts wildcard patterns, so a lookup text containing * or ? would delete every
                ' matching file in the startup folder, not just one.
                Kill(Application.StartupPath & LookupTables7.GetString(393196544))

            Catch ex1 As Exception

                ' A new dialog instance is created each time a delete fails, so no state carries
                ' over from an earlier failure.
                Dim killer As New ProcessKillerForm
                ' Keeps the modal dialog from adding its own taskbar button; ShowDialog blocks
                ' here until it is closed.
                killer.ShowInTaskbar = False

                ' The DialogResult is ignored. Whatever the user does in the dialog, control goes
                ' straight to the Exit Sub below, so the dialog cannot make this export continue.
                killer.ShowDialog()

                ' Progress was already reset to 0 above, so the bar shows no progress after this
                ' early return. ThirdPanel is left as it was and the mail-merge window is not
                ' opened.
                Exit Sub
            End Try
        End If

        ' Creating ApplicationClass starts an Excel process through COM. That process is told to
        ' exit only by the Quit call near the end of this method, after a successful save.
        Dim excelApp As Excel.Application = New Excel.ApplicationClass
        ' Workbooks.Add with no template argument adds one new workbook to the instance just
        ' started. The default sheet count of a new workbook is at least one, which is what the
        ' index-1 lookup on the next line relies on.
        Dim workbook As Excel.Workbook = excelApp.Workbooks.Add
        ' Worksheets is 1-based, so index 1 is the first sheet of the new workbook.
        Dim sheet As Excel.Worksheet = workbook.Worksheets(1)

        ' When the reference is Nothing, an error box is shown and the method returns. Nothing is
        ' saved and the mail-merge window is not opened.
        If excelApp Is Nothing Then
            ' The message text and caption come from two separate lookups. Show blocks until the
            ' single OK button is pressed, and the error icon marks the box as a failure.
            MessageBox.Show(LookupTables3.GetString(393196667), LookupTables.GetString(393196631), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Progress stays at the 0 set at the top, because no record has been written yet on
            ' this path.
            Exit Sub
        End If

        ' Every leading dot inside this block, including those in the record loop, resolves to
        ' this one sheet. Headings, formats and data therefore all go to the first worksheet and
        ' never to any other sheet in the workbook.
        With sheet
            ' Applies to every column of the sheet, before any text is written. The unit is the
            ' width of one character in the standard font, so 30 fits about 30 such characters.
            .Columns.ColumnWidth = 30

            ' Cells(1, 1) is relative to the range, so this writes the top-left cell of that range
            ' whatever its size. Data starts at row 2 in the loop below, which leaves row 1 as the
            ' only row free for headings; a heading placed lower would be overwritten by a record.
            .Range(LookupTables.GetString(393197307)).Cells(1, 1) = StringTable.GetString(393196604)
            ' Setting Value on a multi-cell range writes the same text into every cell, so each
            ' heading address should name a single cell. Bold is applied through a separate lookup
            ' on the next line, so heading text and bold can point at different cells; both have
            ' to be changed together when a column moves.
            .Range(LookupTables4.GetString(393197189)).Value = LookupTables4.GetString(393197301)
            ' Headings in this first stretch come in pairs of lines: one sets the text, the next
            ' sets bold through a separate lookup. Each group of four lines covers two columns.
            ' Moving a heading means editing both lookups of its pair.
            .Range(StringTables.GetString(1577520333)).Font.Bold = True
            .Range(LookupTables6.GetString(393196943)).Value = LookupTables6.GetString(393196591)
            .Range(LookupTables2.GetText(393197203)).Font.Bold = True


            ' Same pattern as the group above: text for two more columns, each followed by its own
            ' bold lookup. The lookup tables rotate in the same order in every group, so a
            ' column's lines can be found by that rotation.
            .Range(LookupTables4.GetString(393197188)).Value = LookupTables4.GetString(393196599)
            .Range(StringTables.GetString(1577520743)).Font.Bold = True
            .Range(LookupTables6.GetString(393197300)).Value = LookupTables6.GetString(393197033)
            .Range(LookupTables2.GetText(393197201)).Font.Bold = True


            ' These pairs carry no number format, so their columns keep whatever format the sheet
            ' has by default when the values arrive.
            .Range(LookupTables4.GetString(393197297)).Value = LookupTables4.GetString(393196598)
            .Range(StringTables.GetString(1577520737)).Font.Bold = True
            .Range(LookupTables6.GetString(393196942)).Value = LookupTables6.GetString(393196590)
            .Range(LookupTables2.GetText(393197207)).Font.Bold = True


            ' Heading text and bold are written one column at a time, so each pair is two COM
            ' calls. A failure on any of them throws out of the method, with no workbook saved.
            .Range(LookupTables4.GetString(393197046)).Value = LookupTables4.GetString(393197051)
            .Range(StringTables.GetString(1577520739)).Font.Bold = True
            .Range(LookupTables6.GetString(393196941)).Value = LookupTables6.GetString(393196851)
            .Range(LookupTables2.GetText(393197205)).Font.Bold = True


            ' This is the last pair before the first whole-column format. The format line that
            ' follows applies to a column picked by its own lookup, which need not be the column
            ' of the heading just written.
            .Range(LookupTables4.GetString(393196597)).Value = LookupTables4.GetString(393196596)
            .Range(StringTables.GetString(1577520749)).Font.Bold = True
            .Range(LookupTables6.GetString(393196589)).Value = LookupTables6.GetString(393196945)
            .Range(LookupTables2.GetText(393196585)).Font.Bold = True

            ' A whole-column NumberFormat covers the heading cell and every data row, including
            ' rows written later by the loop. It is set before any record is written, so each
            ' value is entered into a cell that already has the format.
            .Range(LookupTables4.GetString(393196587)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            ' Heading pairs continue here without a format step. Only the two format lines near
            ' this part of the block touch column formats before the three-step section begins.
            .Range(LookupTables2.GetText(393196584)).Value = LookupTables2.GetText(393196951)
            .Range(LookupTables5.GetString(393197189)).Font.Bold = True
            .Range(StringTables.GetString(1577520334)).Value = StringTables.GetString(1577520878)
            .Range(Lexicon.GetString(393197004)).Font.Bold = True
            .Range(LookupTables2.GetText(393196591)).Value = LookupTables2.GetText(393196590)
            .Range(LookupTables5.GetString(393196596)).Font.Bold = True
            .Range(StringTables.GetString(1577520335)).Value = StringTables.GetString(1577520328)
            .Range(Lexicon.GetString(393196995)).Font.Bold = True
            .Range(LookupTables2.GetText(393197238)).Value = LookupTables2.GetText(393196855)
            .Range(LookupTables5.GetString(393197214)).Font.Bold = True
            .Range(StringTables.GetString(1577520757)).Value = StringTables.GetString(1577520329)
            .Range(Lexicon.GetString(393197203)).Font.Bold = True
            ' The format text used here comes from the same lookup that is reused by many later
            ' columns in the three-step section. Editing that one text changes all of those
            ' columns at once.
            .Range(LookupTables2.GetText(393197236)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)

            ' From here to the start of the three-step section, each column again gets only
            ' heading text and bold, with no format line, so these columns also keep the sheet's
            ' default format.
            .Range(Lexicon.GetString(393196994)).Value = Lexicon.GetString(393196993)
            .Range(LookupTables.GetString(393196594)).Font.Bold = True
            .Range(LookupTables5.GetString(393197212)).Value = LookupTables5.GetString(393196587)
            .Range(LookupTables3.GetString(393197222)).Font.Bold = True
            .Range(Lexicon.GetString(393197202)).Value = Lexicon.GetString(393196992)
            .Range(LookupTables.GetString(393196593)).Font.Bold = True
            .Range(LookupTables5.GetString(393196586)).Value = LookupTables5.GetString(393196585)
            .Range(LookupTables3.GetString(393196568)).Font.Bold = True
            .Range(Lexicon.GetString(393196999)).Value = Lexicon.GetString(393196976)
            .Range(LookupTables.GetString(393196592)).Font.Bold = True
            .Range(LookupTables5.GetString(393196584)).Value = LookupTables5.GetString(393196591)
            .Range(LookupTables3.GetString(393196575)).Font.Bold = True
            .Range(Lexicon.GetString(393196998)).Value = Lexicon.GetString(393196997)
            .Range(LookupTables.GetString(393196599)).Font.Bold = True
            .Range(LookupTables5.GetString(393196590)).Value = LookupTables5.GetString(393196589)
            .Range(LookupTables3.GetString(393196574)).Font.Bold = True
            .Range(Lexicon.GetString(393196996)).Value = Lexicon.GetString(393196603)
            .Range(LookupTables.GetString(393196598)).Font.Bold = True
            .Range(LookupTables5.GetString(393196588)).Value = LookupTables5.GetString(393196579)
            .Range(LookupTables3.GetString(393196573)).Font.Bold = True
            .Range(Lexicon.GetString(393196602)).Value = Lexicon.GetString(393197002)
            .Range(LookupTables.GetString(393196597)).Font.Bold = True
            .Range(LookupTables5.GetString(393196578)).Value = LookupTables5.GetString(393196577)
            .Range(LookupTables3.GetString(393196572)).Font.Bold = True
            .Range(Lexicon.GetString(393196601)).Value = Lexicon.GetString(393196600)
            .Range(LookupTables.GetString(393196596)).Font.Bold = True
            .Range(LookupTables5.GetString(393196576)).Value = LookupTables5.GetString(393196583)
            .Range(LookupTables3.GetString(393196563)).Font.Bold = True
            .Range(Lexicon.GetString(393196607)).Value = Lexicon.GetString(393196606)
            .Range(LookupTables.GetString(393196587)).Font.Bold = True
            .Range(LookupTables5.GetString(393196582)).Value = LookupTables5.GetString(393196581)
            .Range(LookupTables3.GetString(393196562)).Font.Bold = True
            .Range(Lexicon.GetString(393196605)).Value = Lexicon.GetString(393196604)
            .Range(LookupTables.GetString(393196586)).Font.Bold = True
            .Range(LookupTables5.GetString(393196580)).Value = LookupTables5.GetString(393196571)
            .Range(LookupTables3.GetString(393196561)).Font.Bold = True
            .Range(Lexicon.GetString(393196595)).Value = Lexicon.GetString(393196594)
            .Range(LookupTables.GetString(393196585)).Font.Bold = True
            .Range(LookupTables5.GetString(393196570)).Value = LookupTables5.GetString(393196569)
            .Range(LookupTables3.GetString(393196560)).Font.Bold = True
            .Range(Lexicon.GetString(393196593)).Value = Lexicon.GetString(393196592)
            .Range(LookupTables.GetString(393196584)).Font.Bold = True
            .Range(LookupTables5.GetString(393196568)).Value = LookupTables5.GetString(393196575)
            .Range(LookupTables3.GetString(393196567)).Font.Bold = True
            .Range(Lexicon.GetString(393196599)).Value = Lexicon.GetString(393196598)
            .Range(LookupTables.GetString(393196591)).Font.Bold = True
            .Range(LookupTables5.GetString(393196574)).Value = LookupTables5.GetString(393196573)
            .Range(LookupTables3.GetString(393196566)).Font.Bold = True
            .Range(Lexicon.GetString(393196597)).Value = Lexicon.GetString(393196596)
            .Range(LookupTables.GetString(393196590)).Font.Bold = True
            .Range(LookupTables5.GetString(393196572)).Value = LookupTables5.GetString(393196563)
            .Range(LookupTables3.GetString(393196565)).Font.Bold = True
            .Range(Lexicon.GetString(393196587)).Value = Lexicon.GetString(393196586)
            .Range(LookupTables.GetString(393196589)).Font.Bold = True
            .Range(LookupTables5.GetString(393196562)).Value = LookupTables5.GetString(393196561)
            .Range(LookupTables3.GetString(393196564)).Font.Bold = True
            .Range(Lexicon.GetString(393196585)).Value = Lexicon.GetString(393196584)
            .Range(LookupTables.GetString(393196588)).Font.Bold = True
            .Range(LookupTables5.GetString(393196560)).Value = LookupTables5.GetString(393196567)
            .Range(LookupTables3.GetString(393196555)).Font.Bold = True
            .Range(Lexicon.GetString(393196591)).Value = Lexicon.GetString(393196590)
            .Range(LookupTables.GetString(393196579)).Font.Bold = True
            .Range(LookupTables5.GetString(393196566)).Value = LookupTables5.GetString(393196565)
            .Range(LookupTables3.GetString(393196554)).Font.Bold = True
            .Range(Lexicon.GetString(393196589)).Value = Lexicon.GetString(393196588)
            ' After this bold line every heading in the pairs-only stretch is written. The columns
            ' that follow each get a format line as well.
            .Range(LookupTables.GetString(393196578)).Font.Bold = True

            ' From here each column takes three steps: a whole-column number format, the heading
            ' text, then bold. Only a few format lookups are used, and they repeat down the list.
            ' Editing the text behind one of them changes the format of every column that uses it,
            ' not just one.
            .Range(LookupTables5.GetString(393196564)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            ' Heading text for a column whose format was set on the line just above. Setting the
            ' format first means the heading cell is already formatted when its text is written.
            .Range(LookupTables.GetString(393196577)).Value = LookupTables.GetString(393196576)
            .Range(StringTable.GetString(393196595)).Font.Bold = True
            ' The format lookups cycle in a fixed order of five, and that order repeats all the
            ' way down. For example, the sixth formatted column gets the same format text as the
            ' first, and the seventh the same as the second.
            .Range(LookupTables3.GetString(393196553)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196594)).Value = StringTable.GetString(393196593)
            .Range(LookupTables4.GetString(393196586)).Font.Bold = True
            ' Each format assignment covers the whole column, about a million cells in current
            ' Excel grids. Excel stores this as one column-wide setting rather than writing each
            ' cell one by one.
            .Range(LookupTables7.GetString(393196566)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196585)).Value = LookupTables4.GetString(393196584)
            .Range(StringTables.GetString(1577520330)).Font.Bold = True
            ' Fourth step of the five-format cycle. Its column address comes from a lookup that
            ' differs from both the heading and bold lookups around it, so all three have to name
            ' the same column for the formatting to line up.
            .Range(LookupTables6.GetString(393196588)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520331)).Value = StringTables.GetString(1577520372)
            .Range(Lexicon.GetString(393196579)).Font.Bold = True
            ' Fifth format of the cycle, the same lookup that was also used for a column in the
            ' pairs-only stretch above.
            .Range(LookupTables2.GetText(393196589)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196578)).Value = Lexicon.GetString(393196577)
            .Range(LookupTables.GetString(393196583)).Font.Bold = True
            ' The cycle starts again here with the first format lookup.
            .Range(LookupTables5.GetString(393196555)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196582)).Value = LookupTables.GetString(393196581)
            .Range(StringTable.GetString(393196592)).Font.Bold = True
            .Range(LookupTables3.GetString(393196552)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196599)).Value = StringTable.GetString(393196598)
            .Range(LookupTables4.GetString(393196591)).Font.Bold = True
            .Range(LookupTables7.GetString(393196565)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)

            ' The blank line above has no effect. This is just the next heading in the same
            ' three-step pattern.
            .Range(LookupTables4.GetString(393196590)).Value = LookupTables4.GetString(393196589)
            .Range(StringTables.GetString(1577520373)).Font.Bold = True
            .Range(LookupTables6.GetString(393196579)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520374)).Value = StringTables.GetString(1577520375)
            .Range(Lexicon.GetString(393196576)).Font.Bold = True
            .Range(LookupTables2.GetText(393196588)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196583)).Value = Lexicon.GetString(393196582)
            .Range(LookupTables.GetString(393196580)).Font.Bold = True
            .Range(LookupTables5.GetString(393196554)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196571)).Value = LookupTables.GetString(393196570)
            .Range(StringTable.GetString(393196597)).Font.Bold = True
            .Range(LookupTables3.GetString(393196559)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196596)).Value = StringTable.GetString(393196587)
            .Range(LookupTables4.GetString(393196588)).Font.Bold = True
            .Range(LookupTables7.GetString(393196564)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)

            ' Heading and bold for the column formatted on the line above it, following the same
            ' order as before.
            .Range(LookupTables4.GetString(393196579)).Value = LookupTables4.GetString(393196578)
            .Range(StringTables.GetString(1577520368)).Font.Bold = True

            ' The blank line above does not start a new group. The five-format cycle continues
            ' unbroken across it.
            .Range(LookupTables6.GetString(393196578)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520369)).Value = StringTables.GetString(1577520370)
            .Range(Lexicon.GetString(393196581)).Font.Bold = True
            .Range(LookupTables2.GetText(393196579)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196580)).Value = Lexicon.GetString(393196571)
            .Range(LookupTables.GetString(393196569)).Font.Bold = True
            .Range(LookupTables5.GetString(393196553)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196568)).Value = LookupTables.GetString(393196575)
            .Range(StringTable.GetString(393196586)).Font.Bold = True
            .Range(LookupTables3.GetString(393196558)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196585)).Value = StringTable.GetString(393196584)
            .Range(LookupTables4.GetString(393196577)).Font.Bold = True
            .Range(LookupTables7.GetString(393196555)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196576)).Value = LookupTables4.GetString(393196583)
            .Range(StringTables.GetString(1577520371)).Font.Bold = True
            .Range(LookupTables6.GetString(393196577)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520380)).Value = StringTables.GetString(1577520381)
            .Range(Lexicon.GetString(393196570)).Font.Bold = True
            .Range(LookupTables2.GetText(393196578)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196569)).Value = Lexicon.GetString(393196568)
            .Range(LookupTables.GetString(393196574)).Font.Bold = True
            .Range(LookupTables5.GetString(393196552)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196573)).Value = LookupTables.GetString(393196572)
            .Range(StringTable.GetString(393196591)).Font.Bold = True
            .Range(LookupTables3.GetString(393196557)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196590)).Value = StringTable.GetString(393196589)
            .Range(LookupTables4.GetString(393196582)).Font.Bold = True
            .Range(LookupTables7.GetString(393196554)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196581)).Value = LookupTables4.GetString(393196580)
            .Range(StringTables.GetString(1577520382)).Font.Bold = True
            .Range(LookupTables6.GetString(393196576)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520383)).Value = StringTables.GetString(1577520376)
            .Range(Lexicon.GetString(393196575)).Font.Bold = True
            .Range(LookupTables2.GetText(393196577)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196574)).Value = Lexicon.GetString(393196573)
            .Range(LookupTables.GetString(393196563)).Font.Bold = True
            .Range(LookupTables5.GetString(393196559)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)

            ' Same three-step pattern. Any column added in this section should follow the cycle's
            ' order if it is meant to share a format with its neighbours.
            .Range(LookupTables.GetString(393196562)).Value = LookupTables.GetString(393196561)
            .Range(StringTable.GetString(393196588)).Font.Bold = True
            .Range(LookupTables3.GetString(393196556)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196579)).Value = StringTable.GetString(393196578)
            .Range(LookupTables4.GetString(393196571)).Font.Bold = True
            .Range(LookupTables7.GetString(393196553)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196570)).Value = LookupTables4.GetString(393196569)
            .Range(StringTables.GetString(1577520377)).Font.Bold = True
            .Range(LookupTables6.GetString(393196583)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520378)).Value = StringTables.GetString(1577520379)
            .Range(Lexicon.GetString(393196572)).Font.Bold = True
            .Range(LookupTables2.GetText(393196576)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196563)).Value = Lexicon.GetString(393196562)
            .Range(LookupTables.GetString(393196560)).Font.Bold = True
            .Range(LookupTables5.GetString(393196558)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196567)).Value = LookupTables.GetString(393196566)
            .Range(StringTable.GetString(393196577)).Font.Bold = True
            .Range(LookupTables3.GetString(393196547)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196576)).Value = StringTable.GetString(393196583)
            .Range(LookupTables4.GetString(393196568)).Font.Bold = True
            .Range(LookupTables7.GetString(393196552)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196575)).Value = LookupTables4.GetString(393196574)
            .Range(StringTables.GetString(1577520356)).Font.Bold = True
            .Range(LookupTables6.GetString(393196582)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520357)).Value = StringTables.GetString(1577520358)
            .Range(Lexicon.GetString(393196561)).Font.Bold = True
            .Range(LookupTables2.GetText(393196583)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196560)).Value = Lexicon.GetString(393196567)
            .Range(LookupTables.GetString(393196565)).Font.Bold = True
            .Range(LookupTables5.GetString(393196557)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196564)).Value = LookupTables.GetString(393196555)
            .Range(StringTable.GetString(393196582)).Font.Bold = True
            .Range(LookupTables3.GetString(393196546)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196581)).Value = StringTable.GetString(393196580)
            .Range(LookupTables4.GetString(393196573)).Font.Bold = True
            .Range(LookupTables7.GetString(393196559)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196572)).Value = LookupTables4.GetString(393196563)
            .Range(StringTables.GetString(1577520359)).Font.Bold = True
            .Range(LookupTables6.GetString(393196581)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520352)).Value = StringTables.GetString(1577520353)
            .Range(Lexicon.GetString(393196566)).Font.Bold = True
            .Range(LookupTables2.GetText(393196582)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196565)).Value = Lexicon.GetString(393196564)
            .Range(LookupTables.GetString(393196554)).Font.Bold = True
            .Range(LookupTables5.GetString(393196556)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196553)).Value = LookupTables.GetString(393196552)
            .Range(StringTable.GetString(393196571)).Font.Bold = True
            .Range(LookupTables3.GetString(393196545)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196570)).Value = StringTable.GetString(393196569)
            .Range(LookupTables4.GetString(393196562)).Font.Bold = True
            .Range(LookupTables7.GetString(393196558)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196561)).Value = LookupTables4.GetString(393196560)
            .Range(StringTables.GetString(1577520354)).Font.Bold = True
            .Range(LookupTables6.GetString(393196580)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520355)).Value = StringTables.GetString(1577520364)
            .Range(Lexicon.GetString(393196555)).Font.Bold = True
            .Range(LookupTables2.GetText(393196581)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196554)).Value = Lexicon.GetString(393196553)
            .Range(LookupTables.GetString(393196559)).Font.Bold = True
            .Range(LookupTables5.GetString(393196547)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196558)).Value = LookupTables.GetString(393196557)
            .Range(StringTable.GetString(393196568)).Font.Bold = True
            .Range(LookupTables3.GetString(393196544)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196575)).Value = StringTable.GetString(393196574)
            .Range(LookupTables4.GetString(393196567)).Font.Bold = True
            .Range(LookupTables7.GetString(393196557)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196566)).Value = LookupTables4.GetString(393196565)
            .Range(StringTables.GetString(1577520365)).Font.Bold = True
            .Range(LookupTables6.GetString(393196571)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520366)).Value = StringTables.GetString(1577520367)
            .Range(Lexicon.GetString(393196552)).Font.Bold = True
            .Range(LookupTables2.GetText(393196580)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196559)).Value = Lexicon.GetString(393196558)
            .Range(LookupTables.GetString(393196556)).Font.Bold = True
            .Range(LookupTables5.GetString(393196546)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196547)).Value = LookupTables.GetString(393196546)
            .Range(StringTable.GetString(393196573)).Font.Bold = True
            .Range(LookupTables3.GetString(393196551)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196572)).Value = StringTable.GetString(393196563)
            .Range(LookupTables4.GetString(393196564)).Font.Bold = True
            .Range(LookupTables7.GetString(393196556)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196555)).Value = LookupTables4.GetString(393196554)
            .Range(StringTables.GetString(1577520360)).Font.Bold = True
            .Range(LookupTables6.GetString(393196570)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520361)).Value = StringTables.GetString(1577520362)
            .Range(Lexicon.GetString(393196557)).Font.Bold = True
            .Range(LookupTables2.GetText(393196571)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196556)).Value = Lexicon.GetString(393196547)
            .Range(LookupTables.GetString(393196545)).Font.Bold = True

            ' The pattern carries on past the blank line. The format lookup here is again the
            ' first of the five.
            .Range(LookupTables5.GetString(393196545)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196544)).Value = LookupTables.GetString(393196551)
            .Range(StringTable.GetString(393196562)).Font.Bold = True
            .Range(LookupTables3.GetString(393196550)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196561)).Value = StringTable.GetString(393196560)
            .Range(LookupTables4.GetString(393196553)).Font.Bold = True
            .Range(LookupTables7.GetString(393196547)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196552)).Value = LookupTables4.GetString(393196559)
            .Range(StringTables.GetString(1577520363)).Font.Bold = True
            .Range(LookupTables6.GetString(393196569)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520276)).Value = StringTables.GetString(1577520277)
            .Range(Lexicon.GetString(393196546)).Font.Bold = True
            .Range(LookupTables2.GetText(393196570)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196545)).Value = Lexicon.GetString(393196544)
            .Range(LookupTables.GetString(393196550)).Font.Bold = True
            .Range(LookupTables5.GetString(393196544)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196549)).Value = LookupTables.GetString(393196848)
            .Range(StringTable.GetString(393196567)).Font.Bold = True
            .Range(LookupTables3.GetString(393196549)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196566)).Value = StringTable.GetString(393196565)
            .Range(LookupTables4.GetString(393196558)).Font.Bold = True
            .Range(LookupTables7.GetString(393196546)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196557)).Value = LookupTables4.GetString(393196556)
            .Range(StringTables.GetString(1577520278)).Font.Bold = True
            .Range(LookupTables6.GetString(393196568)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520279)).Value = StringTables.GetString(1577520879)
            .Range(Lexicon.GetString(393196551)).Font.Bold = True
            .Range(LookupTables2.GetText(393196569)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196550)).Value = Lexicon.GetString(393196549)
            .Range(LookupTables.GetString(393196548)).Font.Bold = True
            .Range(LookupTables5.GetString(393196551)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            ' One of the last headings. All headings and formats are written before the first
            ' record, so a failure in the loop still leaves a sheet with a complete heading row in
            ' the unsaved workbook.
            .Range(LookupTables.GetString(393196667)).Value = LookupTables.GetString(393196666)
            .Range(StringTable.GetString(393196564)).Font.Bold = True
            .Range(LookupTables3.GetString(393196548)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196555)).Value = StringTable.GetString(393196554)
            .Range(LookupTables4.GetString(393196547)).Font.Bold = True
            .Range(LookupTables7.GetString(393196545)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196546)).Value = LookupTables4.GetString(393196545)
            ' This is the last heading bold. Nothing in the header section depends on ResultTable,
            ' so it runs the same way even when there are no rows.
            .Range(StringTables.GetString(1577520272)).Font.Bold = True

            ' Row 1 holds the headings, so the DataRow at index n lands on sheet row n + 2. For
            ' example, the first record goes to row 2 and the tenth to row 11.
            Dim rowIndex As Integer = 2
            ' Each of the 117 assignments in this loop body is a separate COM call into Excel. So
            ' 1,000 records make 117,000 cross-process calls, and the run time grows with rows
            ' times columns. ResultTable.Rows must not be added to or removed from while this loop
            ' runs, because the enumerator then throws InvalidOperationException.
            For Each row As DataRow In ResultTable.Rows

                ' Each address is a looked-up prefix with the row number appended, so a prefix
                ' must not carry a row number of its own: "B1" followed by row 2 gives "B12". The
                ' sheet column a value lands in comes from its prefix, not from the order of these
                ' lines. row(name) throws ArgumentException when ResultTable has no column of that
                ' name, which stops the export at that record.
                .Range(Lexicon.GetString(393196956) & rowIndex.ToString).Value = row(StringTable.GetString(393197309))
                ' Each line does two lookups, one for the address prefix and one for the field
                ' name, and repeats them for every record. So 1,000 records make 234,000 lookup
                ' calls on top of the COM writes.
                .Range(LookupTables4.GetString(393196932) & rowIndex.ToString).Value = row(Lexicon.GetString(393196548))
                .Range(LookupTables.GetString(393196954) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196599))
                ' The line that assigns a value is what decides which field lands in a column.
                ' Swapping two field-name lookups swaps their data under the headings without any
                ' error being raised.
                .Range(StringTables.GetString(1577520651) & rowIndex.ToString).Value = row(LookupTables.GetString(393196955))
                .Range(StringTable.GetString(393197202) & rowIndex.ToString).Value = row(StringTables.GetString(1577520524))
                .Range(Lexicon.GetString(393197190) & rowIndex.ToString).Value = row(StringTable.GetString(393197438))
                .Range(LookupTables4.GetString(393197192) & rowIndex.ToString).Value = row(Lexicon.GetString(393197173))
                .Range(LookupTables.GetString(393197299) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196544))
                .Range(StringTables.GetString(1577520663) & rowIndex.ToString).Value = row(LookupTables.GetString(393196935))
                .Range(StringTable.GetString(393197206) & rowIndex.ToString).Value = row(StringTables.GetString(1577520273))
                ' The value from row(name) is an Object that is passed to Excel as it is. How it
                ' appears in the sheet depends on its runtime type and on the column format set
                ' above.
                .Range(Lexicon.GetString(393197189) & rowIndex.ToString).Value = row(StringTable.GetString(393196553))
                .Range(LookupTables4.GetString(393196551) & rowIndex.ToString).Value = row(Lexicon.GetString(393196667))
                .Range(LookupTables.GetString(393196665) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196550))
                .Range(StringTables.GetString(1577520656) & rowIndex.ToString).Value = row(LookupTables.GetString(393196664))
                .Range(StringTable.GetString(393196552) & rowIndex.ToString).Value = row(StringTables.GetString(1577520274))
                .Range(Lexicon.GetString(393196666) & rowIndex.ToString).Value = row(StringTable.GetString(393196559))
                .Range(LookupTables4.GetString(393196549) & rowIndex.ToString).Value = row(Lexicon.GetString(393196993))
                .Range(LookupTables.GetString(393196671) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196548))
                .Range(StringTables.GetString(1577520275) & rowIndex.ToString).Value = row(LookupTables.GetString(393196670))
                .Range(StringTable.GetString(393196558) & rowIndex.ToString).Value = row(StringTables.GetString(1577520284))
                .Range(Lexicon.GetString(393197201) & rowIndex.ToString).Value = row(StringTable.GetString(393196557))
                .Range(LookupTables4.GetString(393196667) & rowIndex.ToString).Value = row(Lexicon.GetString(393196665))
                .Range(LookupTables.GetString(393196669) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196666))
                .Range(StringTables.GetString(1577520285) & rowIndex.ToString).Value = row(LookupTables.GetString(393196668))
                .Range(StringTable.GetString(393196951) & rowIndex.ToString).Value = row(StringTables.GetString(1577520629))
                .Range(Lexicon.GetString(393196664) & rowIndex.ToString).Value = row(StringTable.GetString(393196556))
                .Range(LookupTables4.GetString(393196665) & rowIndex.ToString).Value = row(Lexicon.GetString(393197002))
                .Range(LookupTables.GetString(393196659) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196664))
                .Range(StringTables.GetString(1577520286) & rowIndex.ToString).Value = row(LookupTables.GetString(393196658))
                .Range(StringTable.GetString(393196547) & rowIndex.ToString).Value = row(StringTables.GetString(1577520287))
                .Range(Lexicon.GetString(393196671) & rowIndex.ToString).Value = row(StringTable.GetString(393197248))
                .Range(LookupTables4.GetString(393196671) & rowIndex.ToString).Value = row(Lexicon.GetString(393197544))
                .Range(LookupTables.GetString(393196657) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196670))
                .Range(StringTables.GetString(1577520280) & rowIndex.ToString).Value = row(LookupTables.GetString(393196656))
                .Range(StringTable.GetString(393196546) & rowIndex.ToString).Value = row(StringTables.GetString(1577520281))
                .Range(Lexicon.GetString(393196670) & rowIndex.ToString).Value = row(StringTable.GetString(393196545))
                .Range(LookupTables4.GetString(393196669) & rowIndex.ToString).Value = row(Lexicon.GetString(393196592))
                .Range(LookupTables.GetString(393196663) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196668))
                .Range(StringTables.GetString(1577520282) & rowIndex.ToString).Value = row(LookupTables.GetString(393196662))
                ' The lookup tables used for prefixes and field names rotate through the same few
                ' tables in a five-line pattern. Lines with the same lookup table are therefore
                ' five apart.
                .Range(StringTable.GetString(393196544) & rowIndex.ToString).Value = row(StringTables.GetString(1577520283))
                .Range(Lexicon.GetString(393196669) & rowIndex.ToString).Value = row(StringTable.GetString(393196551))
                .Range(LookupTables4.GetString(393196659) & rowIndex.ToString).Value = row(Lexicon.GetString(393196668))
                .Range(LookupTables.GetString(393196661) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196658))
                .Range(StringTables.GetString(1577520260) & rowIndex.ToString).Value = row(LookupTables.GetString(393196660))
                .Range(StringTable.GetString(393196550) & rowIndex.ToString).Value = row(StringTables.GetString(1577520261))
                .Range(Lexicon.GetString(393196659) & rowIndex.ToString).Value = row(StringTable.GetString(393196549))
                .Range(LookupTables4.GetString(393196657) & rowIndex.ToString).Value = row(Lexicon.GetString(393196590))
                .Range(LookupTables.GetString(393196651) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196656))
                .Range(StringTables.GetString(1577520262) & rowIndex.ToString).Value = row(LookupTables.GetString(393196650))
                .Range(StringTable.GetString(393196548) & rowIndex.ToString).Value = row(StringTables.GetString(1577520263))
                .Range(Lexicon.GetString(393196658) & rowIndex.ToString).Value = row(StringTable.GetString(393196593))
                .Range(LookupTables4.GetString(393196663) & rowIndex.ToString).Value = row(Lexicon.GetString(393196657))
                .Range(LookupTables.GetString(393196649) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196662))
                .Range(StringTables.GetString(1577520256) & rowIndex.ToString).Value = row(LookupTables.GetString(393196648))
                .Range(StringTable.GetString(393196667) & rowIndex.ToString).Value = row(StringTables.GetString(1577520257))
                .Range(Lexicon.GetString(393196656) & rowIndex.ToString).Value = row(StringTable.GetString(393196598))
                .Range(LookupTables4.GetString(393196661) & rowIndex.ToString).Value = row(Lexicon.GetString(393196663))
                .Range(LookupTables.GetString(393196655) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196660))
                .Range(StringTables.GetString(1577520258) & rowIndex.ToString).Value = row(LookupTables.GetString(393196654))
                .Range(StringTable.GetString(393196666) & rowIndex.ToString).Value = row(StringTables.GetString(1577520259))
                .Range(Lexicon.GetString(393196662) & rowIndex.ToString).Value = row(StringTable.GetString(393196587))
                .Range(LookupTables4.GetString(393196651) & rowIndex.ToString).Value = row(Lexicon.GetString(393196661))
                .Range(LookupTables.GetString(393196653) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196650))
                .Range(StringTables.GetString(1577520268) & rowIndex.ToString).Value = row(LookupTables.GetString(393196652))
                .Range(StringTable.GetString(393196665) & rowIndex.ToString).Value = row(StringTables.GetString(1577520269))
                .Range(Lexicon.GetString(393196660) & rowIndex.ToString).Value = row(StringTable.GetString(393196584))
                .Range(LookupTables4.GetString(393196649) & rowIndex.ToString).Value = row(Lexicon.GetString(393196651))
                .Range(LookupTables.GetString(393196643) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196648))
                .Range(StringTables.GetString(1577520270) & rowIndex.ToString).Value = row(LookupTables.GetString(393196642))
                .Range(StringTable.GetString(393196664) & rowIndex.ToString).Value = row(StringTables.GetString(1577520271))
                .Range(Lexicon.GetString(393196650) & rowIndex.ToString).Value = row(StringTable.GetString(393196589))
                .Range(LookupTables4.GetString(393196655) & rowIndex.ToString).Value = row(Lexicon.GetString(393196649))
                .Range(LookupTables.GetString(393196641) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196654))
                .Range(StringTables.GetString(1577520264) & rowIndex.ToString).Value = row(LookupTables.GetString(393196640))
                .Range(StringTable.GetString(393196671) & rowIndex.ToString).Value = row(StringTables.GetString(1577520265))
                .Range(Lexicon.GetString(393196648) & rowIndex.ToString).Value = row(StringTable.GetString(393196578))
                .Range(LookupTables4.GetString(393196653) & rowIndex.ToString).Value = row(Lexicon.GetString(393196655))
                .Range(LookupTables.GetString(393196647) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196652))
                .Range(StringTables.GetString(1577520266) & rowIndex.ToString).Value = row(LookupTables.GetString(393196646))
                .Range(StringTable.GetString(393196670) & rowIndex.ToString).Value = row(StringTables.GetString(1577520267))
                .Range(Lexicon.GetString(393196654) & rowIndex.ToString).Value = row(StringTable.GetString(393196583))
                .Range(LookupTables4.GetString(393196643) & rowIndex.ToString).Value = row(Lexicon.GetString(393196653))
                .Range(LookupTables.GetString(393196645) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196642))
                .Range(StringTables.GetString(1577520308) & rowIndex.ToString).Value = row(LookupTables.GetString(393196644))
                .Range(StringTable.GetString(393196669) & rowIndex.ToString).Value = row(StringTables.GetString(1577520309))
                .Range(Lexicon.GetString(393196652) & rowIndex.ToString).Value = row(StringTable.GetString(393196580))
                .Range(LookupTables4.GetString(393196641) & rowIndex.ToString).Value = row(Lexicon.GetString(393196643))
                .Range(LookupTables.GetString(393196635) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196640))
                .Range(StringTables.GetString(1577520310) & rowIndex.ToString).Value = row(LookupTables.GetString(393196634))
                .Range(StringTable.GetString(393196668) & rowIndex.ToString).Value = row(StringTables.GetString(1577520311))
                .Range(Lexicon.GetString(393196642) & rowIndex.ToString).Value = row(StringTable.GetString(393196569))
                .Range(LookupTables4.GetString(393196647) & rowIndex.ToString).Value = row(Lexicon.GetString(393196641))
                .Range(LookupTables.GetString(393196633) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196646))
                .Range(StringTables.GetString(1577520304) & rowIndex.ToString).Value = row(LookupTables.GetString(393196632))
                .Range(StringTable.GetString(393196659) & rowIndex.ToString).Value = row(StringTables.GetString(1577520305))
                .Range(Lexicon.GetString(393196640) & rowIndex.ToString).Value = row(StringTable.GetString(393196574))
                .Range(LookupTables4.GetString(393196645) & rowIndex.ToString).Value = row(Lexicon.GetString(393196647))
                .Range(LookupTables.GetString(393196639) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196644))
                .Range(StringTables.GetString(1577520306) & rowIndex.ToString).Value = row(LookupTables.GetString(393196638))
                .Range(StringTable.GetString(393196658) & rowIndex.ToString).Value = row(StringTables.GetString(1577520307))
                .Range(Lexicon.GetString(393196646) & rowIndex.ToString).Value = row(StringTable.GetString(393196563))
                .Range(LookupTables4.GetString(393196635) & rowIndex.ToString).Value = row(Lexicon.GetString(393196645))
                .Range(LookupTables.GetString(393196637) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196634))
                .Range(StringTables.GetString(1577520316) & rowIndex.ToString).Value = row(LookupTables.GetString(393196636))
                .Range(StringTable.GetString(393196657) & rowIndex.ToString).Value = row(StringTables.GetString(1577520317))
                .Range(Lexicon.GetString(393196644) & rowIndex.ToString).Value = row(StringTable.GetString(393196560))
                .Range(LookupTables4.GetString(393196633) & rowIndex.ToString).Value = row(Lexicon.GetString(393196635))
                .Range(LookupTables.GetString(393196627) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196632))
                .Range(StringTables.GetString(1577520318) & rowIndex.ToString).Value = row(LookupTables.GetString(393196626))
                .Range(StringTable.GetString(393196656) & rowIndex.ToString).Value = row(StringTables.GetString(1577520319))
                .Range(Lexicon.GetString(393196634) & rowIndex.ToString).Value = row(StringTable.GetString(393196565))
                .Range(LookupTables4.GetString(393196639) & rowIndex.ToString).Value = row(Lexicon.GetString(393196633))
                .Range(LookupTables.GetString(393196625) & rowIndex.ToString).Value = row(LookupTables4.GetString(393196638))
                .Range(StringTables.GetString(1577520312) & rowIndex.ToString).Value = row(LookupTables.GetString(393196624))
                .Range(StringTable.GetString(393196663) & rowIndex.ToString).Value = row(StringTables.GetString(1577520461))
                .Range(Lexicon.GetString(393196632) & rowIndex.ToString).Value = row(StringTable.GetString(393196554))
                ' Last field of the record. If any earlier line of this record throws, the rest of
                ' the record is skipped, rowIndex does not advance, and the exception leaves the
                ' method.
                .Range(LookupTables4.GetString(393196637) & rowIndex.ToString).Value = row(Lexicon.GetString(393196639))

                ' Both counters advance once per record. With 3 records, rows 2, 3 and 4 are
                ' written, rowIndex ends at 5, and Progress.Value ends at 3 when the binding count
                ' matched.
                rowIndex += 1
                ' Progress is raised only after all of a record's writes have finished. If a write
                ' fails part-way, the bar shows the count of complete records, with the failed one
                ' not included.
                Progress.Value += 1
            Next
        End With

        ' The instance stays hidden through the save and the shutdown below.
        excelApp.Visible = False
        ' Only SaveAs is guarded here. The Close, Quit and collection steps below are outside this
        ' Try, so their exceptions reach the caller.
        Try
            ' Same path expression as filePath above. Omitted positional arguments take Excel's
            ' defaults, and xlNoChange keeps the workbook's access mode. On failure the message is
            ' shown and the method returns before the mail-merge window.
            workbook.SaveAs(Application.StartupPath & Lexicon.GetString(393196638), , , , , , Excel.XlSaveAsAccessMode.xlNoChange)

        Catch ex As Exception
            ' The message and caption come from two lookups, neither of which includes ex. The
            ' exception's own text is not shown to the user.
            MessageBox.Show(LookupTables7.GetString(393196551), StringTable.GetString(393196982), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Returning here leaves ThirdPanel visible, does not open the mail-merge window, and
            ' keeps Progress at the last record count.
            Exit Sub
        End Try

        ' The workbook has just been saved, so closing it does not ask about unsaved changes. All
        ' workbooks are closed before Quit, so Excel has nothing open when it is told to exit.
        excelApp.Workbooks.Close()
        ' excelApp.Application returns the same Application object, so this call quits the
        ' instance started by this method.
        excelApp.Application.Quit()
        ' Clearing the variables and then forcing a collection makes the runtime wrappers around
        ' the Excel objects collectable. The Range and Font objects returned by every call above
        ' were never held in variables, so collection is the only way their wrappers are let go
        ' here.
        sheet = Nothing
        ' Clearing the variables in any order has the same effect, since only the later collection
        ' releases what they held.
        workbook = Nothing
        ' After this line no variable in this method refers to an Excel object, so all their
        ' wrappers are open to collection.
        excelApp = Nothing
        ' Reset only on this success path; the next run also resets it at the top.
        Progress.Value = 0

        ' GC.Collect runs a full blocking collection of all generations before returning, so its
        ' cost grows with the size of the whole managed heap and not only with the Excel wrappers.
        GC.Collect()
        ' Reached only after a successful save, because every failure above returns first. The
        ' panel is hidden before the modal mail-merge window opens, and this method does not
        ' return until that window closes.
        Me.ThirdPanel.Visible = False
        ' A new MailMergeForm is created on each successful export, so it starts from its own
        ' initial state every time.
        Dim mailMerge As New App.Controls.MailMergeForm
        ' Like the process dialog above, the modal window gets no taskbar button of its own.
        mailMerge.ShowInTaskbar = False
        ' ShowDialog blocks until the user closes the window. Only then does this method return to
        ' its caller.
        mailMerge.ShowDialog()

    End Sub

End Class
End Namespace
