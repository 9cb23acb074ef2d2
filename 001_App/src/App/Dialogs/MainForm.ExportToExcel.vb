' Exports ResultTable to a new Excel workbook saved under a path the user picks. The Save click
' assigns and shows ExportSaveDialog, and calls ExportToExcel only when the user confirms.
' ExportToExcel reads that dialog's FileName when it saves, so the dialog must be completed first.
' It fills fixed heading cells on the first sheet with texts, bold, red and whole-column number
' formats, then writes one sheet row per DataRow from row 2 while advancing ExportProgressBar.
' Every address, text, format and column name comes from a lookup call. A Finally block closes and
' quits Excel; on success the progress bar, StatusLabel and a message box are then updated.
Imports ChilkatDotNet
Imports USAePayAPI
Imports C1.Win.C1FlexGrid
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits Form


    ' Save (btnSaveAccounting, under the accounting grid whose heading StatusLabel is): ResultTable
    ' to the workbook chosen in ExportSaveDialog, as the Save beside it exports ResultTable3.
    Private Sub SaveAccountingClick(ByVal sender As Object, ByVal e As EventArgs) Handles btnSaveAccounting.Click
        ' GetFileName's return value replaces the form's ExportSaveDialog field. ExportToExcel
        ' takes no path parameter and reads ExportSaveDialog.FileName when it saves, so this
        ' assignment is what ties the chosen file to the export. Any other caller of ExportToExcel
        ' must assign and show the dialog the same way first.
        ExportSaveDialog = Me.GetFileName
        ' Only DialogResult.OK starts the export; Cancel or closing the dialog returns with no
        ' Excel instance started and no file written. The export runs synchronously inside this
        ' click handler on the UI thread, so an exception raised in ExportToExcel propagates out
        ' of this handler.
        If ExportSaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK Then ExportToExcel()
    End Sub

    ''' <summary>
    ''' Builds the whole workbook in one pass: progress setup, Excel start, heading cells, data
    ''' rows, save, shutdown and UI reset. Its inputs are the form members ResultTable,
    ''' ExportSaveDialog, ExportProgressBar and StatusLabel rather than parameters, so ResultTable
    ''' must be filled and the dialog completed before this is called.
    ''' </summary>
    Private Sub ExportToExcel()

        ' The count comes from the form's CurrencyManager for ResultTable, the rows seen through
        ' data binding, while the loop below walks ResultTable.Rows directly. The loop adds one to
        ' the bar per DataRow, and ProgressBar.Value throws ArgumentOutOfRangeException when set
        ' above Maximum, so the export relies on the two counts agreeing. With an empty table the
        ' count is 0, the bar's range is 0 to 0 and the loop never runs, leaving a workbook with
        ' headings only.
        Dim totalcount As Integer = Me.BindingContext(ResultTable).Count
        ' Maximum equals the row count, so each finished row moves the bar one step; for 250 rows
        ' the bar is full after the 250th iteration. Value is set back to 0 so a second export
        ' starts from an empty bar.
        Me.ExportProgressBar.Maximum = totalcount
        Me.ExportProgressBar.Value = 0

        Dim today As Date = Date.Today
        Dim todayText As String = today.ToShortDateString

        ' Creating ApplicationClass starts a separate Excel process through COM. Automation
        ' instances start hidden unless Visible is set to True, so no Excel window appears during
        ' the export. Workbooks.Add with no template creates a blank workbook, and only its first
        ' sheet is used here.
        Dim excelApp As New Excel.ApplicationClass : Dim workbook As Excel.Workbook
        ' The workbook returned by Add is the one SaveAs writes at the end and the one marked
        ' saved in the Finally block.
        workbook = excelApp.Workbooks.Add
        ' Excel collections are one-based, so Worksheets(1) is the first sheet of the new
        ' workbook. Excel rejects a sheet name longer than 31 characters or containing characters
        ' such as a colon, slash or question mark, so the lookup text used as the name must obey
        ' those rules.
        Dim worksheet As Excel.Worksheet = CType(workbook.Worksheets(1), Excel.Worksheet) : worksheet.Name = LookupTables.GetString(393195562)
        If excelApp Is Nothing Then
            MessageBox.Show(StringTables.GetString(1577520332), LookupTables2.GetText(393197138), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The Try has no Catch, so an exception from any heading write, row write or the save
        ' passes through the Finally and on to SaveAccountingClick rather than being reported
        ' inside this method.
        Try
        ' Every member call that starts with a dot inside this With targets the first worksheet,
        ' including the per-row writes in the loop; SaveAs near the end is called on workbook, not
        ' the sheet.
        With worksheet
            'Table Column Headings
            .Columns.ColumnWidth = 30

            .Columns.ColumnWidth = 30




            ' EntireColumn widens the looked-up range to whole columns, so the number format
            ' covers every row of those columns: the heading cell and all data rows the loop
            ' writes later. Because the format is set before any value is written, the loop's
            ' values go into cells that already carry it. The same format entry,
            ' LookupTables3.GetString(393197211), is reused for several later columns, so editing
            ' that one entry changes all of them.
            .Range(LookupTables.GetString(393197307)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            'Fill Top Header Info
            .Range(LookupTables7.GetString(393197283)).Value = LookupTables7.GetString(393196264)
            ' Value and Font.Bold take their addresses from separate lookup calls in different
            ' lookup classes, so each pair resolves two independent addresses, and editing the id
            ' in one call moves only that write. Ids are not interchangeable across classes:
            ' LookupTables6.GetString(393197229) here and LookupTables4.GetString(393197229)
            ' further down share a number but need not return the same text.
            .Range(LookupTables6.GetString(393197229)).Font.Bold = True
            ' Each heading text, bold flag and format is its own COM call into the Excel process,
            ' so the heading section costs a fixed number of round trips regardless of how many
            ' rows ResultTable holds.
            .Range(StringTable.GetString(393197190)).Value = StringTable.GetString(393196473)
            .Range(LookupTables4.GetString(393197207)).Font.Bold = True
            .Range(LookupTables7.GetString(393197282)).Value = LookupTables7.GetString(393196273)
            .Range(LookupTables6.GetString(393196951)).Font.Bold = True
            .Range(StringTable.GetString(393195995)).Value = StringTable.GetString(393195829)
            .Range(LookupTables4.GetString(393197307)).Font.Bold = True
            .Range(LookupTables7.GetString(393195949)).Value = LookupTables7.GetString(393196197)
            .Range(LookupTables6.GetString(393197308)).Font.Bold = True
            .Range(StringTable.GetString(393195808)).Value = StringTable.GetString(393196313)
            .Range(LookupTables4.GetString(393197305)).Font.Bold = True
            .Range(LookupTables7.GetString(393195948)).Value = LookupTables7.GetString(393196196)
            .Range(LookupTables6.GetString(393197298)).Font.Bold = True
            .Range(StringTable.GetString(393197216)).Value = StringTable.GetString(393195817)
            .Range(LookupTables4.GetString(393197230)).Font.Bold = True
            .Range(LookupTables7.GetString(393197194)).Value = LookupTables7.GetString(393196362)
            .Range(LookupTables6.GetString(393197228)).Font.Bold = True
            .Range(StringTable.GetString(393197222)).Value = StringTable.GetString(393195992)
            .Range(LookupTables4.GetString(393197229)).Font.Bold = True
            .Range(LookupTables7.GetString(393197192)).Value = LookupTables7.GetString(393197239)
            .Range(LookupTables6.GetString(393197219)).Font.Bold = True
            .Range(StringTable.GetString(393197220)).Value = StringTable.GetString(393196895)
            .Range(LookupTables4.GetString(393197228)).Font.Bold = True
            ' Unlike the Value and bold pairs around it, this line sets a whole-column format.
            ' StringTable.GetString(393197210) is the format text and is reused for several later
            ' columns, so those columns all share one format entry.
            .Range(LookupTables7.GetString(393197198)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)

            ' From here the heading section mixes three kinds of writes: Value for heading text,
            ' Font.Bold for emphasis and EntireColumn NumberFormat for column formats. Their order
            ' does not change the result except where two writes resolve to the same cell or
            ' column, in which case the later one wins.
            .Range(LookupTables4.GetString(393197219)).Value = LookupTables4.GetString(393196361)
            .Range(StringTables.GetString(1577520756)).Font.Bold = True

            ' LookupTables4.GetString(393197204) is a second shared format entry; the same call
            ' formats other whole columns further down.
            .Range(LookupTables6.GetString(393197218)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)

            ' StringTables takes ids from a different numeric range than the other lookup classes,
            ' but it is used the same way: one call supplies the address, the next the text
            ' written there.
            .Range(StringTables.GetString(1577520335)).Value = StringTables.GetString(1577519358)
            .Range(Lexicon.GetString(393196995)).Font.Bold = True
            ' StringTables.GetString(1577520652) is a third shared column format, applied here and
            ' to other columns later in the heading section.
            .Range(LookupTables2.GetText(393197238)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)
            .Range(Lexicon.GetString(393196367)).Value = Lexicon.GetString(393195559) 'GL List 
            .Range(LookupTables.GetString(393196688)).Font.Bold = True

            'Title
            .Range(LookupTables5.GetString(393197214)).Font.Color = RGB(255, 0, 0)
            ' The RGB call above packs red + green × 256 + blue × 65536 into one Integer, so
            ' RGB(255, 0, 0) is 255 + 0 + 0 = 255, which Excel's Font.Color reads as pure red. A
            ' font color persists whether it is set before or after a value, so if both lookups
            ' resolve to the same cell the title keeps its color.
            .Range(LookupTables7.GetString(393196304)).Value = LookupTables7.GetString(393195803)
            .Range(LookupTables6.GetString(393197185)).Font.Bold = True
            'Sub Title
            .Range(StringTable.GetString(393196330)).Font.Color = RGB(255, 0, 0)
            ' The sub title repeats the title's color, value and bold pattern, with each of the
            ' three statements resolving its own address through a separate lookup.
            .Range(StringTables.GetString(1577519503)).Value = StringTables.GetString(1577520082)
            .Range(Lexicon.GetString(393196994)).Font.Bold = True

            ' LookupTables2 is called through GetText rather than GetString; the call shape is the
            ' same, an id in and a string out, used here for both the address and the text.
            .Range(LookupTables2.GetText(393196011)).Value = LookupTables2.GetText(393196672)

            .Range(LookupTables5.GetString(393197212)).Font.Bold = True

            'Customer Name
            .Range(StringTables.GetString(1577519359)).Value = StringTables.GetString(1577520083)

            .Range(Lexicon.GetString(393197202)).Font.Bold = True


            .Range(LookupTables2.GetText(393196010)).Value = LookupTables2.GetText(393195781)

            .Range(LookupTables5.GetString(393196586)).Font.Bold = True
            'Run Info
            .Range(StringTables.GetString(1577519352)).Value = StringTables.GetString(1577519873)
            .Range(Lexicon.GetString(393196999)).Font.Bold = True

            .Range(LookupTables2.GetText(393196316)).Value = LookupTables2.GetText(393196242)

            .Range(LookupTables5.GetString(393196584)).Font.Bold = True
            'Server Info
            .Range(StringTables.GetString(1577520752)).Font.Color = RGB(255, 0, 0)
            ' Heading cells sit at fixed addresses. Because the row loop starts at row 2, any
            ' heading whose lookup address lies in row 2 or below would be overwritten by the
            ' first DataRow's values.
            .Range(LookupTables.GetString(393196599)).Value = LookupTables.GetString(393195561)  'Total Customers
            .Range(StringTable.GetString(393196727)).Font.Bold = True


            'DataBase
            .Range(LookupTables3.GetString(393196574)).Value = LookupTables3.GetString(393195793)  'Settlement Date
            .Range(LookupTables7.GetString(393196647)).Font.Bold = True


            ' This is the same format entry applied at the first format line of the heading
            ' section, so columns sharing it display their values identically.
            .Range(LookupTables.GetString(393196598)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196310)).Value = LookupTables7.GetString(393196192)  'Pricing Plan Name
            .Range(LookupTables6.GetString(393197210)).Font.Bold = True
            ' RGB(255, 0, 0) evaluates to 255 here as well, giving this cell the same red as the
            ' title and sub title; only the color is set on this address, not a value or bold.
            .Range(StringTable.GetString(393196725)).Font.Color = RGB(255, 0, 0) 'failed

            ' LookupTables2.GetText(393197226) is a format entry used for many columns, including
            ' the first formatted column of every summary block further down.
            .Range(StringTables.GetString(1577520754)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196588)).Value = LookupTables5.GetString(393196244) 'Reference
            .Range(LookupTables3.GetString(393196573)).Font.Bold = True
            ' LookupTables5.GetString(393197215) and LookupTables.GetString(393197215) share an id
            ' but come from different classes; both serve as column formats, and they may return
            ' different format text.
            .Range(Lexicon.GetString(393196602)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196635)).Value = LookupTables3.GetString(393195871)  'Auth Only
            .Range(LookupTables7.GetString(393195933)).Font.Bold = True

            .Range(LookupTables.GetString(393196693)).Value = LookupTables.GetString(393195560)  'Credit
            .Range(StringTable.GetString(393195999)).Font.Bold = True

            ' Formats set through EntireColumn apply per column, so if two format lines resolve to
            ' the same column, the one that runs later decides the format; the order of format
            ' lines matters wherever addresses overlap.
            .Range(LookupTables3.GetString(393196634)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393196397)).Value = StringTable.GetString(393195822)  'Sale
            .Range(LookupTables4.GetString(393195620)).Font.Bold = True
            ' Another use of StringTable.GetString(393197210) as a whole-column format.
            .Range(LookupTables7.GetString(393196415)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)


            .Range(LookupTables4.GetString(393195627)).Value = LookupTables4.GetString(393195880)  'Total Transaction
            .Range(StringTables.GetString(1577519306)).Font.Bold = True

            .Range(LookupTables6.GetString(393195936)).Value = LookupTables6.GetString(393196209)  'Description
            .Range(LookupTables2.GetText(393195910)).Font.Bold = True

            .Range(LookupTables4.GetString(393195625)).Value = LookupTables4.GetString(393195887)
            .Range(StringTables.GetString(1577519498)).Font.Bold = True

            .Range(LookupTables6.GetString(393196270)).Value = LookupTables6.GetString(393196208)
            .Range(LookupTables2.GetText(393195909)).Font.Bold = True

            .Range(LookupTables4.GetString(393195631)).Value = LookupTables4.GetString(393196542) 'Settle Books
            .Range(StringTables.GetString(1577519307)).Font.Bold = True

            .Range(LookupTables6.GetString(393195942)).Value = LookupTables6.GetString(393196215)  'Closeout
            .Range(LookupTables2.GetText(393195908)).Font.Bold = True

            .Range(LookupTables4.GetString(393195629)).Value = LookupTables4.GetString(393196029)
            .Range(StringTables.GetString(1577519348)).Font.Bold = True


            .Range(LookupTables6.GetString(393195940)).Value = LookupTables6.GetString(393196684) 'Fraudulent Transaction Denied
            .Range(LookupTables2.GetText(393196234)).Font.Bold = True

            ' LookupTables6.GetString(393197216) first appears here as a column format; the same
            ' call ends each summary block further down.
            .Range(LookupTables4.GetString(393196448)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393196308)).Value = LookupTables2.GetText(393196799)
            .Range(LookupTables5.GetString(393196568)).Font.Bold = True


            .Range(StringTables.GetString(1577519499)).Value = StringTables.GetString(1577520068) 'Cleared Funds Exception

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

            .Range(StringTables.GetString(1577519971)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            ' Two Value and Font.Bold pairs follow each other here before the next format line,
            ' the second pair taking its addresses from Lexicon and LookupTables.
            .Range(LookupTables5.GetString(393196371)).Value = LookupTables5.GetString(393195788)  'Failed         
            .Range(LookupTables3.GetString(393195815)).Font.Bold = True
            .Range(Lexicon.GetString(393195952)).Value = Lexicon.GetString(393195959)
            .Range(LookupTables.GetString(393195967)).Font.Bold = True

            .Range(LookupTables5.GetString(393195779)).Value = LookupTables5.GetString(393195778)  'Auth
            .Range(LookupTables3.GetString(393196247)).Font.Bold = True
            .Range(Lexicon.GetString(393195887)).Value = Lexicon.GetString(393196488)
            .Range(LookupTables.GetString(393195966)).Font.Bold = True

            .Range(LookupTables5.GetString(393195777)).Value = LookupTables5.GetString(393195776)  'Cap
            .Range(LookupTables3.GetString(393195814)).Font.Bold = True
            .Range(Lexicon.GetString(393195958)).Value = Lexicon.GetString(393195957)
            .Range(LookupTables.GetString(393196577)).Font.Bold = True

            .Range(LookupTables5.GetString(393195783)).Value = LookupTables5.GetString(393196289) 'Ref Total
            .Range(LookupTables3.GetString(393196553)).Font.Bold = True
            .Range(Lexicon.GetString(393195956)).Value = Lexicon.GetString(393196468)
            .Range(LookupTables.GetString(393195893)).Font.Bold = True

            .Range(LookupTables5.GetString(393196230)).Value = LookupTables5.GetString(393196229)
            .Range(LookupTables3.GetString(393195813)).Font.Bold = True

            .Range(Lexicon.GetString(393196578)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196409)).Value = LookupTables3.GetString(393196252) 'Auth Total
            .Range(LookupTables7.GetString(393195826)).Font.Bold = True

            ' Another column gets the LookupTables3.GetString(393197211) format, the entry used at
            ' the first format line.
            .Range(LookupTables.GetString(393196582)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196298)).Value = LookupTables7.GetString(393195825) 'Balance -BOD
            .Range(LookupTables6.GetString(393195826)).Font.Bold = True

            .Range(StringTable.GetString(393196599)).Value = StringTable.GetString(393196306) 'credit Total
            .Range(LookupTables4.GetString(393196591)).Font.Bold = True

            .Range(LookupTables7.GetString(393196565)).Value = LookupTables7.GetString(393196269) 'Balance
            .Range(LookupTables6.GetString(393195825)).Font.Bold = True

            .Range(StringTable.GetString(393195890)).Value = StringTable.GetString(393195889)
            .Range(LookupTables4.GetString(393195948)).Font.Bold = True

            'Rev
            .Range(LookupTables7.GetString(393195824)).Value = LookupTables7.GetString(393195831) 'REV Total 
            .Range(LookupTables6.GetString(393195824)).Font.Bold = True

            .Range(StringTable.GetString(393196597)).Value = StringTable.GetString(393195888) 'Sales Total      
            .Range(LookupTables4.GetString(393195939)).Font.Bold = True

            .Range(LookupTables7.GetString(393195830)).Value = LookupTables7.GetString(393195829) 'REF Total
            .Range(LookupTables6.GetString(393196259)).Font.Bold = True

            .Range(StringTable.GetString(393195813)).Value = StringTable.GetString(393196462)  'Capture
            .Range(LookupTables4.GetString(393196579)).Font.Bold = True

            'Sale
            .Range(LookupTables7.GetString(393196406)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)

            .Range(LookupTables4.GetString(393196306)).Value = LookupTables4.GetString(393196352) 'Total Amount
            .Range(StringTables.GetString(1577520369)).Font.Bold = True

            ' LookupTables4.GetString(393197204) is applied again, matching the column formatted
            ' with it earlier.
            .Range(LookupTables6.GetString(393195831)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)

            .Range(StringTables.GetString(1577520039)).Value = StringTables.GetString(1577520032) 'Fee
            .Range(Lexicon.GetString(393196580)).Font.Bold = True

            .Range(LookupTables2.GetText(393196302)).Value = LookupTables2.GetText(393196301) 'Tax Amount
            .Range(LookupTables5.GetString(393196553)).Font.Bold = True

            .Range(StringTables.GetString(1577520033)).Value = StringTables.GetString(1577520034) 'Shipping Amount
            .Range(Lexicon.GetString(393196359)).Font.Bold = True

            .Range(LookupTables2.GetText(393196300)).Value = LookupTables2.GetText(393196291) 'Tip Amount
            .Range(LookupTables5.GetString(393196369)).Font.Bold = True

            .Range(StringTables.GetString(1577520380)).Value = StringTables.GetString(1577520035) 'Total Fees
            .Range(Lexicon.GetString(393196570)).Font.Bold = True

            .Range(LookupTables2.GetText(393196578)).Value = LookupTables2.GetText(393196290) 'Custom Field
            .Range(LookupTables5.GetString(393196368)).Font.Bold = True

            .Range(StringTables.GetString(1577520044)).Value = StringTables.GetString(1577520045) 'state
            .Range(Lexicon.GetString(393196358)).Font.Bold = True

            .Range(LookupTables2.GetText(393196289)).Value = LookupTables2.GetText(393196351) 'Zip
            .Range(LookupTables5.GetString(393196375)).Font.Bold = True

            .Range(StringTables.GetString(1577520382)).Value = StringTables.GetString(1577520046) 'Invoice Number
            .Range(Lexicon.GetString(393196357)).Font.Bold = True

            .Range(LookupTables2.GetText(393196288)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)

            .Range(Lexicon.GetString(393196575)).Value = Lexicon.GetString(393196356) 'Order Number
            .Range(LookupTables.GetString(393196294)).Font.Bold = True

            ' Lexicon.GetString(393197297) is a format entry used here and once more in the ACH
            ' heading area.
            .Range(LookupTables5.GetString(393196374)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)

            .Range(LookupTables.GetString(393196563)).Value = LookupTables.GetString(393196386) 'Total Credits
            .Range(StringTable.GetString(393195998)).Font.Bold = True

            .Range(LookupTables3.GetString(393196019)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)

            .Range(StringTable.GetString(393196588)).Value = StringTable.GetString(393196708) 'Amount
            .Range(LookupTables4.GetString(393196684)).Font.Bold = True

            .Range(LookupTables7.GetString(393196618)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)

            .Range(LookupTables4.GetString(393196571)).Value = LookupTables4.GetString(393196675) 'Sub Category
            .Range(StringTables.GetString(1577520224)).Font.Bold = True

            'Refund   
            .Range(LookupTables6.GetString(393196658)).Value = LookupTables6.GetString(393196657) 'Amount
            ' The refund headings write alternating pairs, each with Value on one lookup address
            ' and bold on another, without any column format between them.
            .Range(LookupTables2.GetText(393196663)).Font.Bold = True

            .Range(LookupTables4.GetString(393196674)).Value = LookupTables4.GetString(393196673) 'Sub Category
            .Range(StringTables.GetString(1577520378)).Font.Bold = True
            .Range(LookupTables6.GetString(393196656)).Value = LookupTables6.GetString(393196663) 'Amount
            .Range(LookupTables2.GetText(393196576)).Font.Bold = True

            .Range(LookupTables4.GetString(393196672)).Value = LookupTables4.GetString(393196679) 'Sub Category
            .Range(StringTables.GetString(1577520225)).Font.Bold = True
            .Range(LookupTables6.GetString(393196662)).Value = LookupTables6.GetString(393196661) 'Amount
            .Range(LookupTables2.GetText(393196662)).Font.Bold = True

            .Range(LookupTables4.GetString(393196575)).Value = LookupTables4.GetString(393196678) 'Sub Category
            .Range(StringTables.GetString(1577520356)).Font.Bold = True
            .Range(LookupTables6.GetString(393196582)).Value = LookupTables6.GetString(393196660) 'Amount
            .Range(LookupTables2.GetText(393196661)).Font.Bold = True

            .Range(LookupTables4.GetString(393196677)).Value = LookupTables4.GetString(393196676) 'Sub Category
            .Range(StringTables.GetString(1577520226)).Font.Bold = True

            'ACH

            .Range(LookupTables6.GetString(393196651)).EntireColumn.Cells.NumberFormat = LookupTables4.GetString(393197204)

            .Range(StringTables.GetString(1577520227)).Value = StringTables.GetString(1577520236) 'Type
            .Range(Lexicon.GetString(393196795)).Font.Bold = True

            ' StringTables.GetString(1577520652) is applied again, the shared format first used in
            ' the opening heading rows.
            .Range(LookupTables2.GetText(393196660)).EntireColumn.Cells.NumberFormat = StringTables.GetString(1577520652)

            .Range(Lexicon.GetString(393195875)).Value = Lexicon.GetString(393195874)  'ACH ID
            .Range(LookupTables.GetString(393196410)).Font.Bold = True


            .Range(LookupTables5.GetString(393196022)).EntireColumn.Cells.NumberFormat = Lexicon.GetString(393197297)
            .Range(LookupTables.GetString(393195567)).Value = LookupTables.GetString(393195951) 'Total Debits
            .Range(StringTable.GetString(393195801)).Font.Bold = True

            .Range(LookupTables3.GetString(393196018)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393197215)
            .Range(StringTable.GetString(393195997)).Value = StringTable.GetString(393195816)  'Amount
            .Range(LookupTables4.GetString(393196433)).Font.Bold = True

            .Range(LookupTables7.GetString(393195932)).EntireColumn.Cells.NumberFormat = StringTable.GetString(393197210)
            .Range(LookupTables4.GetString(393195611)).Value = LookupTables4.GetString(393196525) 'Sub Category
            .Range(StringTables.GetString(1577519978)).Font.Bold = True

            .Range(LookupTables6.GetString(393195914)).Value = LookupTables6.GetString(393196677) 'ACH Debit
            .Range(LookupTables2.GetText(393196009)).Font.Bold = True

            'ACH Debit
            .Range(LookupTables4.GetString(393196562)).Value = LookupTables4.GetString(393195871) 'Auth Only
            .Range(StringTables.GetString(1577519542)).Font.Bold = True

            .Range(LookupTables6.GetString(393196262)).Value = LookupTables6.GetString(393195913) 'Quick Sale
            .Range(LookupTables2.GetText(393196008)).Font.Bold = True

            .Range(LookupTables4.GetString(393195610)).Value = LookupTables4.GetString(393196475) 'Sales
            .Range(StringTables.GetString(1577520355)).Font.Bold = True

            .Range(LookupTables6.GetString(393195912)).Value = LookupTables6.GetString(393195875)  'Sales
            .Range(LookupTables2.GetText(393196581)).Font.Bold = True

            .Range(LookupTables4.GetString(393195609)).Value = LookupTables4.GetString(393195783)  'A/R
            .Range(StringTables.GetString(1577519353)).Font.Bold = True

            .Range(LookupTables6.GetString(393195919)).Value = LookupTables6.GetString(393196275) 'A/R corp
            .Range(LookupTables2.GetText(393196231)).Font.Bold = True

            .Range(LookupTables4.GetString(393196566)).Value = LookupTables4.GetString(393195608) 'A/R Indi
            .Range(StringTables.GetString(1577520365)).Font.Bold = True

            .Range(LookupTables6.GetString(393196571)).Value = LookupTables6.GetString(393195783) 'Debit A/R
            .Range(LookupTables2.GetText(393196015)).Font.Bold = True

            .Range(LookupTables4.GetString(393195615)).Value = LookupTables4.GetString(393196515) 'Credit Total
            .Range(StringTables.GetString(1577519354)).Font.Bold = True

            .Range(LookupTables6.GetString(393195918)).Value = LookupTables6.GetString(393196795) 'ACH Credit Total
            .Range(LookupTables2.GetText(393196014)).Font.Bold = True

            ' LookupTables6.GetString(393197216) formats another column ahead of the credit and
            ' check heading pairs that follow.
            .Range(LookupTables4.GetString(393196564)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393196230)).Value = LookupTables2.GetText(393196348)
            .Range(LookupTables5.GetString(393196471)).Font.Bold = True

            .Range(StringTables.GetString(1577520360)).Value = StringTables.GetString(1577519355) 'Customer
            .Range(Lexicon.GetString(393195558)).Font.Bold = True

            .Range(LookupTables2.GetText(393196229)).Value = LookupTables2.GetText(393196165)
            .Range(LookupTables5.GetString(393196021)).Font.Bold = True

            .Range(StringTables.GetString(1577519957)).Value = StringTables.GetString(1577519491) 'Total
            .Range(Lexicon.GetString(393196556)).Font.Bold = True
            ' Only the font color is set on this address; RGB(255, 0, 0) gives the same value,
            ' 255, used for the title, so every heading colored this way shows the same red.
            .Range(LookupTables2.GetText(393196571)).Font.Color = RGB(255, 0, 0)

            .Range(LookupTables3.GetString(393196017)).Value = LookupTables3.GetString(393196016) 'Failed
            .Range(LookupTables7.GetString(393195923)).Font.Bold = True

            .Range(LookupTables.GetString(393195566)).Value = LookupTables.GetString(393195565) 'Check
            .Range(StringTable.GetString(393196561)).Font.Bold = True

            .Range(LookupTables3.GetString(393196234)).Value = LookupTables3.GetString(393196746) 'Received
            .Range(LookupTables7.GetString(393196547)).Font.Bold = True

            .Range(LookupTables.GetString(393195564)).Value = LookupTables.GetString(393195896) 'Total Accepted
            .Range(StringTable.GetString(393195996)).Font.Bold = True

            .Range(LookupTables3.GetString(393196233)).Value = LookupTables3.GetString(393195803) 'Rejected
            .Range(LookupTables7.GetString(393195811)).Font.Bold = True

            .Range(LookupTables.GetString(393196549)).Value = LookupTables.GetString(393196531)  'Credit
            .Range(StringTable.GetString(393196567)).Font.Bold = True

            .Range(LookupTables3.GetString(393196549)).Value = LookupTables3.GetString(393195802)  'Failed
            .Range(LookupTables7.GetString(393195810)).Font.Bold = True

            .Range(LookupTables.GetString(393195955)).Value = LookupTables.GetString(393195954)  'Auth
            .Range(StringTable.GetString(393195886)).Font.Bold = True

            .Range(LookupTables3.GetString(393195801)).Value = LookupTables3.GetString(393195800)  'Failed
            .Range(LookupTables7.GetString(393196263)).Font.Bold = True

            .Range(LookupTables.GetString(393196548)).Value = LookupTables.GetString(393196389) 'Debit
            .Range(StringTable.GetString(393195885)).Font.Bold = True

            .Range(LookupTables3.GetString(393195807)).Value = LookupTables3.GetString(393196180) 'Accepted 
            .Range(LookupTables7.GetString(393195809)).Font.Bold = True

            .Range(LookupTables.GetString(393195953)).Value = LookupTables.GetString(393195952)
            .Range(StringTable.GetString(393196555)).Font.Bold = True

            .Range(LookupTables3.GetString(393195806)).Value = LookupTables3.GetString(393195805) 'Received
            .Range(LookupTables7.GetString(393196545)).Font.Bold = True

            .Range(LookupTables.GetString(393195959)).Value = LookupTables.GetString(393195958) 'Total Accepted
            .Range(StringTable.GetString(393195806)).Font.Bold = True

            .Range(LookupTables3.GetString(393196232)).Value = LookupTables3.GetString(393196351) 'Rejected
            .Range(LookupTables7.GetString(393195808)).Font.Bold = True

            .Range(LookupTables.GetString(393195957)).Value = LookupTables.GetString(393196528) 'Credit
            .Range(StringTable.GetString(393195884)).Font.Bold = True

            ' LookupTables.GetString(393195956) serves as a format only on this line, so changing
            ' that entry affects this one column.
            .Range(LookupTables3.GetString(393195804)).EntireColumn.Cells.NumberFormat = LookupTables.GetString(393195956)
            .Range(StringTable.GetString(393195875)).Value = StringTable.GetString(393196300) 'Credit Total
            .Range(LookupTables4.GetString(393196429)).Font.Bold = True

            .Range(LookupTables7.GetString(393195815)).Value = LookupTables7.GetString(393195814)  'Total
            .Range(LookupTables6.GetString(393196260)).Font.Bold = True
            ' LookupTables7.GetString(393196262) is likewise a format used only on this column.
            .Range(StringTable.GetString(393195805)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196262)

            .Range(LookupTables6.GetString(393196251)).Value = LookupTables6.GetString(393195817) 'Credited
            .Range(LookupTables2.GetText(393196370)).Font.Bold = True

            .Range(LookupTables4.GetString(393195931)).Value = LookupTables4.GetString(393196516)
            .Range(StringTables.GetString(1577519455)).Font.Bold = True

            .Range(LookupTables6.GetString(393195816)).Value = LookupTables6.GetString(393196274)
            .Range(LookupTables2.GetText(393195798)).Font.Bold = True

            .Range(LookupTables4.GetString(393195930)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' From here the headings are laid out as a run of summary blocks with one shape: a
            ' block heading whose text comes from LookupTables2.GetText and whose bold address
            ' comes from LookupTables5, then four format and heading pairs, then a closing column
            ' format. The four formats come, in order, from LookupTables2.GetText(393197226),
            ' LookupTables5.GetString(393197215), LookupTables3.GetString(393197211) and
            ' LookupTables7.GetString(393196640). Only the address and text ids differ between
            ' blocks.
            .Range(LookupTables2.GetText(393196408)).Value = LookupTables2.GetText(393196764) 'System summary 
            .Range(LookupTables5.GetString(393196459)).Font.Bold = True

            ' Each block's first format line reuses LookupTables2.GetText(393197226) and takes its
            ' address from StringTables; only that address id changes from block to block.
            .Range(StringTables.GetString(1577519952)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196020)).Value = LookupTables5.GetString(393195877) 'Failed
            .Range(LookupTables3.GetString(393196361)).Font.Bold = True

            ' Second format of the block: the address comes from Lexicon and the format from
            ' LookupTables5.GetString(393197215), the same pairing in every block.
            .Range(Lexicon.GetString(393195557)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196023)).Value = LookupTables3.GetString(393195844) 'Capture Total
            .Range(LookupTables7.GetString(393196399)).Font.Bold = True

            ' Third format: the address comes from LookupTables and the format from
            ' LookupTables3.GetString(393197211), the entry first applied at the top of the
            ' heading section.
            .Range(LookupTables.GetString(393195555)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196261)).Value = LookupTables7.GetString(393195922) 'Balance
            .Range(LookupTables6.GetString(393196396)).Font.Bold = True

            ' Fourth format: the address comes from StringTable and the format from
            ' LookupTables7.GetString(393196640), an entry used only inside the summary blocks.
            .Range(StringTable.GetString(393195987)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196328)).Value = LookupTables6.GetString(393196335) 'Sale
            .Range(LookupTables2.GetText(393196415)).Font.Bold = True

            ' Closing format: the address comes from LookupTables4 and the format from
            ' LookupTables6.GetString(393197216), the pair that ends every block except the last.
            .Range(LookupTables4.GetString(393196294)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' Second block, with the same four format entries as the block above, applied through
            ' its own address ids.
            .Range(LookupTables2.GetText(393195796)).Value = LookupTables2.GetText(393196013) 'JEM Summary
            .Range(LookupTables5.GetString(393196458)).Font.Bold = True

            .Range(StringTables.GetString(1577519538)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196011)).Value = LookupTables5.GetString(393195867) 'Failed
            .Range(LookupTables3.GetString(393196360)).Font.Bold = True

            .Range(Lexicon.GetString(393195878)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196022)).Value = LookupTables3.GetString(393196021) 'Capture Total
            .Range(LookupTables7.GetString(393196398)).Font.Bold = True

            .Range(LookupTables.GetString(393195554)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195921)).Value = LookupTables7.GetString(393195876) 'Balance
            .Range(LookupTables6.GetString(393196334)).Font.Bold = True

            .Range(StringTable.GetString(393195986)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)

            .Range(LookupTables6.GetString(393195821)).Value = LookupTables6.GetString(393196272) 'Credit
            .Range(LookupTables2.GetText(393196369)).Font.Bold = True

            .Range(LookupTables4.GetString(393195933)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' Each block has its own lookup entries for every address and text, so changing one
            ' block leaves the others unchanged.
            .Range(LookupTables2.GetText(393196413)).Value = LookupTables2.GetText(393196752) 'System Summary
            .Range(LookupTables5.GetString(393196457)).Font.Bold = True

            .Range(StringTables.GetString(1577519964)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196010)).Value = LookupTables5.GetString(393195865) 'Failed
            .Range(LookupTables3.GetString(393196367)).Font.Bold = True

            .Range(Lexicon.GetString(393195556)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196020)).Value = LookupTables3.GetString(393195963)  'Capture Total
            .Range(LookupTables7.GetString(393196397)).Font.Bold = True

            .Range(LookupTables.GetString(393195553)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196260)).Value = LookupTables7.GetString(393195920) 'Credit
            .Range(LookupTables6.GetString(393196387)).Font.Bold = True

            .Range(StringTable.GetString(393195985)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196322)).Value = LookupTables6.GetString(393196321) 'Sale
            .Range(LookupTables2.GetText(393196412)).Font.Bold = True

            .Range(LookupTables4.GetString(393196413)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393195786)).Value = LookupTables2.GetText(393196012) 'Loan OBJ
            .Range(LookupTables5.GetString(393196456)).Font.Bold = True

            .Range(StringTables.GetString(1577519539)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196009)).Value = LookupTables5.GetString(393195871) 'Failed
            .Range(LookupTables3.GetString(393196366)).Font.Bold = True

            .Range(Lexicon.GetString(393195876)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196011)).Value = LookupTables3.GetString(393196010) 'Capture Total
            .Range(LookupTables7.GetString(393196396)).Font.Bold = True

            .Range(LookupTables.GetString(393195552)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195927)).Value = LookupTables7.GetString(393195867) 'balance
            .Range(LookupTables6.GetString(393196320)).Font.Bold = True

            .Range(StringTable.GetString(393195984)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393195810)).Value = LookupTables6.GetString(393196279)
            .Range(LookupTables2.GetText(393196368)).Font.Bold = True

            '*******************************************************************************
            'Credit
            .Range(LookupTables4.GetString(393195920)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' The asterisk comment above only separates sections in the source; this block has the
            ' same shape and format entries as the earlier ones.
            .Range(LookupTables2.GetText(393196402)).Value = LookupTables2.GetText(393196756) 'System Summary
            .Range(LookupTables5.GetString(393196463)).Font.Bold = True

            .Range(StringTables.GetString(1577519960)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196008)).Value = LookupTables5.GetString(393195869) 'Capture Total
            .Range(LookupTables3.GetString(393196365)).Font.Bold = True

            .Range(Lexicon.GetString(393195547)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196009)).Value = LookupTables3.GetString(393195962)  'Failed
            .Range(LookupTables7.GetString(393196387)).Font.Bold = True

            .Range(LookupTables.GetString(393195559)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196251)).Value = LookupTables7.GetString(393195926) 'Balance
            .Range(LookupTables6.GetString(393196386)).Font.Bold = True


            .Range(StringTable.GetString(393195991)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196324)).Value = LookupTables6.GetString(393196315) 'Credit
            .Range(LookupTables2.GetText(393196401)).Font.Bold = True

            .Range(LookupTables4.GetString(393196404)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393195784)).Value = LookupTables2.GetText(393196003) 'JEM Summary 
            .Range(LookupTables5.GetString(393196462)).Font.Bold = True

            .Range(StringTables.GetString(1577519548)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196015)).Value = LookupTables5.GetString(393195859) 'Failed
            .Range(LookupTables3.GetString(393196364)).Font.Bold = True

            .Range(Lexicon.GetString(393195866)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196008)).Value = LookupTables3.GetString(393196015) 'Capture Total
            .Range(LookupTables7.GetString(393196386)).Font.Bold = True

            .Range(LookupTables.GetString(393195558)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195925)).Value = LookupTables7.GetString(393195866) 'Balance
            .Range(LookupTables6.GetString(393196314)).Font.Bold = True

            .Range(StringTable.GetString(393195990)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)

            .Range(LookupTables6.GetString(393195815)).Value = LookupTables6.GetString(393196278)  'credit
            .Range(LookupTables2.GetText(393196375)).Font.Bold = True

            .Range(LookupTables4.GetString(393195915)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393196407)).Value = LookupTables2.GetText(393196744) 'System Summary
            .Range(LookupTables5.GetString(393196461)).Font.Bold = True

            .Range(StringTables.GetString(1577519940)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196014)).Value = LookupTables5.GetString(393195857) 'Failed
            .Range(LookupTables3.GetString(393196355)).Font.Bold = True

            .Range(Lexicon.GetString(393195546)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196014)).Value = LookupTables3.GetString(393195961) 'Capture Total
            .Range(LookupTables7.GetString(393196385)).Font.Bold = True

            .Range(LookupTables.GetString(393195557)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196250)).Value = LookupTables7.GetString(393195924) 'Balance
            .Range(LookupTables6.GetString(393196385)).Font.Bold = True

            .Range(StringTable.GetString(393195989)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196318)).Value = LookupTables6.GetString(393196317) 'Credit
            .Range(LookupTables2.GetText(393196406)).Font.Bold = True

            .Range(LookupTables4.GetString(393196387)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393195790)).Value = LookupTables2.GetText(393196002) 'Vault Summary
            .Range(LookupTables5.GetString(393196460)).Font.Bold = True

            .Range(StringTables.GetString(1577519549)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196013)).Value = LookupTables5.GetString(393195863) 'Failed
            .Range(LookupTables3.GetString(393196354)).Font.Bold = True

            .Range(Lexicon.GetString(393195864)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196013)).Value = LookupTables3.GetString(393196012) 'Capture Total
            .Range(LookupTables7.GetString(393196384)).Font.Bold = True

            .Range(LookupTables.GetString(393195556)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195915)).Value = LookupTables7.GetString(393195865) 'Balance
            .Range(LookupTables6.GetString(393196316)).Font.Bold = True

            .Range(StringTable.GetString(393195988)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)

            .Range(LookupTables6.GetString(393195812)).Value = LookupTables6.GetString(393196277)  'credit
            .Range(LookupTables2.GetText(393196374)).Font.Bold = True

            .Range(LookupTables4.GetString(393195918)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393196404)).Value = LookupTables2.GetText(393196748) 'System Summary
            .Range(LookupTables5.GetString(393196451)).Font.Bold = True

            .Range(StringTables.GetString(1577519936)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196012)).Value = LookupTables5.GetString(393195861) 'Failed
            .Range(LookupTables3.GetString(393196353)).Font.Bold = True

            .Range(Lexicon.GetString(393195545)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196003)).Value = LookupTables3.GetString(393195960) 'Capture Total
            .Range(LookupTables7.GetString(393196391)).Font.Bold = True

            .Range(LookupTables.GetString(393195547)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196249)).Value = LookupTables7.GetString(393195914) 'Balance
            .Range(LookupTables6.GetString(393196384)).Font.Bold = True

            .Range(StringTable.GetString(393195979)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)

            .Range(LookupTables6.GetString(393196304)).Value = LookupTables6.GetString(393196311)    'Credit
            .Range(LookupTables2.GetText(393196395)).Font.Bold = True

            .Range(LookupTables4.GetString(393196378)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' Blocks without trailing comments follow the same layout; which text each shows
            ' depends solely on the lookup ids in its Value lines.
            .Range(LookupTables2.GetText(393195788)).Value = LookupTables2.GetText(393196001)
            .Range(LookupTables5.GetString(393196450)).Font.Bold = True

            .Range(StringTables.GetString(1577519550)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196003)).Value = LookupTables5.GetString(393195851)
            .Range(LookupTables3.GetString(393196352)).Font.Bold = True

            .Range(Lexicon.GetString(393195870)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196002)).Value = LookupTables3.GetString(393196001)
            .Range(LookupTables7.GetString(393196390)).Font.Bold = True

            .Range(LookupTables.GetString(393195546)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195913)).Value = LookupTables7.GetString(393195864)    'Debit
            .Range(LookupTables6.GetString(393196310)).Font.Bold = True

            .Range(StringTable.GetString(393195978)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393195801)).Value = LookupTables6.GetString(393196276)
            .Range(LookupTables2.GetText(393196373)).Font.Bold = True

            .Range(LookupTables4.GetString(393195905)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            .Range(LookupTables2.GetText(393196393)).Value = LookupTables2.GetText(393196736) 'System Summary
            .Range(LookupTables5.GetString(393196449)).Font.Bold = True

            .Range(StringTables.GetString(1577519948)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196002)).Value = LookupTables5.GetString(393195849) 'Failed
            .Range(LookupTables3.GetString(393196359)).Font.Bold = True

            .Range(Lexicon.GetString(393195544)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)

            .Range(LookupTables3.GetString(393196000)).Value = LookupTables3.GetString(393195967) 'Capture Total
            .Range(LookupTables7.GetString(393196389)).Font.Bold = True

            .Range(LookupTables.GetString(393195545)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393196248)).Value = LookupTables7.GetString(393195912)  'Balance
            .Range(LookupTables6.GetString(393196391)).Font.Bold = True

            .Range(StringTable.GetString(393195977)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393196298)).Value = LookupTables6.GetString(393196297)
            .Range(LookupTables2.GetText(393196392)).Font.Bold = True

            .Range(LookupTables4.GetString(393196369)).EntireColumn.Cells.NumberFormat = LookupTables6.GetString(393197216)

            ' The last block follows the shared shape through its fourth heading pair but ends
            ' with two plain heading pairs instead of the LookupTables6 closing format, so no
            ' column format is set after it.
            .Range(LookupTables2.GetText(393195778)).Value = LookupTables2.GetText(393196000)
            .Range(LookupTables5.GetString(393196448)).Font.Bold = True

            .Range(StringTables.GetString(1577519551)).EntireColumn.Cells.NumberFormat = LookupTables2.GetText(393197226)

            .Range(LookupTables5.GetString(393196001)).Value = LookupTables5.GetString(393195855)
            .Range(LookupTables3.GetString(393196358)).Font.Bold = True

            .Range(Lexicon.GetString(393195868)).EntireColumn.Cells.NumberFormat = LookupTables5.GetString(393197215)
            .Range(LookupTables3.GetString(393196007)).Value = LookupTables3.GetString(393196006)
            .Range(LookupTables7.GetString(393196388)).Font.Bold = True

            .Range(LookupTables.GetString(393195544)).EntireColumn.Cells.NumberFormat = LookupTables3.GetString(393197211)
            .Range(LookupTables7.GetString(393195919)).Value = LookupTables7.GetString(393195871)
            .Range(LookupTables6.GetString(393196296)).Font.Bold = True

            .Range(StringTable.GetString(393195976)).EntireColumn.Cells.NumberFormat = LookupTables7.GetString(393196640)
            .Range(LookupTables6.GetString(393195806)).Value = LookupTables6.GetString(393196267)   'credit
            .Range(LookupTables2.GetText(393196372)).Font.Bold = True

            ' These two heading pairs close the heading section; every cell above the data rows
            ' has been written once the loop starts.
            .Range(LookupTables4.GetString(393195908)).Value = LookupTables4.GetString(393196027)    'Total
            .Range(StringTables.GetString(1577519436)).Font.Bold = True

            .Range(LookupTables6.GetString(393195805)).Value = LookupTables6.GetString(393195804)  'capture
            .Range(LookupTables2.GetText(393195835)).Font.Bold = True


            ' row_count holds the sheet row for the next DataRow. It starts at 2 and rises by one
            ' per row, so DataRow index i lands in sheet row i + 2: the first row in row 2, the
            ' tenth in row 11. After a table of 3 rows the variable holds 5.
            Dim row_count As Integer = 2
            ' Rows are enumerated in the order of the Rows collection, not through the binding's
            ' sort or filter, so the sheet lists every row ResultTable holds regardless of how a
            ' bound view shows them. A row whose RowState is Deleted is still in Rows, and reading
            ' its Item throws DeletedRowInaccessibleException.
            For Each wrpa_row As DataRow In ResultTable.Rows
                ' Each address is built by appending the row number to the lookup text, so the
                ' lookup supplies only the column part; with row_count at 2 the cell is that
                ' column in row 2. Item looks the field up by column name and throws
                ' ArgumentException when ResultTable has no column of that name. The field value
                ' is assigned to the cell as an Object.
                .Range(LookupTables5.GetString(393197202) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196977))
                .Range(LookupTables6.GetString(393197212) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195906))
                .Range(LookupTables3.GetString(393197210) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195954))
                ' Values keep whatever column format was set in the heading section, because those
                ' formats covered the entire column, data rows included.
                .Range(LookupTables2.GetText(393197228) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393197039))   'amount

                ' The groups separated by blank lines are independent single-cell assignments;
                ' reordering them changes nothing unless two addresses coincide, in which case the
                ' later assignment wins.
                .Range(LookupTables7.GetString(393197185) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196849))   'GL
                .Range(LookupTables5.GetString(393197200) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196852)) 'DESCRIPTION

                .Range(LookupTables6.GetString(393197202) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196948))
                .Range(LookupTables3.GetString(393197186) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196590))    'COMPANY
                .Range(LookupTables2.GetText(393195776) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393197038))   'amount

                ' From here most groups write five cells of the current row, each cell taking one
                ' field of the DataRow.
                .Range(LookupTables7.GetString(393195813) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196007)) 'address
                .Range(LookupTables5.GetString(393195902) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196938))   'ACH ID
                .Range(LookupTables6.GetString(393196620) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196083)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195795) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393197005)) 'address
                .Range(LookupTables2.GetText(393195783) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196005))  'amount

                .Range(LookupTables7.GetString(393195812) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196980)) 'address
                .Range(LookupTables5.GetString(393195901) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195918))   'ACH ID
                .Range(LookupTables6.GetString(393196611) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196024)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393197212) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393197032)) 'address
                .Range(LookupTables2.GetText(393197218) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196004))  'amount

                .Range(LookupTables7.GetString(393197189) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393197301)) 'address
                .Range(LookupTables5.GetString(393195891) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196648))   'ACH ID
                .Range(LookupTables6.GetString(393195794) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196848)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195794) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195923)) 'address
                .Range(LookupTables2.GetText(393197223) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393197037))  'amount

                .Range(LookupTables7.GetString(393196702) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196029)) 'address
                .Range(LookupTables5.GetString(393195890) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196840))   'ACH ID
                .Range(LookupTables6.GetString(393197193) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196031)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195792) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195917)) 'address
                .Range(LookupTables2.GetText(393195899) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196503))  'amount

                .Range(LookupTables7.GetString(393196701) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196703)) 'address
                .Range(LookupTables5.GetString(393195889) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195917))   'ACH ID
                .Range(LookupTables6.GetString(393195793) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196000)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195798) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195916)) 'address
                .Range(LookupTables2.GetText(393195898) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195995))  'amount

                .Range(LookupTables7.GetString(393196700) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196006)) 'address
                .Range(LookupTables5.GetString(393195888) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195916))    'ACH ID
                .Range(LookupTables6.GetString(393195792) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196007)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393196842) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195907))  'address
                .Range(LookupTables2.GetText(393195896) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195994))   'amount

                .Range(LookupTables7.GetString(393196691) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196005)) 'address
                .Range(LookupTables5.GetString(393195895) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195907))   'ACH ID
                .Range(LookupTables6.GetString(393195799) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196085)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195797) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195906)) 'address
                .Range(LookupTables2.GetText(393195903) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195993))  'amount

                .Range(LookupTables7.GetString(393196690) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196482)) 'address
                .Range(LookupTables5.GetString(393195893) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196506))   'ACH ID
                .Range(LookupTables6.GetString(393195798) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196006)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195796) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195905)) 'address
                .Range(LookupTables2.GetText(393195901) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195992))  'amount

                .Range(LookupTables7.GetString(393196689) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196004))   'address
                .Range(LookupTables5.GetString(393195892) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195906))    'ACH ID
                .Range(LookupTables6.GetString(393195797) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196005)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195786) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195904)) 'address
                .Range(LookupTables2.GetText(393195900) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195999))   'amount

                .Range(LookupTables7.GetString(393196688) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195995)) 'address
                .Range(LookupTables5.GetString(393195883) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195905))   'ACH ID
                .Range(LookupTables6.GetString(393195787) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196004)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195785) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195911)) 'address
                .Range(LookupTables2.GetText(393195891) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195998))  'amount

                .Range(LookupTables7.GetString(393196695) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195994)) 'address
                .Range(LookupTables5.GetString(393195881) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195904))  'ACH ID
                .Range(LookupTables6.GetString(393195786) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195995)) 'CUSTOMER NAME
                .Range(LookupTables3.GetString(393195791) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195910)) 'address
                .Range(LookupTables2.GetText(393195890) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195997))  'amount

                .Range(LookupTables7.GetString(393196694) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195993)) 'address
                .Range(LookupTables5.GetString(393195880) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195911))
                .Range(LookupTables6.GetString(393195784) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195994))
                .Range(LookupTables3.GetString(393195789) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195909))
                .Range(LookupTables2.GetText(393195889) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195996))

                .Range(LookupTables7.GetString(393196693) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195992)) 'address
                .Range(LookupTables5.GetString(393195887) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195910))  'customer name
                .Range(LookupTables6.GetString(393195791) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393197026)) 'credit total
                .Range(LookupTables3.GetString(393195788) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195908)) 'failed
                .Range(LookupTables2.GetText(393195888) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196491)) 'auth total 

                .Range(LookupTables7.GetString(393196692) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195999))   'credit
                .Range(LookupTables5.GetString(393195886) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195909)) 'failed
                .Range(LookupTables6.GetString(393195790) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195993)) ' auth total 
                .Range(LookupTables3.GetString(393195778) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196027))  'capture
                ' The trailing comments on these writes name fields, but the field actually read
                ' is whatever name the lookup returns; comment text does not affect what is
                ' exported.
                .Range(LookupTables2.GetText(393197276) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195987))

                .Range(LookupTables7.GetString(393196683) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195918))        'address
                .Range(LookupTables5.GetString(393195885) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195930))           'customer name
                .Range(LookupTables6.GetString(393195788) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196019))         'credit total
                .Range(LookupTables3.GetString(393195777) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393197036))       'failed
                .Range(LookupTables2.GetText(393195894) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196029))         'auth total 

                .Range(LookupTables7.GetString(393196682) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196021))            'credit
                .Range(LookupTables5.GetString(393195884) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195928))          'failed
                .Range(LookupTables6.GetString(393195779) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196018))           ' auth total 
                .Range(LookupTables3.GetString(393195783) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196441))         'capture
                .Range(LookupTables2.GetText(393195892) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196858))

                .Range(LookupTables7.GetString(393195807) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195998))          'credit
                .Range(LookupTables5.GetString(393195875) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196563))          'credit total
                .Range(LookupTables6.GetString(393195777) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393197412))          'failed
                .Range(LookupTables3.GetString(393196841) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393197424))           'auth total 
                .Range(LookupTables2.GetText(393195883) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393197181))

                .Range(LookupTables7.GetString(393196681) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393196435))   'credit
                .Range(LookupTables5.GetString(393195874) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196516))    'credit total
                .Range(LookupTables6.GetString(393195776) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196854))
                .Range(LookupTables3.GetString(393197266) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196026))
                .Range(LookupTables2.GetText(393195882) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195986))

                .Range(LookupTables7.GetString(393195805) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195997)) 'CreditTotal
                .Range(LookupTables5.GetString(393195873) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393195908))  'Fail
                .Range(LookupTables6.GetString(393195782) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195992))
                .Range(LookupTables3.GetString(393195781) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196025)) 'AuthTotal
                .Range(LookupTables2.GetText(393195881) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195985))


                ' Every DataRow costs one COM call per cell written in this loop body, so a table
                ' of n rows makes n times that many calls, and the UI thread stays occupied for
                ' the whole loop.
                .Range(LookupTables7.GetString(393195804) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195996)) 'CreditTotal
                .Range(LookupTables5.GetString(393195872) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196027))
                .Range(LookupTables6.GetString(393196780) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195999))
                .Range(LookupTables3.GetString(393195780) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196024)) 'Auth Total
                .Range(LookupTables2.GetText(393196825) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196986))

                .Range(LookupTables7.GetString(393195795) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393197303)) 'Credit
                .Range(LookupTables5.GetString(393196688) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196026))
                .Range(LookupTables6.GetString(393195780) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195998))
                .Range(LookupTables3.GetString(393195899) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196031))  'auth failed
                .Range(LookupTables2.GetText(393195887) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195984))  'auth accepted

                .Range(LookupTables7.GetString(393195794) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393197302)) 'Credit
                .Range(LookupTables5.GetString(393196695) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196025))   'failed
                .Range(LookupTables6.GetString(393195898) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196853)) 'credit total
                .Range(LookupTables3.GetString(393195898) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196030)) 'auth state
                .Range(LookupTables2.GetText(393195886) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393196985)) 'auth total

                .Range(LookupTables7.GetString(393195792) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195987)) 'credit 
                .Range(LookupTables5.GetString(393196694) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196024))    'credit total
                .Range(LookupTables6.GetString(393195897) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393196174)) 'failed
                .Range(LookupTables3.GetString(393195897) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196029))  'auth
                .Range(LookupTables2.GetText(393195885) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195991)) 'auth total

                .Range(LookupTables7.GetString(393195799) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195986)) 'credit
                .Range(LookupTables5.GetString(393195878) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196031))
                .Range(LookupTables6.GetString(393195896) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195997)) 'STATE
                .Range(LookupTables3.GetString(393195903) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196028))
                .Range(LookupTables2.GetText(393195884) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195990))

                .Range(LookupTables7.GetString(393195798) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195985))
                .Range(LookupTables5.GetString(393195876) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196508))    'end type
                .Range(LookupTables6.GetString(393195903) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195996))
                .Range(LookupTables3.GetString(393195901) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196019))
                .Range(LookupTables2.GetText(393195875) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195989))

                .Range(LookupTables7.GetString(393195797) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195917))    'Name
                .Range(LookupTables5.GetString(393195866) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196030)) 'ACHId
                .Range(LookupTables6.GetString(393195902) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195987)) 'state
                .Range(LookupTables3.GetString(393195891) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196018))
                .Range(LookupTables2.GetText(393195874) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195988)) 'Credit amount

                .Range(LookupTables7.GetString(393195796) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195984))
                .Range(LookupTables5.GetString(393195864) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196499))
                .Range(LookupTables6.GetString(393195901) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195986)) 'state
                .Range(LookupTables3.GetString(393195889) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393195811))
                .Range(LookupTables2.GetText(393195873) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195979))

                .Range(LookupTables7.GetString(393195787) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195916))
                .Range(LookupTables5.GetString(393195870) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196029))
                .Range(LookupTables6.GetString(393195900) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195985))
                .Range(LookupTables3.GetString(393195895) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196017)) 'Accept Amount
                .Range(LookupTables2.GetText(393195872) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195978))

                .Range(LookupTables7.GetString(393195786) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195991))
                .Range(LookupTables5.GetString(393195868) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196498))
                .Range(LookupTables6.GetString(393195891) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195984))
                .Range(LookupTables3.GetString(393195893) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196016))
                .Range(LookupTables2.GetText(393195879) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195977))

                .Range(LookupTables7.GetString(393195785) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195907))
                .Range(LookupTables5.GetString(393195858) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196028)) 'FailedTotal
                .Range(LookupTables6.GetString(393195890) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195991))
                .Range(LookupTables3.GetString(393195883) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196023)) 'auth total
                .Range(LookupTables2.GetText(393195878) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195976))

                .Range(LookupTables7.GetString(393195784) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195990))
                .Range(LookupTables5.GetString(393195856) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196497))
                .Range(LookupTables6.GetString(393195889) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195990)) 'Settle Books
                .Range(LookupTables3.GetString(393195881) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196022)) 'Closeout Transc
                .Range(LookupTables2.GetText(393195877) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195983))

                .Range(LookupTables7.GetString(393195791) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195906))
                .Range(LookupTables5.GetString(393195862) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196019))
                .Range(LookupTables6.GetString(393195888) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195989))
                .Range(LookupTables3.GetString(393195887) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196021))
                .Range(LookupTables2.GetText(393195876) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195982))

                .Range(LookupTables7.GetString(393195790) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195989))
                .Range(LookupTables5.GetString(393195860) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196496))
                .Range(LookupTables6.GetString(393195895) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195988))
                .Range(LookupTables3.GetString(393195885) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196020))
                .Range(LookupTables2.GetText(393195867) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195981))

                .Range(LookupTables7.GetString(393195789) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195905))
                .Range(LookupTables5.GetString(393195850) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196018))
                .Range(LookupTables6.GetString(393195894) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195979))
                .Range(LookupTables3.GetString(393195875) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196011))
                .Range(LookupTables2.GetText(393195866) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195980))

                .Range(LookupTables7.GetString(393195788) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195988))
                .Range(LookupTables5.GetString(393195848) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196503))
                .Range(LookupTables6.GetString(393195893) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195978))
                .Range(LookupTables3.GetString(393195817) & row_count.ToString).Value = wrpa_row.Item(LookupTables6.GetString(393196010))
                .Range(LookupTables2.GetText(393195865) & row_count.ToString).Value = wrpa_row.Item(LookupTables3.GetString(393195971))

                ' The last group writes three cells, completing the current sheet row.
                .Range(LookupTables7.GetString(393195779) & row_count.ToString).Value = wrpa_row.Item(LookupTables2.GetText(393195904))
                .Range(LookupTables5.GetString(393195854) & row_count.ToString).Value = wrpa_row.Item(LookupTables7.GetString(393196017))
                .Range(LookupTables6.GetString(393195892) & row_count.ToString).Value = wrpa_row.Item(LookupTables5.GetString(393195977))

                ' row_count moves to the next sheet row only after every cell of the current
                ' DataRow is written; if a write throws partway through, the loop ends with that
                ' row partly filled.
                row_count += 1
                ' The bar advances once per completed DataRow, so it reaches Maximum exactly when
                ' the last row is written, provided the binding count matched the number of rows.
                ExportProgressBar.Value += 1
            Next

            ' Visible is set to False before saving; the instance is never shown, so no Excel
            ' window appears at any point of the export.
            excelApp.Visible = False

            ' SaveAs takes whatever path ExportSaveDialog holds at this point, so the dialog must
            ' have been completed before this method runs. An empty or unwritable path makes Excel
            ' raise a COMException here; the close and quit steps below still run, but the message
            ' steps are then not reached.
            workbook.SaveAs(ExportSaveDialog.FileName)
        End With
        Finally

        ' Workbooks are closed before Quit. The workbook is marked saved first, so Close raises
        ' no save prompt in the hidden instance.
        workbook.Saved = True
        ' Close acts on the whole Workbooks collection of this instance, which includes the
        ' workbook added above.
        excelApp.Workbooks.Close()
        ' Quit is reached through excelApp.Application, which refers back to the same instance,
        ' and ends the Excel application started for this export.
        excelApp.Application.Quit()
        ' Setting the variables to Nothing drops only the managed references; the runtime callable
        ' wrappers release their Excel objects when the garbage collector finalizes them, not at
        ' this line.
        worksheet = Nothing
        workbook = Nothing

        ' excelApp is cleared after the objects obtained from it.
        excelApp = Nothing
        End Try
        ' The cursor is set to Default here regardless of its previous value.
        Me.Cursor = Cursors.Default
        ' The bar returns to 0 and shows empty again; Maximum keeps the last row count until the
        ' next export sets it.
        ExportProgressBar.Value = 0
        ' The lookup text replaces whatever StatusLabel showed before the export.
        StatusLabel.Text = LookupTables5.GetString(393197341)
        ' MessageBox.Show with only a text argument shows no caption, an OK button and no icon,
        ' and blocks until the user closes it, so SaveAccountingClick does not return until then.
        MessageBox.Show(LookupTables5.GetString(393195976))
    End Sub

End Class
End Namespace
