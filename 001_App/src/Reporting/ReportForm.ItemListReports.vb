' Fills a report form's list controls with C1Report objects, loads a MySQL table into a grid and
' bound text boxes, and previews the report picked in ItemList. OnFormLoad builds four ArrayLists
' and lists each report's ReportName in a matching control, so a list index also indexes its
' collection. Each preview method follows one pattern: show any input dialogs, build a connection
' string from LoginForm's shared server, user and password boxes, fill a DataTable with a query,
' attach it as one report's Recordset, then hand the selected report's Document to PrintPreview.
' OnReportSelected picks the method by ItemList.SelectedIndex, so the order of ReportCollection
' and the branches there must stay in step.
Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report
Imports App.Controls
Imports App.Lookup
Imports Messages


Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form
    Private Sub OnButtonClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RunButton.Click
    End Sub
    ''' <summary>
    ''' Builds the four report collections in a fixed order, mirrors each into its list control,
    ''' then loads the shared record table. The preview methods index these ArrayLists with a list
    ''' control's SelectedIndex, so reordering an Add here changes which report each entry opens.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '//MAP RPT TO ARRAY LIST AUTOMATICALLY
        ReportCollection = New ArrayList
        ' Index 0 of ReportCollection lines up with ItemList entry 0, index 1 with entry 1, and so
        ' on through Accounts9 at index 7, the report PreviewReport3 fills.
        ReportCollection.Add(ReportView())
        ReportCollection.Add(PrintReport())
        ReportCollection.Add(ExportReport())
        ReportCollection.Add(PreviewReport)
        ReportCollection.Add(AuditReport())
        ReportCollection.Add(SourceReport)
        ReportCollection.Add(ThumbnailReport)
        ReportCollection.Add(Accounts9)

        ' Each element is cast to C1Report as it is read, so anything else added to the ArrayList
        ' would fail here at load time.
        For Each rep As C1.Win.C1Report.C1Report In ReportCollection
            ItemList.Items.Add(rep.ReportName)
        Next
        ' Moving from no selection to index 0 raises SelectedIndexChanged, so OnReportSelected
        ' runs LoadPlainReport at this point, before the other lists are filled and before
        ' LoadReportData binds the record table.
        ItemList.SelectedIndex = 0

        ' SelectionList shows these names, with positions matching AlternateReportCollection in
        ' the same way.
        AlternateReportCollection = New ArrayList
        AlternateReportCollection.Add(RecapReport())
        AlternateReportCollection.Add(MainReport)
        AlternateReportCollection.Add(SummaryReport)
        AlternateReportCollection.Add(DetailReport)
        AlternateReportCollection.Add(ChartReport)
        AlternateReportCollection.Add(TotalsReport)
        AlternateReportCollection.Add(FooterReport)
        AlternateReportCollection.Add(ArchiveReport)
        AlternateReportCollection.Add(MiscStatusOpen)
        AlternateReportCollection.Add(MiscStatusClosed)
        AlternateReportCollection.Add(BackupReport)

        For Each rep As C1.Win.C1Report.C1Report In AlternateReportCollection
            SelectionList.Items.Add(rep.ReportName)
        Next
        ' PreviewParameterizedReport reads _reports by ItemList2.SelectedIndex, so NoticeReport's
        ' position here decides which entry in ItemList2 shows it.
        _reports = New ArrayList
        _reports.Add(PreviewReport2)
        _reports.Add(PrintReport2())
        _reports.Add(ExportReport2())
        _reports.Add(DraftReport())
        _reports.Add(NoticeReport())
        _reports.Add(SignatureReport())
        _reports.Add(ListingReport())
        _reports.Add(OverviewReport)
        For Each rep As C1.Win.C1Report.C1Report In _reports
            ItemList2.Items.Add(rep.ReportName)
        Next

        ' FileList entries follow the order of _fileListReports, with the same index-to-report
        ' pairing as the other lists.
        _fileListReports = New ArrayList
        _fileListReports.Add(HistoryReport)
        _fileListReports.Add(AppendixReport)
        _fileListReports.Add(ReviewReport)
        _fileListReports.Add(NotesReport)
        _fileListReports.Add(Collector5)
        _fileListReports.Add(Collector6)
        _fileListReports.Add(Collector7)
        _fileListReports.Add(Collector8)
        For Each rep As C1.Win.C1Report.C1Report In _fileListReports
            FileList.Items.Add(rep.ReportName)
        Next


        ' Runs once per load; adding a second binding to the same property of FilterBox or PathBox
        ' would throw, so this call should not be repeated on the same controls.
        LoadReportData()

        CurrentReportName = LookupTables5.GetString(393197550)
        ' From here on StatusLabel refers to the same label object as StatusLabel2.
        StatusLabel = StatusLabel2
    End Sub
    ''' <summary>
    ''' Queries MySQL for the form's record table and binds it to the grid and two text boxes; the
    ''' table is left empty if opening the connection or filling fails.
    ''' </summary>
    Private Sub LoadReportData()
        Dim cn As New MySqlConnection
        Dim cm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ds As New DataTable
        Dim str = LookupTables.GetString(393197329)
        Dim sqlx As String = LookupTables7.GetString(393197106)
        Dim sql = sqlx
        ' Connection string is fixed lookup text interleaved with the current text of LoginForm's
        ' shared server, user and password boxes, so the login form's fields must still hold the
        ' values used to sign in.
        cn.ConnectionString = LookupTables6.GetString(393197373) + App.Controls.LoginForm._lastServerBox.Text + LookupTables4.GetString(393197375) + App.Controls.LoginForm._lastUserBox.Text + LookupTables4.GetString(393197374) + App.Controls.LoginForm._lastPasswordBox.Text + LookupTables4.GetString(393197373)
        ' The outer Try catches a failed Open and the inner one a failed query or Fill; either way
        ' a message is shown and execution continues with whatever rows ds holds.
        Try
            cn.Open()
            Try
                With cm
                    .Connection = cn
                    .CommandText = sql
                End With
                With da
                    .SelectCommand = cm
                    .Fill(ds)
                End With
            Catch myerror As MySqlException
                MsgBox(LookupTables5.GetString(393197425) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTables.GetString(1577521048) & myerror.Message)
        Finally
            ' Closes only when the connection got past Closed, so a failed Open does not lead to a
            ' second error here.
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        ' Binds a property of each box to a column of ds; since the grid and both boxes use the
        ' same table on this form's BindingContext, the boxes follow the grid's current row.
        FilterBox.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), ds, LookupTables3.GetString(393197524)))
        PathBox.DataBindings.Add(New Binding(LookupTables2.GetText(393197344), ds, LookupTables7.GetString(393197105)))
        ResultGrid.DataSource = ds
        ' RecordTable keeps the same table object the grid shows, so changes through either are
        ' seen by both.
        RecordTable = ds

    End Sub
    Private Sub OnExitClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles CloseButton.Click

    End Sub
    Private Sub OnHelpClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles OkButton.Click
    End Sub
    ''' <summary>
    ''' Dispatches on ItemList.SelectedIndex; each branch matches the report at that index in
    ''' ReportCollection, for example index 6 runs PreviewSummaryReport, which fills
    ''' ThumbnailReport, the sixth-position entry.
    ''' </summary>
    Private Sub OnReportSelected(ByVal sender As Object, ByVal e As System.EventArgs) Handles ItemList.SelectedIndexChanged
        ' Only branches 0, 5 and 7 switch to the wait cursor and show StatusLabel2 before the
        ' call; the preview methods reset both once the document is assigned.
        If ItemList.SelectedIndex = 0 Then
            Me.Cursor = Cursors.WaitCursor
            StatusLabel2.Visible = True
            Call LoadPlainReport()
        End If
        If ItemList.SelectedIndex = 1 Then
            Call LoadDateRangeReport()
        End If
        If ItemList.SelectedIndex = 2 Then
            Call LoadItemRangeReport()
        End If
        If ItemList.SelectedIndex = 3 Then
            Call LoadCriteriaReport()
        End If
        If ItemList.SelectedIndex = 4 Then
            ' SelectedFilter is set before the call so the filter value is in place while the
            ' report is prepared.
            SelectedFilter = LookupTables2.GetText(393197337)
            Call PreviewFilteredReport2()
        End If
        If ItemList.SelectedIndex = 5 Then
            Me.Cursor = Cursors.WaitCursor
            StatusLabel2.Visible = True
            Call PreviewSelectedReport()
        End If
        If ItemList.SelectedIndex = 6 Then
            Call PreviewSummaryReport()
        End If
        If ItemList.SelectedIndex = 7 Then
            Me.Cursor = Cursors.WaitCursor
            StatusLabel2.Visible = True
            Call PreviewReport3()
        End If
    End Sub
    ''' <summary>
    ''' Fills Accounts9 with a fixed query and previews ReportCollection(7), which is Accounts9 when
    ''' ItemList index 7 is selected.
    ''' </summary>
    Private Sub PreviewReport3()
        Dim cn As New MySqlConnection
        Dim cm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ds As New DataTable

        cn.ConnectionString = LookupTables3.GetString(393197404) + App.Controls.LoginForm._lastServerBox.Text + LookupTables.GetString(393197431) + App.Controls.LoginForm._lastUserBox.Text + LookupTables.GetString(393197430) + App.Controls.LoginForm._lastPasswordBox.Text + LookupTables.GetString(393197429)
        Dim str = LookupTables3.GetString(393197399)
        Dim sqlx As String = StringTable.GetString(393197505)
        Dim sql = sqlx
        Try
            cn.Open()
            Try
                With cm
                    .Connection = cn
                    .CommandText = sql
                End With
                With da
                    .SelectCommand = cm
                    .Fill(ds)
                End With
            Catch myerror As MySqlException
                MsgBox(LookupTables5.GetString(393197425) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTables.GetString(1577521048) + myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        '//PRINT DATE
        Dim z As Date
        z = Now()
        Dim z2 As Date
        z2 = z.Date
        ' The field text is a lookup prefix followed by today's date in the current culture's
        ' short date format.
        Accounts9.Fields(LookupTables3.GetString(393197515)).Text = LookupTables3.GetString(393197514) & Now.ToShortDateString

        ' Even after a query error the report gets a table, just an empty one, and is still
        ' previewed.
        Accounts9.DataSource.Recordset = ds


        ' Scans _reports, the ItemList2 collection, for a report still generating; on a hit it
        ' exits before touching PrintPreview, leaving the cursor and StatusLabel2 as the caller
        ' set them.
        For Each rep As C1.Win.C1Report.C1Report In _reports
            If rep.IsBusy Then
                MsgBox(LookupTables3.GetString(393197513) & rep.ReportName & LookupTables7.GetString(393197104))
                Exit Sub
            End If
        Next
        ' The ArrayList returns Object and the assignment converts it to C1Report; at index 7 this
        ' is the same Accounts9 filled above.
        Dim func As C1.Win.C1Report.C1Report = ReportCollection(ItemList.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = func.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Collects a client value and a database choice through two modal dialogs, queries with them,
    ''' fills AuditReport and previews it as ReportCollection(4).
    ''' </summary>
    Private Sub PreviewFilteredReport2()
        Dim dlg As New DateRangeForm
        dlg.ShowInTaskbar = False
        ' The dialog result is not checked, so the query runs however either dialog was closed;
        ' values are read afterwards from the forms' shared members, not from these instances.
        dlg.ShowDialog()
        Dim dbDlg As New DatabaseSelectForm
        dbDlg.ShowInTaskbar = False
        dbDlg.ShowDialog()

        Dim cn As New MySqlConnection
        Dim cm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ds As New DataTable

        cn.ConnectionString = LookupTables6.GetString(393197373) + App.Controls.LoginForm._lastServerBox.Text + LookupTables4.GetString(393197375) + App.Controls.LoginForm._lastUserBox.Text + LookupTables4.GetString(393197374) + App.Controls.LoginForm._lastPasswordBox.Text + LookupTables4.GetString(393197373)

        Dim str = LookupTables6.GetString(393197362)
        Dim sql As String
        ' Both user values pass through EscapeSqlValue and each is followed by the same str text,
        ' giving prefix, value, str, middle text, value, str, suffix.
        sql = StringTables.GetString(1577520956) _
        & EscapeSqlValue(DateRangeForm.SharedClientBox.Text) _
        & str _
        & LookupTables5.GetString(393197549) _
        & EscapeSqlValue(DatabaseSelectForm.ChosenComboBox.Text) _
        & str _
        & LookupTables.GetString(393197514)

        Try
            cn.Open()
            Try
                With cm
                    .Connection = cn
                    .CommandText = sql
                End With
                With da
                    .SelectCommand = cm
                    .Fill(ds)
                End With
            Catch myerror As MySqlException
                MsgBox(LookupTables6.GetString(393197401) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
        '//PRINT DATE
        Dim z As Date
        z = Now()
        Dim z2 As Date
        z2 = z.Date

        ' With ItemList index 4 selected, ReportCollection(4) below is this same AuditReport.
        AuditReport.DataSource.Recordset = ds
        ' Unlike PreviewReport3, this busy check scans ReportCollection before showing the
        ' preview.
        For Each rep As C1.Win.C1Report.C1Report In ReportCollection
            If rep.IsBusy Then
                MsgBox(StringTable.GetString(393197511) & rep.ReportName & LookupTables4.GetString(393197525))
                Exit Sub
            End If
        Next
        Dim func As C1.Win.C1Report.C1Report = ReportCollection(ItemList.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = func.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
    ''' <summary>
    ''' Asks for values in FormValues, queries by the client name, fills NoticeReport and previews
    ''' the report selected in ItemList2.
    ''' </summary>
    Private Sub PreviewParameterizedReport()
        Dim dlg As New FormValues
        dlg.ShowInTaskbar = False
        dlg.ShowDialog()

        Dim cn As New MySqlConnection
        Dim cm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ds As New DataTable
        Dim sql As String

        cn.ConnectionString = LookupTables7.GetString(393197375) + App.Controls.LoginForm._lastServerBox.Text + StringTable.GetString(393197374) + App.Controls.LoginForm._lastUserBox.Text + StringTable.GetString(393197373) + App.Controls.LoginForm._lastPasswordBox.Text + StringTable.GetString(393197372)
        ' Only the client name comes from user input and is escaped; the other pieces are fixed
        ' lookup text.
        sql = LookupTables4.GetString(393197526) _
              & EscapeSqlValue(FormValues.CLIENTNAME) _
              & LookupTables7.GetString(393197511) _
             & LookupTables2.GetText(393197524) _
             & Lexicon.GetString(393197516)


        Try
            cn.Open()
            Try
                With cm
                    .Connection = cn
                    .CommandText = sql
                End With
                With da
                    .SelectCommand = cm
                    .Fill(ds)
                End With
            Catch myerror As MySqlException
                MsgBox(LookupTables.GetString(393197439) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables5.GetString(393197437) & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        '//PRINT DATE
        Dim z As Date
        z = Now()
        Dim z2 As Date
        z2 = z.Date


        ' Called before the two field assignments below, so those assignments are the last to set
        ' their fields.
        ApplyNoticeReportFields()


        ' The client name goes into the report field as typed, unescaped, since it is display text
        ' rather than SQL.
        NoticeReport.Fields(Lexicon.GetString(393197507)).Text = FormValues.CLIENTNAME
        NoticeReport.Fields(LookupTables6.GetString(393197547)).Text = Now.ToShortDateString
        NoticeReport.DataSource.Recordset = ds

        For Each rep As C1.Win.C1Report.C1Report In _reports
            If rep.IsBusy Then
                MsgBox(LookupTables.GetString(393197515) & rep.ReportName & StringTable.GetString(393197504))
                Exit Sub
            End If
        Next

        ' Uses ItemList2's selection into _reports; NoticeReport is at index 4 of _reports, so
        ' another selection previews a report that did not receive this recordset.
        Dim func As C1.Win.C1Report.C1Report = _reports(ItemList2.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = func.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Takes a start and end date from the Calender dialog, queries the range, fills
    ''' ThumbnailReport and previews ReportCollection(6).
    ''' </summary>
    Private Sub PreviewSummaryReport()
        Dim dlg As New Calender
        dlg.ShowInTaskbar = False
        dlg.ShowDialog()

        Dim cn As New MySqlConnection
        Dim cm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ds As New DataTable

        cn.ConnectionString = LookupTables6.GetString(393197373) + App.Controls.LoginForm._lastServerBox.Text + LookupTables4.GetString(393197375) + App.Controls.LoginForm._lastUserBox.Text + LookupTables4.GetString(393197374) + App.Controls.LoginForm._lastPasswordBox.Text + LookupTables4.GetString(393197373)

        Dim str = LookupTables6.GetString(393197362)
        Dim sql As String
        ' The query uses the shared date text members, while the heading below uses the pickers'
        ' Text, so both must carry the same dates for the heading to match the rows.
        sql = StringTables.GetString(1577520957) _
        & EscapeSqlValue(Calender.SharedStartDateText) _
        & str _
        & LookupTables5.GetString(393197548) _
        & EscapeSqlValue(Calender.SharedEndDateText) _
        & str _
        & LookupTables.GetString(393197513)


        Try
            cn.Open()
            Try
                With cm
                    .Connection = cn
                    .CommandText = sql
                End With
                With da
                    .SelectCommand = cm
                    .Fill(ds)
                End With
            Catch myerror As MySqlException
                MsgBox(LookupTables7.GetString(393197385) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables.GetString(393197418) & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try

        '//PRINT DATE
        Dim z As Date
        z = Now()
        Dim z2 As Date
        z2 = z.Date
        ' Heading text is a lookup prefix, the start picker's text, a lookup separator and the end
        ' picker's text, joined in that order.
        ThumbnailReport.Fields(LookupTables6.GetString(393197546)).Text = LookupTables6.GetString(393197545) & Calender.SharedStartPicker.Text + LookupTables4.GetString(393197399) & Calender.SharedEndPicker.Text

        ThumbnailReport.DataSource.Recordset = ds
        For Each rep As C1.Win.C1Report.C1Report In ReportCollection
            If rep.IsBusy Then
                MsgBox(LookupTables2.GetText(393197515) & rep.ReportName & LookupTables5.GetString(393197539))
                Exit Sub
            End If
        Next
        ' With ItemList index 6 selected this is ThumbnailReport, the report filled above.
        Dim func As C1.Win.C1Report.C1Report = ReportCollection(ItemList.SelectedIndex)
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = func.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Escapes a value for placement inside a quoted MySQL string literal in the concatenated
    ''' queries.
    ''' </summary>
    Private Shared Function EscapeSqlValue(ByVal value As String) As String
        ' Null and empty input come back unchanged, so a null is concatenated as empty text in the
        ' query.
        If String.IsNullOrEmpty(value) Then Return value
        ' MySqlHelper.EscapeString puts a backslash before quote and backslash characters, so
        ' O'Brien becomes O\'Brien.
        Return MySqlHelper.EscapeString(value)
    End Function
End Class
End Namespace
