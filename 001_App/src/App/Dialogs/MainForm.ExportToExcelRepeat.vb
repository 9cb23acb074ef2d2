' ExportToExcel copies every row of ResultTable into the first worksheet of a new Excel workbook
' through COM interop and saves it to the path in ExportFileDialog.FileName. It sizes
' ExportProgressBar from the form's binding count for ResultTable, writes a bold header row, then
' walks ResultTable.Rows writing one sheet row per DataRow and stepping the bar once per row. Cell
' references, header labels and field names all come from lookup calls rather than literals.
' Afterwards it closes the workbook, quits Excel, and resets the cursor, progress bar and status
' label before showing a closing message.
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Runs start to finish on the calling thread and takes no parameters; the save path is read
    ''' from ExportFileDialog.FileName at the end, so that dialog must already hold the target path
    ''' when this is called. Any wait cursor set before the call is replaced with the default cursor
    ''' only after the save succeeds.
    ''' </summary>
    Private Sub ExportToExcel()
        ' The progress bar maximum is the row count seen through the form's BindingContext for
        ' ResultTable, while the loop below adds 1 per row of ResultTable.Rows; for a table of 250
        ' rows both are 250 and the bar ends full. The two counts must stay equal, since a
        ' WinForms ProgressBar throws if Value is set above Maximum.
        Dim rownum As Integer = Me.BindingContext(ResultTable).Count
        ExportProgressBar.Maximum = rownum
        ExportProgressBar.Value = 0
        ' Taken once before the loop, so every exported row receives the same date text, formatted
        ' by the current culture's short date pattern.
        Dim dateStr As String = DateTime.Today.ToShortDateString

        Dim objApp As Excel.Application = New Excel.ApplicationClass()
        Dim objBook As Excel.Workbook = objApp.Workbooks.Add
        ' Excel collections are 1-based, so index 1 is the first worksheet of the newly added
        ' workbook.
        Dim objSheet1 As Excel.Worksheet = CType(objBook.Worksheets(1), Excel.Worksheet)
        objSheet1.Name = LookupTables4.Ⴃ(393195634)
        If objApp Is Nothing Then
            MessageBox.Show(LookupTables.Ⴃ(393197195), LookupTables3.Ⴃ(393197390), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' Inside this block every .Range call targets objSheet1, so each reference string below is
        ' resolved against that one sheet.
        With objSheet1
            ' Setting ColumnWidth on .Columns applies the width of 30 to every column on the sheet
            ' at once, before any header or data is written.
            .Columns.ColumnWidth = 30
            ' The header is built as pairs of statements: one assigns a label to a range and the
            ' next makes a range bold. There are 49 such pairs, matching the 49 cell writes per
            ' row in the loop, so a column added or removed there needs its header pair added or
            ' removed here.
            .Range(LookupTables3.Ⴃ(393197228)).Value = LookupTables3.Ⴃ(393196753)
            .Range(LookupTables7.Ⴃ(393197283)).Font.Bold = True
            .Range(LookupTables.Ⴃ(393197211)).Value = LookupTables.Ⴃ(393196338)
            .Range(StringTable.Ⴃ(393197190)).Font.Bold = True
            .Range(LookupTables3.Ⴃ(393197219)).Value = LookupTables3.Ⴃ(393196752)
            .Range(LookupTables7.Ⴃ(393197282)).Font.Bold = True
            .Range(LookupTables.Ⴃ(393197210)).Value = LookupTables.Ⴃ(393196337)
            .Range(StringTable.Ⴃ(393195995)).Font.Bold = True
            .Range(LookupTables3.Ⴃ(393197218)).Value = LookupTables3.Ⴃ(393196942)
            .Range(LookupTables7.Ⴃ(393195949)).Font.Bold = True
            .Range(LookupTables.Ⴃ(393195960)).Value = LookupTables.Ⴃ(393196336)
            .Range(StringTable.Ⴃ(393195808)).Font.Bold = True
            .Range(LookupTables3.Ⴃ(393196242)).Value = LookupTables3.Ⴃ(393196759)
            .Range(LookupTables7.Ⴃ(393195948)).Font.Bold = True
            .Range(LookupTables.Ⴃ(393197305)).Value = LookupTables.Ⴃ(393196343)
            .Range(StringTable.Ⴃ(393197216)).Font.Bold = True
            ' EntireColumn extends the number format from this header reference to the whole
            ' column, so it also applies to the data cells the loop writes further down.
            .Range(LookupTables3.Ⴃ(393197199)).EntireColumn.Cells.NumberFormat = LookupTables.Ⴃ(393197215)
            .Range(StringTable.Ⴃ(393197306)).Value = StringTable.Ⴃ(393196766)
            .Range(LookupTables4.Ⴃ(393196597)).Font.Bold = True
            .Range(LookupTables7.Ⴃ(393197294)).Value = LookupTables7.Ⴃ(393195939)
            .Range(LookupTables6.Ⴃ(393196589)).Font.Bold = True
            ' Same whole-column formatting as above for a second column; because the format covers
            ' the full column, the order relative to the data writes does not matter.
            .Range(StringTable.Ⴃ(393197212)).EntireColumn.Cells.NumberFormat = LookupTables7.Ⴃ(393196640)
            .Range(LookupTables6.Ⴃ(393197219)).Value = LookupTables6.Ⴃ(393197128)
            .Range(LookupTables2.jip(393196584)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393197228)).Value = LookupTables4.Ⴃ(393195633)
            .Range(StringTables.Ⴃ(1577520334)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196549)).Value = LookupTables6.Ⴃ(393195944)
            .Range(LookupTables2.jip(393196591)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196313)).Value = LookupTables4.Ⴃ(393196613)
            .Range(StringTables.Ⴃ(1577520335)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196302)).Value = LookupTables6.Ⴃ(393196552)
            .Range(LookupTables2.jip(393197238)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196692)).Value = LookupTables4.Ⴃ(393195632)
            .Range(StringTables.Ⴃ(1577520757)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393195951)).Value = LookupTables6.Ⴃ(393195950)
            .Range(LookupTables2.jip(393197236)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195639)).Value = LookupTables4.Ⴃ(393195638)
            .Range(StringTables.Ⴃ(1577520759)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393195949)).Value = LookupTables6.Ⴃ(393196192)
            .Range(LookupTables2.jip(393197194)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195862)).Value = LookupTables4.Ⴃ(393195637)
            .Range(StringTables.Ⴃ(1577520745)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393197222)).Value = LookupTables6.Ⴃ(393196211)
            .Range(LookupTables2.jip(393197225)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393197216)).Value = LookupTables4.Ⴃ(393195881)
            .Range(StringTables.Ⴃ(1577520752)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393197220)).Value = LookupTables6.Ⴃ(393195948)
            .Range(LookupTables2.jip(393197224)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393197222)).Value = LookupTables4.Ⴃ(393196091)
            .Range(StringTables.Ⴃ(1577520753)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393197210)).Value = LookupTables6.Ⴃ(393195939)
            .Range(LookupTables2.jip(393197231)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393197220)).Value = LookupTables4.Ⴃ(393196542)
            .Range(StringTables.Ⴃ(1577520754)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393197208)).Value = LookupTables6.Ⴃ(393195938)
            .Range(LookupTables2.jip(393197230)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393197210)).Value = LookupTables4.Ⴃ(393195636)
            .Range(StringTables.Ⴃ(1577520755)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393197214)).Value = LookupTables6.Ⴃ(393195937)
            .Range(LookupTables2.jip(393197229)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195627)).Value = LookupTables4.Ⴃ(393195626)
            .Range(StringTables.Ⴃ(1577519306)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393195936)).Value = LookupTables6.Ⴃ(393196368)
            .Range(LookupTables2.jip(393195910)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195625)).Value = LookupTables4.Ⴃ(393195624)
            .Range(StringTables.Ⴃ(1577519498)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196270)).Value = LookupTables6.Ⴃ(393195943)
            .Range(LookupTables2.jip(393195909)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195631)).Value = LookupTables4.Ⴃ(393195630)
            .Range(StringTables.Ⴃ(1577519307)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393195942)).Value = LookupTables6.Ⴃ(393195941)
            .Range(LookupTables2.jip(393195908)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393195629)).Value = LookupTables4.Ⴃ(393195628)
            .Range(StringTables.Ⴃ(1577519348)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393195940)).Value = LookupTables6.Ⴃ(393195931)
            .Range(LookupTables2.jip(393196234)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196448)).Value = LookupTables4.Ⴃ(393195619)
            .Range(StringTables.Ⴃ(1577519349)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196300)).Value = LookupTables6.Ⴃ(393195930)
            .Range(LookupTables2.jip(393196027)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196455)).Value = LookupTables4.Ⴃ(393195618)
            .Range(StringTables.Ⴃ(1577519350)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196291)).Value = LookupTables6.Ⴃ(393195929)
            .Range(LookupTables2.jip(393196233)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196454)).Value = LookupTables4.Ⴃ(393195617)
            .Range(StringTables.Ⴃ(1577519351)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196290)).Value = LookupTables6.Ⴃ(393195928)
            .Range(LookupTables2.jip(393196026)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196453)).Value = LookupTables4.Ⴃ(393195616)
            .Range(StringTables.Ⴃ(1577519344)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196665)).Value = LookupTables6.Ⴃ(393195935)
            .Range(LookupTables2.jip(393196025)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196681)).Value = LookupTables4.Ⴃ(393195623)
            .Range(StringTables.Ⴃ(1577519345)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196664)).Value = LookupTables6.Ⴃ(393195934)
            .Range(LookupTables2.jip(393196024)).Font.Bold = True
            .Range(LookupTables4.Ⴃ(393196680)).Value = LookupTables4.Ⴃ(393195622)
            .Range(StringTables.Ⴃ(1577519346)).Font.Bold = True
            .Range(LookupTables6.Ⴃ(393196671)).Value = LookupTables6.Ⴃ(393195933)
            .Range(LookupTables2.jip(393196238)).Font.Bold = True
            ' col holds the current DataRow, and temp is the sheet row number; it starts at 2
            ' because row 1 carries the header labels.
            Dim col As DataRow
            Dim temp As Integer = 2
            ' An empty ResultTable skips the loop entirely, leaving a workbook with only the
            ' header row, which is still saved.
            For Each col In ResultTable.Rows
                ' Each line joins a lookup result with temp to form the reference for one cell in
                ' the current sheet row, then copies into it the DataRow field named by another
                ' lookup result. For the first DataRow temp is 2, so every reference ends in 2. A
                ' field name that is not a column of ResultTable makes the DataRow indexer throw.
                .Range(LookupTables5.Ⴃ(393197202) + temp.ToString).Value = col(LookupTables7.Ⴃ(393196937))
                .Range(LookupTables6.Ⴃ(393197212) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196025))
                .Range(LookupTables3.Ⴃ(393197210) + temp.ToString).Value = col(LookupTables6.Ⴃ(393196947))
                .Range(LookupTables2.jip(393197228) + temp.ToString).Value = col(LookupTables3.Ⴃ(393197402))
                .Range(LookupTables7.Ⴃ(393197185) + temp.ToString).Value = col(LookupTables2.jip(393196031))
                .Range(LookupTables5.Ⴃ(393197200) + temp.ToString).Value = col(LookupTables7.Ⴃ(393197001))
                .Range(LookupTables6.Ⴃ(393197202) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196215))
                .Range(LookupTables3.Ⴃ(393197186) + temp.ToString).Value = col(LookupTables6.Ⴃ(393196945))
                .Range(LookupTables2.jip(393195776) + temp.ToString).Value = col(LookupTables3.Ⴃ(393196779))
                .Range(LookupTables7.Ⴃ(393195813) + temp.ToString).Value = col(LookupTables2.jip(393197007))
                .Range(LookupTables5.Ⴃ(393195902) + temp.ToString).Value = col(LookupTables7.Ⴃ(393197153))
                .Range(LookupTables6.Ⴃ(393196620) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196024))
                .Range(LookupTables3.Ⴃ(393195795) + temp.ToString).Value = col(LookupTables6.Ⴃ(393197032))
                .Range(LookupTables2.jip(393195783) + temp.ToString).Value = col(LookupTables3.Ⴃ(393195911))
                .Range(LookupTables7.Ⴃ(393195812) + temp.ToString).Value = col(LookupTables2.jip(393196546))
                .Range(LookupTables5.Ⴃ(393195901) + temp.ToString).Value = col(LookupTables7.Ⴃ(393195938))
                ' This cell gets dateStr instead of a DataRow field, so the column holds the
                ' export date repeated on every data row.
                .Range(LookupTables6.Ⴃ(393196611) + temp.ToString).Value = dateStr
                .Range(LookupTables6.Ⴃ(393195932) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196848))
                .Range(LookupTables3.Ⴃ(393195910) + temp.ToString).Value = col(LookupTables6.Ⴃ(393195923))
                .Range(LookupTables2.jip(393196030) + temp.ToString).Value = col(LookupTables3.Ⴃ(393197037))
                .Range(LookupTables7.Ⴃ(393195937) + temp.ToString).Value = col(LookupTables2.jip(393196029))
                .Range(LookupTables5.Ⴃ(393196704) + temp.ToString).Value = col(LookupTables7.Ⴃ(393196840))
                .Range(LookupTables6.Ⴃ(393195922) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196031))
                .Range(LookupTables3.Ⴃ(393195909) + temp.ToString).Value = col(LookupTables6.Ⴃ(393196122))
                .Range(LookupTables2.jip(393196028) + temp.ToString).Value = col(LookupTables3.Ⴃ(393195908))
                .Range(LookupTables7.Ⴃ(393195936) + temp.ToString).Value = col(LookupTables2.jip(393196019))
                .Range(LookupTables5.Ⴃ(393196711) + temp.ToString).Value = col(LookupTables7.Ⴃ(393196510))
                .Range(LookupTables6.Ⴃ(393197192) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196030))
                .Range(LookupTables3.Ⴃ(393196027) + temp.ToString).Value = col(LookupTables6.Ⴃ(393196510))
                .Range(LookupTables2.jip(393196018) + temp.ToString).Value = col(LookupTables3.Ⴃ(393196026))
                .Range(LookupTables7.Ⴃ(393195943) + temp.ToString).Value = col(LookupTables2.jip(393196017))
                .Range(LookupTables5.Ⴃ(393196710) + temp.ToString).Value = col(LookupTables7.Ⴃ(393195942))
                .Range(LookupTables6.Ⴃ(393195921) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196029))
                .Range(LookupTables3.Ⴃ(393196025) + temp.ToString).Value = col(LookupTables6.Ⴃ(393195920))
                .Range(LookupTables2.jip(393196016) + temp.ToString).Value = col(LookupTables3.Ⴃ(393196024))
                .Range(LookupTables7.Ⴃ(393195941) + temp.ToString).Value = col(LookupTables2.jip(393197037))
                .Range(LookupTables5.Ⴃ(393196838) + temp.ToString).Value = col(LookupTables7.Ⴃ(393195940))
                .Range(LookupTables6.Ⴃ(393195927) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196028))
                .Range(LookupTables3.Ⴃ(393196031) + temp.ToString).Value = col(LookupTables6.Ⴃ(393195926))
                .Range(LookupTables2.jip(393196023) + temp.ToString).Value = col(LookupTables3.Ⴃ(393196030))
                .Range(LookupTables7.Ⴃ(393195931) + temp.ToString).Value = col(LookupTables2.jip(393195918))
                .Range(LookupTables5.Ⴃ(393196709) + temp.ToString).Value = col(LookupTables7.Ⴃ(393195930))
                .Range(LookupTables6.Ⴃ(393195925) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196019))
                .Range(LookupTables3.Ⴃ(393196326) + temp.ToString).Value = col(LookupTables6.Ⴃ(393197036))
                .Range(LookupTables2.jip(393196022) + temp.ToString).Value = col(LookupTables3.Ⴃ(393196029))
                .Range(LookupTables7.Ⴃ(393195929) + temp.ToString).Value = col(LookupTables2.jip(393196021))
                .Range(LookupTables5.Ⴃ(393196708) + temp.ToString).Value = col(LookupTables7.Ⴃ(393195928))
                .Range(LookupTables6.Ⴃ(393195924) + temp.ToString).Value = col(LookupTables5.Ⴃ(393196018))
                .Range(LookupTables3.Ⴃ(393196028) + temp.ToString).Value = col(LookupTables6.Ⴃ(393196986))
                ' Moving one sheet row per DataRow puts the Nth row of ResultTable on sheet row
                ' N+1; the third DataRow, for example, is written with temp equal to 4.
                temp += 1
                ' Stepping the bar inside the loop keeps it in line with the rows written so far;
                ' it reaches Maximum when the last DataRow is done.
                ExportProgressBar.Value += 1
            Next
        End With
        objApp.Visible = False
        ' SaveAs writes the workbook to the chosen path; the close and quit calls below run only
        ' after it returns.
        objBook.SaveAs(ExportFileDialog.FileName)
        ' Closing after SaveAs means the workbook has no pending changes at the moment it is
        ' closed.
        objApp.Workbooks.Close()
        ' Quitting the Application ends the Excel instance started at the top of the method once
        ' the workbook is closed.
        objApp.Application.Quit()

        objSheet1 = Nothing
        objBook = Nothing
        objApp = Nothing
        ' The cursor, progress bar and status label are reset only on this path after the save, so
        ' they return to their idle state once the file exists.
        Me.Cursor = Cursors.Default
        ExportProgressBar.Value = 0
        StatusLabel.Text = LookupTables6.Ⴃ(393197354)
        ' The completion message is shown last, after Excel has quit and the form's controls are
        ' reset.
        MessageBox.Show(LookupTables6.Ⴃ(393195915))
    End Sub

End Class
End Namespace
