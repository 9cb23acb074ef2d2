' Writes every row of the form's ResultTable into a new Excel workbook through COM automation and
' saves it to the path held by SaveFileDialog1. ExportToExcel sizes the Progress bar, starts Excel
' and adds a workbook, and writes header text, bold formatting and column number formats into the
' first worksheet. It then fills one worksheet row per DataRow, starting at row 2, and advances
' the progress bar after each row. Every cell address, header text, number format and DataRow
' column name is fetched at run time from the lookup and string tables by numeric key, so those
' tables' contents define the sheet layout. After saving it quits Excel, hides ThirdPanel and
' shows a message, and a Finally block shuts Excel down when that normal shutdown was not reached.
Imports App.Lookup
Imports Messages

Namespace App.Export
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form
    ' ===========================================================================================================
#Region "Code to Export to Excel"
    ' ===========================================================================================================
    ' Function to Export the data to Excel
    '   - The function write the data to excel
    ' ===========================================================================================================
    Private Sub ExportToExcel()


        '--Show the progress bar
        Dim iMaxRows As Integer = Me.BindingContext(ResultTable).Count
        ' Maximum is the row count the form's binding context reports for ResultTable. The loop
        ' below adds one step per DataRow, so with 40 rows on both sides the bar climbs from 0 to
        ' 40, one step per written row.
        Me.Progress.Maximum = iMaxRows
        ' Starts from zero so the value left by an earlier export does not carry into this one. A
        ' successful run also sets it back to zero at the end.
        Me.Progress.Value = 0


        '***************
        'Variable declaration
        '***************
        Dim oExcel As New Excel.Application
        ' The workbook and worksheet are assigned inside the Try. The Finally block uses only
        ' oExcel and bQuit, so these two need no cleanup of their own.
        Dim oBook As Excel.Workbook
        Dim oSheet As Excel.Worksheet
        ' Records that the normal path has already closed the workbooks and quit Excel. The
        ' Finally block reads it so that it does not repeat the shutdown.
        Dim bQuit As Boolean = False
        ' The Try opens after the Excel instance exists. Any failure from adding the workbook
        ' through to the final message therefore reaches the Finally cleanup while oExcel is still
        ' set.
        Try


        '------------------------------------------------------------

        '***************
        'Start a new workbook
        '***************
        oBook = oExcel.Workbooks.Add
        ' Index 1 picks the first worksheet of the newly added workbook. Every header and data
        ' write below goes to this sheet.
        oSheet = oBook.Worksheets(1) 'Sheet1

        ' When oExcel is Nothing, an error message from the string tables is shown and the method
        ' returns before the With block. The Finally block still runs, but its Nothing test skips
        ' the shutdown.
        If oExcel Is Nothing Then
            ' The message text and caption are table lookups, shown with an OK button and the
            ' error icon.
            MessageBox.Show(StringTables.GetString(1577520332), LookupTables2.GetString(393197138), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error)
            Return
        End If

        ' Every unqualified .Range call up to End With acts on oSheet, so headers and data all
        ' land on the first worksheet.
        With oSheet
            ' Setting ColumnWidth through .Columns gives every column of the sheet the width 30
            ' before any text is written. Later text is laid out in columns of that width.
            .Columns.ColumnWidth = 30
            ' Cells(1, 1) is relative to the top-left corner of the looked-up range, so the table
            ' string goes into that corner cell.
            .Range(LookupTables.GetString(393197307)).Cells(1, 1) = StringTable.GetString(393196604)

            '*****************
            'Print the headers
            '*****************
            .Range(LookupTables4.GetString(393197189)).Value = LookupTables4.GetString(393197301)
            ' The header writes run in pairs. One statement writes a looked-up header text to a
            ' looked-up address, and the next sets Font.Bold on a range from a different table
            ' key. Which cells end up bold therefore depends on the table contents, not on the
            ' text written just before.
            .Range(StringTables.GetString(1577520333)).Font.Bold = True
            ' Same pattern: the value address and the text come from the same table, and the bold
            ' range comes from another.
            .Range(LookupTables6.GetString(393196943)).Value = LookupTables6.GetString(393196591)
            .Range(LookupTables2.GetString(393197203)).Font.Bold = True
            ' The header text written here is the same LookupTables4 entry that the detail loop
            ' uses as a DataRow column name. Changing that entry changes both the header and the
            ' column that is read.
            .Range(LookupTables4.GetString(393197188)).Value = LookupTables4.GetString(393196599)
            .Range(StringTables.GetString(1577520743)).Font.Bold = True
            .Range(LookupTables6.GetString(393197300)).Value = LookupTables6.GetString(393197033)
            .Range(LookupTables2.GetString(393197201)).Font.Bold = True
            .Range(LookupTables4.GetString(393197297)).Value = LookupTables4.GetString(393196598)
            .Range(StringTables.GetString(1577520737)).Font.Bold = True
            .Range(LookupTables6.GetString(393196942)).Value = LookupTables6.GetString(393196590)
            .Range(LookupTables2.GetString(393197207)).Font.Bold = True
            .Range(LookupTables4.GetString(393197046)).Value = LookupTables4.GetString(393197051)
            .Range(StringTables.GetString(1577520739)).Font.Bold = True
            .Range(LookupTables6.GetString(393196941)).Value = LookupTables6.GetString(393196851)
            .Range(LookupTables2.GetString(393197205)).Font.Bold = True
            .Range(LookupTables4.GetString(393196597)).Value = LookupTables4.GetString(393196596)
            .Range(StringTables.GetString(1577520749)).Font.Bold = True
            .Range(LookupTables6.GetString(393196589)).Value = LookupTables6.GetString(393196945)
            .Range(LookupTables2.GetString(393196585)).Font.Bold = True
            ' EntireColumn widens the looked-up range to its whole sheet column. The NumberFormat
            ' therefore covers the header cell and every data row the loop writes later, and those
            ' values are shown in that format.
            .Range(LookupTables4.GetString(393196587)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)
            ' The header writes continue after the format. Setting the format first does not limit
            ' it to existing cells, because it applies to the whole column.
            .Range(LookupTables2.GetString(393196584)).Value = LookupTables2.GetString(393196951)
            .Range(LookupTables5.GetString(393197189)).Font.Bold = True
            .Range(StringTables.GetString(1577520334)).Value = StringTables.GetString(1577520878)
            .Range(Lexicon.GetString(393197004)).Font.Bold = True
            .Range(LookupTables2.GetString(393196591)).Value = LookupTables2.GetString(393196590)
            .Range(LookupTables5.GetString(393196596)).Font.Bold = True
            .Range(StringTables.GetString(1577520335)).Value = StringTables.GetString(1577520328)
            .Range(Lexicon.GetString(393196995)).Font.Bold = True
            .Range(LookupTables2.GetString(393197238)).Value = LookupTables2.GetString(393196855)
            .Range(LookupTables5.GetString(393197214)).Font.Bold = True
            .Range(StringTables.GetString(1577520757)).Value = StringTables.GetString(1577520329)
            .Range(Lexicon.GetString(393197203)).Font.Bold = True
            ' This column format comes from the same StringTables entry used as the last format of
            ' each later block. All those columns display their values alike, and editing that one
            ' entry changes all of them.
            .Range(LookupTables2.GetString(393197236)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            ' This header text is also a DataRow column name in the detail loop, so the header and
            ' the value read for it stay tied to one table entry.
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
            ' This header text is the same Lexicon entry used later as a DataRow column name.
            ' Renaming it in the table renames the header and changes which column dr.Item reads.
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
            ' This header text is the same Lexicon entry that the detail loop passes to dr.Item.
            ' The header and the value source must keep matching the ResultTable column names.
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
            ' This header text is also read as a DataRow column name in the loop, so it must name
            ' an existing ResultTable column.
            .Range(Lexicon.GetString(393196591)).Value = Lexicon.GetString(393196590)
            .Range(LookupTables.GetString(393196579)).Font.Bold = True
            .Range(LookupTables5.GetString(393196566)).Value = LookupTables5.GetString(393196565)
            .Range(LookupTables3.GetString(393196554)).Font.Bold = True
            .Range(Lexicon.GetString(393196589)).Value = Lexicon.GetString(393196588)
            .Range(LookupTables.GetString(393196578)).Font.Bold = True

            ' From here the headers run in blocks of fifteen statements: column number format,
            ' header text, bold range, repeated five times. The five formats always come from the
            ' same five table entries in the same order, so each block formats five columns the
            ' same way as the block before.
            .Range(LookupTables5.GetString(393196564)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            ' The header text written here is also used by the detail loop as a DataRow column
            ' name. The same holds for the StringTable header texts of the following blocks.
            .Range(LookupTables.GetString(393196577)).Value = LookupTables.GetString(393196576)
            .Range(StringTable.GetString(393196595)).Font.Bold = True
            ' The second format of every block uses this same LookupTables entry.
            .Range(LookupTables3.GetString(393196553)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196594)).Value = StringTable.GetString(393196593)
            .Range(LookupTables4.GetString(393196586)).Font.Bold = True
            ' The third format of every block uses this same StringTable entry.
            .Range(LookupTables7.GetString(393196566)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196585)).Value = LookupTables4.GetString(393196584)
            .Range(StringTables.GetString(1577520330)).Font.Bold = True
            ' The fourth format of every block uses this same LookupTables4 entry.
            .Range(LookupTables6.GetString(393196588)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520331)).Value = StringTables.GetString(1577520372)
            .Range(Lexicon.GetString(393196579)).Font.Bold = True
            ' The fifth format of every block reuses the StringTables entry already used by an
            ' earlier column format.
            .Range(LookupTables2.GetString(393196589)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196578)).Value = Lexicon.GetString(393196577)
            .Range(LookupTables.GetString(393196583)).Font.Bold = True

            ' This block repeats the five-format pattern for the next five columns. Only the
            ' address and header keys differ; the format keys are the same.
            .Range(LookupTables5.GetString(393196555)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196582)).Value = LookupTables.GetString(393196581)
            .Range(StringTable.GetString(393196592)).Font.Bold = True
            .Range(LookupTables3.GetString(393196552)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This StringTable header text is read again in the loop as a DataRow column name.
            .Range(StringTable.GetString(393196599)).Value = StringTable.GetString(393196598)
            .Range(LookupTables4.GetString(393196591)).Font.Bold = True
            .Range(LookupTables7.GetString(393196565)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196590)).Value = LookupTables4.GetString(393196589)
            .Range(StringTables.GetString(1577520373)).Font.Bold = True
            .Range(LookupTables6.GetString(393196579)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520374)).Value = StringTables.GetString(1577520375)
            .Range(Lexicon.GetString(393196576)).Font.Bold = True
            .Range(LookupTables2.GetString(393196588)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196583)).Value = Lexicon.GetString(393196582)
            .Range(LookupTables.GetString(393196580)).Font.Bold = True

            ' This block repeats the same five formats in the same order for the next group of
            ' columns.
            .Range(LookupTables5.GetString(393196554)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196571)).Value = LookupTables.GetString(393196570)
            .Range(StringTable.GetString(393196597)).Font.Bold = True
            .Range(LookupTables3.GetString(393196559)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is also a column name in the loop, so the table entry must match a
            ' ResultTable column.
            .Range(StringTable.GetString(393196596)).Value = StringTable.GetString(393196587)
            .Range(LookupTables4.GetString(393196588)).Font.Bold = True
            .Range(LookupTables7.GetString(393196564)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196579)).Value = LookupTables4.GetString(393196578)
            .Range(StringTables.GetString(1577520368)).Font.Bold = True
            .Range(LookupTables6.GetString(393196578)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520369)).Value = StringTables.GetString(1577520370)
            .Range(Lexicon.GetString(393196581)).Font.Bold = True
            .Range(LookupTables2.GetString(393196579)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196580)).Value = Lexicon.GetString(393196571)
            .Range(LookupTables.GetString(393196569)).Font.Bold = True

            ' This block applies the same five-format sequence again. Adding a column to a group
            ' means adding a format, header and bold triple in the same order.
            .Range(LookupTables5.GetString(393196553)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196568)).Value = LookupTables.GetString(393196575)
            .Range(StringTable.GetString(393196586)).Font.Bold = True
            .Range(LookupTables3.GetString(393196558)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This StringTable header text reappears in the detail loop as the column name for one
            ' of the cells.
            .Range(StringTable.GetString(393196585)).Value = StringTable.GetString(393196584)
            .Range(LookupTables4.GetString(393196577)).Font.Bold = True
            .Range(LookupTables7.GetString(393196555)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196576)).Value = LookupTables4.GetString(393196583)
            .Range(StringTables.GetString(1577520371)).Font.Bold = True
            .Range(LookupTables6.GetString(393196577)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520380)).Value = StringTables.GetString(1577520381)
            .Range(Lexicon.GetString(393196570)).Font.Bold = True
            .Range(LookupTables2.GetString(393196578)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196569)).Value = Lexicon.GetString(393196568)
            .Range(LookupTables.GetString(393196574)).Font.Bold = True

            ' This block repeats the pattern. The format keys match the earlier blocks; the
            ' address keys move on to new columns.
            .Range(LookupTables5.GetString(393196552)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196573)).Value = LookupTables.GetString(393196572)
            .Range(StringTable.GetString(393196591)).Font.Bold = True
            .Range(LookupTables3.GetString(393196557)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text doubles as a DataRow column name in the loop.
            .Range(StringTable.GetString(393196590)).Value = StringTable.GetString(393196589)
            .Range(LookupTables4.GetString(393196582)).Font.Bold = True
            .Range(LookupTables7.GetString(393196554)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196581)).Value = LookupTables4.GetString(393196580)
            .Range(StringTables.GetString(1577520382)).Font.Bold = True
            .Range(LookupTables6.GetString(393196576)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520383)).Value = StringTables.GetString(1577520376)
            .Range(Lexicon.GetString(393196575)).Font.Bold = True
            .Range(LookupTables2.GetString(393196577)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196574)).Value = Lexicon.GetString(393196573)
            .Range(LookupTables.GetString(393196563)).Font.Bold = True

            ' This block repeats the five-format pattern for further columns.
            .Range(LookupTables5.GetString(393196559)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196562)).Value = LookupTables.GetString(393196561)
            .Range(StringTable.GetString(393196588)).Font.Bold = True
            .Range(LookupTables3.GetString(393196556)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is reused in the loop as a column name, so the header and data stay
            ' aligned only while the table entry names a real ResultTable column.
            .Range(StringTable.GetString(393196579)).Value = StringTable.GetString(393196578)
            .Range(LookupTables4.GetString(393196571)).Font.Bold = True
            .Range(LookupTables7.GetString(393196553)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196570)).Value = LookupTables4.GetString(393196569)
            .Range(StringTables.GetString(1577520377)).Font.Bold = True
            .Range(LookupTables6.GetString(393196583)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520378)).Value = StringTables.GetString(1577520379)
            .Range(Lexicon.GetString(393196572)).Font.Bold = True
            .Range(LookupTables2.GetString(393196576)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196563)).Value = Lexicon.GetString(393196562)
            .Range(LookupTables.GetString(393196560)).Font.Bold = True

            ' This block repeats the same five formats.
            .Range(LookupTables5.GetString(393196558)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196567)).Value = LookupTables.GetString(393196566)
            .Range(StringTable.GetString(393196577)).Font.Bold = True
            .Range(LookupTables3.GetString(393196547)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This StringTable header text is also passed to dr.Item in the loop.
            .Range(StringTable.GetString(393196576)).Value = StringTable.GetString(393196583)
            .Range(LookupTables4.GetString(393196568)).Font.Bold = True
            .Range(LookupTables7.GetString(393196552)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196575)).Value = LookupTables4.GetString(393196574)
            .Range(StringTables.GetString(1577520356)).Font.Bold = True
            .Range(LookupTables6.GetString(393196582)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520357)).Value = StringTables.GetString(1577520358)
            .Range(Lexicon.GetString(393196561)).Font.Bold = True
            .Range(LookupTables2.GetString(393196583)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196560)).Value = Lexicon.GetString(393196567)
            .Range(LookupTables.GetString(393196565)).Font.Bold = True

            ' This block repeats the pattern again with the same format entries.
            .Range(LookupTables5.GetString(393196557)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196564)).Value = LookupTables.GetString(393196555)
            .Range(StringTable.GetString(393196582)).Font.Bold = True
            .Range(LookupTables3.GetString(393196546)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is reused as a DataRow column name in the detail loop.
            .Range(StringTable.GetString(393196581)).Value = StringTable.GetString(393196580)
            .Range(LookupTables4.GetString(393196573)).Font.Bold = True
            .Range(LookupTables7.GetString(393196559)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196572)).Value = LookupTables4.GetString(393196563)
            .Range(StringTables.GetString(1577520359)).Font.Bold = True
            .Range(LookupTables6.GetString(393196581)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520352)).Value = StringTables.GetString(1577520353)
            .Range(Lexicon.GetString(393196566)).Font.Bold = True
            .Range(LookupTables2.GetString(393196582)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196565)).Value = Lexicon.GetString(393196564)
            .Range(LookupTables.GetString(393196554)).Font.Bold = True

            ' This block repeats the five-format sequence.
            .Range(LookupTables5.GetString(393196556)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196553)).Value = LookupTables.GetString(393196552)
            .Range(StringTable.GetString(393196571)).Font.Bold = True
            .Range(LookupTables3.GetString(393196545)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is also a column name read in the loop.
            .Range(StringTable.GetString(393196570)).Value = StringTable.GetString(393196569)
            .Range(LookupTables4.GetString(393196562)).Font.Bold = True
            .Range(LookupTables7.GetString(393196558)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196561)).Value = LookupTables4.GetString(393196560)
            .Range(StringTables.GetString(1577520354)).Font.Bold = True
            .Range(LookupTables6.GetString(393196580)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520355)).Value = StringTables.GetString(1577520364)
            .Range(Lexicon.GetString(393196555)).Font.Bold = True
            .Range(LookupTables2.GetString(393196581)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196554)).Value = Lexicon.GetString(393196553)
            .Range(LookupTables.GetString(393196559)).Font.Bold = True

            ' This block repeats the same pattern for the next columns.
            .Range(LookupTables5.GetString(393196547)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196558)).Value = LookupTables.GetString(393196557)
            .Range(StringTable.GetString(393196568)).Font.Bold = True
            .Range(LookupTables3.GetString(393196544)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This StringTable header text is looked up again as a column name in the loop.
            .Range(StringTable.GetString(393196575)).Value = StringTable.GetString(393196574)
            .Range(LookupTables4.GetString(393196567)).Font.Bold = True
            .Range(LookupTables7.GetString(393196557)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196566)).Value = LookupTables4.GetString(393196565)
            .Range(StringTables.GetString(1577520365)).Font.Bold = True
            .Range(LookupTables6.GetString(393196571)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520366)).Value = StringTables.GetString(1577520367)
            .Range(Lexicon.GetString(393196552)).Font.Bold = True
            .Range(LookupTables2.GetString(393196580)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196559)).Value = Lexicon.GetString(393196558)
            .Range(LookupTables.GetString(393196556)).Font.Bold = True

            ' This block repeats the five formats in order.
            .Range(LookupTables5.GetString(393196546)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196547)).Value = LookupTables.GetString(393196546)
            .Range(StringTable.GetString(393196573)).Font.Bold = True
            .Range(LookupTables3.GetString(393196551)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text doubles as a DataRow column name.
            .Range(StringTable.GetString(393196572)).Value = StringTable.GetString(393196563)
            .Range(LookupTables4.GetString(393196564)).Font.Bold = True
            .Range(LookupTables7.GetString(393196556)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196555)).Value = LookupTables4.GetString(393196554)
            .Range(StringTables.GetString(1577520360)).Font.Bold = True
            .Range(LookupTables6.GetString(393196570)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520361)).Value = StringTables.GetString(1577520362)
            .Range(Lexicon.GetString(393196557)).Font.Bold = True
            .Range(LookupTables2.GetString(393196571)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196556)).Value = Lexicon.GetString(393196547)
            .Range(LookupTables.GetString(393196545)).Font.Bold = True

            ' This block repeats the pattern.
            .Range(LookupTables5.GetString(393196545)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196544)).Value = LookupTables.GetString(393196551)
            .Range(StringTable.GetString(393196562)).Font.Bold = True
            .Range(LookupTables3.GetString(393196550)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is reused in the loop as the column name for one cell per row.
            .Range(StringTable.GetString(393196561)).Value = StringTable.GetString(393196560)
            .Range(LookupTables4.GetString(393196553)).Font.Bold = True
            .Range(LookupTables7.GetString(393196547)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196552)).Value = LookupTables4.GetString(393196559)
            .Range(StringTables.GetString(1577520363)).Font.Bold = True
            .Range(LookupTables6.GetString(393196569)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520276)).Value = StringTables.GetString(1577520277)
            .Range(Lexicon.GetString(393196546)).Font.Bold = True
            .Range(LookupTables2.GetString(393196570)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196545)).Value = Lexicon.GetString(393196544)
            .Range(LookupTables.GetString(393196550)).Font.Bold = True

            ' This block repeats the same five formats.
            .Range(LookupTables5.GetString(393196544)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196549)).Value = LookupTables.GetString(393196848)
            .Range(StringTable.GetString(393196567)).Font.Bold = True
            .Range(LookupTables3.GetString(393196549)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This header text is also read in the loop as a column name.
            .Range(StringTable.GetString(393196566)).Value = StringTable.GetString(393196565)
            .Range(LookupTables4.GetString(393196558)).Font.Bold = True
            .Range(LookupTables7.GetString(393196546)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196557)).Value = LookupTables4.GetString(393196556)
            .Range(StringTables.GetString(1577520278)).Font.Bold = True
            .Range(LookupTables6.GetString(393196568)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)
            .Range(StringTables.GetString(1577520279)).Value = StringTables.GetString(1577520879)
            .Range(Lexicon.GetString(393196551)).Font.Bold = True
            .Range(LookupTables2.GetString(393196569)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196550)).Value = Lexicon.GetString(393196549)
            .Range(LookupTables.GetString(393196548)).Font.Bold = True

            ' The last block stops after three format, header and bold triples, so only the first
            ' three of the five shared formats are applied here. The bold statement that follows
            ' ends the header writes.
            .Range(LookupTables5.GetString(393196551)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393196667)).Value = LookupTables.GetString(393196666)
            .Range(StringTable.GetString(393196564)).Font.Bold = True
            .Range(LookupTables3.GetString(393196548)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            ' This final StringTable header text is the column name read by the last cell write of
            ' each data row.
            .Range(StringTable.GetString(393196555)).Value = StringTable.GetString(393196554)
            .Range(LookupTables4.GetString(393196547)).Font.Bold = True
            .Range(LookupTables7.GetString(393196545)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393196546)).Value = LookupTables4.GetString(393196545)
            .Range(StringTables.GetString(1577520272)).Font.Bold = True
            'End of Column headings

            '========================================================================================================================
            'Print the details
            '========================================================================================================================
            Dim r1 As Integer = 2
            ' Each DataRow of ResultTable becomes one worksheet row, in the order of the Rows
            ' collection. An empty table leaves only the header row in the saved file.
            For Each dr As DataRow In Me.ResultTable.Rows

                ' Each address joins the column part returned by a lookup with r1. With r1 = 2,
                ' the first DataRow fills row 2 directly under the headers in row 1. Values are
                ' read by column name through dr.Item, and a name that ResultTable lacks raises an
                ' exception that sends control to the Finally cleanup.
                .Range(Lexicon.GetString(393196956) & r1.ToString()).Value = dr.Item(StringTable.GetString(393197309))
                ' Writes the next cell of the same sheet row. Each statement of the loop pairs one
                ' address key with one column-name key.
                .Range(LookupTables4.GetString(393196932) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196548))
                ' The column name read here is the same LookupTables4 entry written as a header
                ' text, which ties this cell to that header.
                .Range(LookupTables.GetString(393196954) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196599))
                .Range(StringTables.GetString(1577520651) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196955))
                .Range(StringTable.GetString(393197202) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520524))
                .Range(Lexicon.GetString(393197190) & r1.ToString()).Value = dr.Item(StringTable.GetString(393197438))
                .Range(LookupTables4.GetString(393197192) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393197173))
                .Range(LookupTables.GetString(393197299) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196544))
                .Range(StringTables.GetString(1577520663) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196935))
                .Range(StringTable.GetString(393197206) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520273))

                ' The writes are grouped by tens. Every group keeps the same pattern: address
                ' lookup plus the current row number, value from a DataRow column looked up by
                ' name.
                .Range(Lexicon.GetString(393197189) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196553))
                .Range(LookupTables4.GetString(393196551) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196667))
                .Range(LookupTables.GetString(393196665) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196550))
                .Range(StringTables.GetString(1577520656) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196664))
                .Range(StringTable.GetString(393196552) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520274))
                .Range(Lexicon.GetString(393196666) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196559))
                ' The column name here is the same Lexicon entry written as a header text above.
                .Range(LookupTables4.GetString(393196549) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196993))
                .Range(LookupTables.GetString(393196671) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196548))
                .Range(StringTables.GetString(1577520275) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196670))
                .Range(StringTable.GetString(393196558) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520284))

                ' This group of ten writes continues the same row.
                .Range(Lexicon.GetString(393197201) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196557))
                .Range(LookupTables4.GetString(393196667) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196665))
                .Range(LookupTables.GetString(393196669) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196666))
                .Range(StringTables.GetString(1577520285) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196668))
                .Range(StringTable.GetString(393196951) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520629))
                .Range(Lexicon.GetString(393196664) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196556))
                ' The column name here is the same Lexicon entry used as a header text, so editing
                ' it in the table changes both.
                .Range(LookupTables4.GetString(393196665) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393197002))
                .Range(LookupTables.GetString(393196659) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196664))
                .Range(StringTables.GetString(1577520286) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196658))
                .Range(StringTable.GetString(393196547) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520287))

                ' This group of ten continues the same row.
                .Range(Lexicon.GetString(393196671) & r1.ToString()).Value = dr.Item(StringTable.GetString(393197248))
                .Range(LookupTables4.GetString(393196671) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393197544))
                .Range(LookupTables.GetString(393196657) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196670))
                .Range(StringTables.GetString(1577520280) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196656))
                .Range(StringTable.GetString(393196546) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520281))
                .Range(Lexicon.GetString(393196670) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196545))
                ' The column name read here matches a Lexicon header text written above.
                .Range(LookupTables4.GetString(393196669) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196592))
                .Range(LookupTables.GetString(393196663) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196668))
                .Range(StringTables.GetString(1577520282) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196662))
                .Range(StringTable.GetString(393196544) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520283))

                ' This group of ten continues the same row.
                .Range(Lexicon.GetString(393196669) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196551))
                .Range(LookupTables4.GetString(393196659) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196668))
                .Range(LookupTables.GetString(393196661) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196658))
                .Range(StringTables.GetString(1577520260) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196660))
                .Range(StringTable.GetString(393196550) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520261))
                .Range(Lexicon.GetString(393196659) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196549))
                ' The column name here is again a Lexicon entry also written as header text.
                .Range(LookupTables4.GetString(393196657) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196590))
                .Range(LookupTables.GetString(393196651) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196656))
                .Range(StringTables.GetString(1577520262) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196650))
                .Range(StringTable.GetString(393196548) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520263))

                ' From this group on, the first column name of each group is a StringTable entry
                ' that was also written as a header text in the blocks above.
                .Range(Lexicon.GetString(393196658) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196593))
                .Range(LookupTables4.GetString(393196663) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196657))
                .Range(LookupTables.GetString(393196649) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196662))
                .Range(StringTables.GetString(1577520256) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196648))
                .Range(StringTable.GetString(393196667) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520257))
                ' The column name read here matches one of the StringTable header texts.
                .Range(Lexicon.GetString(393196656) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196598))
                .Range(LookupTables4.GetString(393196661) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196663))
                .Range(LookupTables.GetString(393196655) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196660))
                .Range(StringTables.GetString(1577520258) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196654))
                .Range(StringTable.GetString(393196666) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520259))

                ' This group continues the same row. Its first column name is another header-text
                ' entry.
                .Range(Lexicon.GetString(393196662) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196587))
                .Range(LookupTables4.GetString(393196651) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196661))
                .Range(LookupTables.GetString(393196653) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196650))
                .Range(StringTables.GetString(1577520268) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196652))
                .Range(StringTable.GetString(393196665) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520269))
                ' The column name here matches a StringTable header text.
                .Range(Lexicon.GetString(393196660) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196584))
                .Range(LookupTables4.GetString(393196649) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196651))
                .Range(LookupTables.GetString(393196643) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196648))
                .Range(StringTables.GetString(1577520270) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196642))
                .Range(StringTable.GetString(393196664) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520271))

                ' This group continues with the next cells of the row.
                .Range(Lexicon.GetString(393196650) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196589))
                .Range(LookupTables4.GetString(393196655) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196649))
                .Range(LookupTables.GetString(393196641) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196654))
                .Range(StringTables.GetString(1577520264) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196640))
                .Range(StringTable.GetString(393196671) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520265))
                ' This column name also appears as a header text above.
                .Range(Lexicon.GetString(393196648) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196578))
                .Range(LookupTables4.GetString(393196653) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196655))
                .Range(LookupTables.GetString(393196647) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196652))
                .Range(StringTables.GetString(1577520266) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196646))
                .Range(StringTable.GetString(393196670) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520267))

                ' This group continues the same row.
                .Range(Lexicon.GetString(393196654) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196583))
                .Range(LookupTables4.GetString(393196643) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196653))
                .Range(LookupTables.GetString(393196645) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196642))
                .Range(StringTables.GetString(1577520308) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196644))
                .Range(StringTable.GetString(393196669) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520309))
                ' The column name here matches a header text written earlier.
                .Range(Lexicon.GetString(393196652) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196580))
                .Range(LookupTables4.GetString(393196641) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196643))
                .Range(LookupTables.GetString(393196635) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196640))
                .Range(StringTables.GetString(1577520310) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196634))
                .Range(StringTable.GetString(393196668) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520311))

                ' This group continues with the next cells of the row.
                .Range(Lexicon.GetString(393196642) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196569))
                .Range(LookupTables4.GetString(393196647) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196641))
                .Range(LookupTables.GetString(393196633) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196646))
                .Range(StringTables.GetString(1577520304) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196632))
                .Range(StringTable.GetString(393196659) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520305))
                ' This column name matches a StringTable header text.
                .Range(Lexicon.GetString(393196640) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196574))
                .Range(LookupTables4.GetString(393196645) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196647))
                .Range(LookupTables.GetString(393196639) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196644))
                .Range(StringTables.GetString(1577520306) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196638))
                .Range(StringTable.GetString(393196658) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520307))

                ' This group continues the same row.
                .Range(Lexicon.GetString(393196646) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196563))
                .Range(LookupTables4.GetString(393196635) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196645))
                .Range(LookupTables.GetString(393196637) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196634))
                .Range(StringTables.GetString(1577520316) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196636))
                .Range(StringTable.GetString(393196657) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520317))
                ' This column name is also a header text above.
                .Range(Lexicon.GetString(393196644) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196560))
                .Range(LookupTables4.GetString(393196633) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196635))
                .Range(LookupTables.GetString(393196627) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196632))
                .Range(StringTables.GetString(1577520318) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196626))
                .Range(StringTable.GetString(393196656) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520319))

                ' The final, shorter group finishes the row. Its column names include further
                ' header-text entries.
                .Range(Lexicon.GetString(393196634) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196565))
                .Range(LookupTables4.GetString(393196639) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196633))
                .Range(LookupTables.GetString(393196625) & r1.ToString()).Value = dr.Item(LookupTables4.GetString(393196638))
                .Range(StringTables.GetString(1577520312) & r1.ToString()).Value = dr.Item(LookupTables.GetString(393196624))
                .Range(StringTable.GetString(393196663) & r1.ToString()).Value = dr.Item(StringTables.GetString(1577520461))
                ' Reads the column named by the last StringTable header text, so that header and
                ' its data share one table entry.
                .Range(Lexicon.GetString(393196632) & r1.ToString()).Value = dr.Item(StringTable.GetString(393196554))
                .Range(LookupTables4.GetString(393196637) & r1.ToString()).Value = dr.Item(Lexicon.GetString(393196639))


                ' Moves to the next sheet row after every cell of this DataRow is written. With
                ' three DataRows, sheet rows 2, 3 and 4 are filled.
                r1 = r1 + 1
                ' One step per written row. If an exception stops the loop, the bar keeps the
                ' value it had reached.
                Progress.Value = Progress.Value + 1


            Next
        End With

        '********************
        'Export the spreadsheet
        '********************
        oExcel.Visible = False
        ' The target path comes from the save dialog's FileName, so the dialog must have been
        ' completed before this method is called. AccessMode xlNoChange keeps the workbook's
        ' current access mode. A COM error raised here skips the steps below, and the Finally
        ' block then closes the workbooks and asks Excel to quit.
        oBook.SaveAs(Me.SaveFileDialog1.FileName, AccessMode:=Excel.XlSaveAsAccessMode.xlNoChange)
        ' Closes every workbook open in this Excel instance, which here is the single workbook
        ' just saved.
        oExcel.Workbooks.Close()
        ' Ends the Excel instance started at the top of the method, so no hidden Excel process is
        ' left from the normal path.
        oExcel.Application.Quit()
        ' Set only after Quit returns. If SaveAs, Close or Quit throws, bQuit stays False and the
        ' Finally block performs the shutdown instead.
        bQuit = True
        ' Hides ThirdPanel once the file is written and Excel has been quit.
        Me.ThirdPanel.Visible = False
        ' The completion message, with text and caption from the tables, appears only after the
        ' save and shutdown steps have all succeeded.
        MessageBox.Show(StringTable.GetString(393196662), LookupTables7.GetString(393196812), System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)

        'RELEASE OBJECTS
        oSheet = Nothing
        ' Dropping the references ends this method's hold on the workbook and sheet objects.
        oBook = Nothing
        ' Clearing oExcel also makes the Finally block's Nothing test false, as a second guard
        ' alongside bQuit.
        oExcel = Nothing
        ' Resets the bar for the next export. On the error path this line is skipped and the bar
        ' keeps its last value.
        Me.Progress.Value = 0

        Finally
            ' True only when an exception left Excel running before the normal Quit. Both the
            ' early return and a successful run fail this test.
            If oExcel IsNot Nothing AndAlso Not bQuit Then
                ' Turns off Excel's prompts, so closing the unsaved workbook in the hidden
                ' instance does not wait on a save dialog.
                oExcel.DisplayAlerts = False
                ' Closes the workbook that the failed export left open, discarding its contents.
                oExcel.Workbooks.Close()
                ' Ends the Excel instance so the failed export does not leave it running in the
                ' background.
                oExcel.Quit()
            End If
        End Try

    End Sub

#End Region


End Class
End Namespace
