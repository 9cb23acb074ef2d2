' Loads and previews database-backed reports when the user picks an entry in FileList. The
' selection handler maps indexes 0 to 7 to loader methods. The dated loaders open the Calender
' dialog modally, then read the chosen range from Calender.SharedStartDateText and
' Calender.SharedEndDateText. Each loader builds a MySQL connection string from the text last
' entered in LoginForm's server, user and password boxes, fills a DataTable and binds it to one
' C1Report. It then hands the document of the _fileListReports entry at the selected index to
' PrintPreview, unless some report in that list is still busy.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each index gets its own If rather than ElseIf, but at most one can match because
    ''' SelectedIndex holds a single value. The wait cursor is set here before the slow work, and
    ''' the loaders set it back to Default.
    ''' </summary>
    Private Sub OnReportSelectionChanged(ByVal sender As Object, ByVal e As EventArgs) Handles FileList.SelectedIndexChanged
        ' When the selection is cleared, SelectedIndex is -1 and none of the branches run.
        If FileList.SelectedIndex = 0 Then
            Cursor = Cursors.WaitCursor
            ShowAlternateReportFromDatabase()
        End If
        If FileList.SelectedIndex = 1 Then
            Cursor = Cursors.WaitCursor
            FetchAppendixReport()
        End If
        If FileList.SelectedIndex = 2 Then
            Cursor = Cursors.WaitCursor
            ShowReportFromDatabase()
        End If
        If FileList.SelectedIndex = 3 Then
            Cursor = Cursors.WaitCursor
            ' Only the notes branch shows StatusLabel2 here. Every loader hides it again once the
            ' preview has been set.
            StatusLabel2.Visible = True
            FetchNotesReport()
        End If
        If FileList.SelectedIndex = 4 Then
            Cursor = Cursors.WaitCursor
            FetchCollector5Report()
        End If
        If FileList.SelectedIndex = 5 Then
            Cursor = Cursors.WaitCursor
            FetchCollector6Report()
        End If
        If FileList.SelectedIndex = 6 Then
            Cursor = Cursors.WaitCursor
            FetchCollector7Report()
        End If
        If FileList.SelectedIndex = 7 Then
            Cursor = Cursors.WaitCursor
            FetchCollector8Report()
        End If
    End Sub

    Private Sub FetchAppendixReport()
        ' ShowDialog blocks until the calendar form closes. Its result is not checked: the query
        ' uses whatever Calender's shared date text holds afterwards, not a property of this
        ' instance.
        Dim frm As New Calender
        frm.ShowInTaskbar = False
        frm.ShowDialog()

        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        ' The server, user and password come from shared LoginForm text boxes, so they reflect the
        ' last login entry. The connecting pieces between them are lookup-table strings.
        chartConnection.ConnectionString = LookupTables4.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Dim query As String
        ' The query is plain string concatenation. EscapeString escapes quotes and backslashes in
        ' each date before it is placed between the quoting pieces from the lookup tables.
        query = LookupTables2.GetText(393197107) & MySqlHelper.EscapeString(Calender.SharedStartDateText) & LookupTables4.GetString(393197450) & _
                      Lexicon.GetString(393197113) & MySqlHelper.EscapeString(Calender.SharedEndDateText) & LookupTables4.GetString(393197450)

        ' The outer Try catches failures from Open, and the inner Try catches failures while
        ' running the query. Either way a message box shows the server's error text, execution
        ' continues, and Finally closes any connection that got opened.
        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables6.GetString(393197401) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        AppendixReport.Fields(LookupTables2.GetText(393197106)).Text = LookupTables2.GetText(393197105) & Calender.SharedStartDateText & LookupTables7.GetString(393197099) & Calender.SharedEndDateText
        ' If the query failed, chartDataTable is still the empty table created above, so the
        ' report is bound with no rows rather than skipped. The header field above uses the
        ' unescaped date text because it is display text, not SQL.
        AppendixReport.DataSource.Recordset = chartDataTable

        ' Every report in _fileListReports is checked, not only the one being shown. A single busy
        ' report stops the method before the preview changes, although the new recordset has
        ' already been assigned.
        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(LookupTables3.GetString(393197513) & item.ReportName & LookupTables7.GetString(393197104))
                Return
            End If
        Next
        ' For index 1 this is _fileListReports(1), so the list needs an entry at that position.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        ' Replacing PrintPreview.Document is what makes the newly bound data visible. The cursor
        ' swap around it covers the time the preview takes to take the document.
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        ' This hides the label shown by the index 3 branch. For the other indexes it is already
        ' hidden unless an earlier run returned early.
        StatusLabel2.Visible = False
    End Sub

    ''' <summary>
    ''' This is the report for FileList index 7. It follows the same steps as FetchAppendixReport, with
    ''' its own query, and fills Collector8.
    ''' </summary>
    Private Sub FetchCollector8Report()
        Dim frm As New Calender
        frm.ShowInTaskbar = False
        frm.ShowDialog()

        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        chartConnection.ConnectionString = LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        Dim query As String
        ' Unlike the appendix query, a further lookup-table piece follows the closing quote of the
        ' end date.
        query = StringTables.GetString(1577520939) & MySqlHelper.EscapeString(Calender.SharedStartDateText) & LookupTables6.GetString(393197362) & _
                      LookupTables5.GetString(393197548) & MySqlHelper.EscapeString(Calender.SharedEndDateText) & LookupTables6.GetString(393197362) & _
                      LookupTables.GetString(393197099)

        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables7.GetString(393197385) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(LookupTables.GetString(393197418) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        Collector8.Fields(LookupTables6.GetString(393197524)).Text = LookupTables6.GetString(393197515) & Calender.SharedStartDateText & LookupTables3.GetString(393197105) & Calender.SharedEndDateText
        ' The preview shows whatever report sits at the selected index. The rows bound here appear
        ' only if entry 7 of _fileListReports is Collector8.
        Collector8.DataSource.Recordset = chartDataTable

        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(LookupTables5.GetString(393197537) & item.ReportName & LookupTables3.GetString(393197519))
                Return
            End If
        Next
        ' FileList.SelectedIndex is read again after the modal dialog. It is still 7 because the
        ' dialog blocks input to this form.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub

    ''' <summary>
    ''' This loader serves FileList index 6 and fills Collector7. The date dialog, connection, busy
    ''' check and preview steps match the other dated loaders.
    ''' </summary>
    Private Sub FetchCollector7Report()
        Dim frm As New Calender
        frm.ShowInTaskbar = False
        frm.ShowDialog()

        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        chartConnection.ConnectionString = LookupTables.GetString(393197360) & App.Controls.LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        Dim query As String
        ' Two lookup pieces are appended after the closing quote of the end date, so this query
        ' has more text after the date range than the Collector8 one.
        query = LookupTables7.GetString(393197084) & MySqlHelper.EscapeString(Calender.SharedStartDateText) & LookupTables.GetString(393197329) & _
                      LookupTables4.GetString(393197504) & MySqlHelper.EscapeString(Calender.SharedEndDateText) & LookupTables.GetString(393197329) & _
                      LookupTables2.GetText(393197116) & Lexicon.GetString(393197103)

        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables2.GetText(393197373) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        Collector7.Fields(LookupTables5.GetString(393197512)).Text = LookupTables5.GetString(393197519) & Calender.SharedStartDateText & LookupTables6.GetString(393197537) & Calender.SharedEndDateText
        ' The same table may be empty after a failed query. The report then previews with its
        ' header text but no detail rows.
        Collector7.DataSource.Recordset = chartDataTable

        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(LookupTables7.GetString(393197108) & item.ReportName & LookupTables6.GetString(393197550))
                Return
            End If
        Next
        ' With index 6 selected, this takes _fileListReports(6), so that position must hold the
        ' report that should display Collector7's data.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub

    ''' <summary>
    ''' This loader serves FileList index 5 and fills Collector6. It follows the same sequence:
    ''' modal date pick, query, bind, busy check, preview.
    ''' </summary>
    Private Sub FetchCollector6Report()
        Dim frm3 As New Calender
        frm3.ShowInTaskbar = False
        frm3.ShowDialog()

        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        chartConnection.ConnectionString = LookupTables2.GetText(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        Dim query As String
        ' The start and end dates are each wrapped by the same quoting piece. Two further pieces
        ' complete the statement after the end date.
        query = Lexicon.GetString(393197102) & MySqlHelper.EscapeString(Calender.SharedStartDateText) & LookupTables2.GetText(393197436) & _
                      LookupTables3.GetString(393197504) & MySqlHelper.EscapeString(Calender.SharedEndDateText) & LookupTables2.GetText(393197436) & _
                      StringTable.GetString(393197100) & LookupTables6.GetString(393197514)

        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(StringTable.GetString(393197361) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        Collector6.Fields(LookupTables4.GetString(393197104)).Text = LookupTables4.GetString(393197111) & Calender.SharedStartDateText & LookupTables.GetString(393197510) & Calender.SharedEndDateText
        ' The header field name and the connecting text come from lookup tables. Only the two date
        ' strings vary between runs.
        Collector6.DataSource.Recordset = chartDataTable

        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(Lexicon.GetString(393197506) & item.ReportName & LookupTables.GetString(393197519))
                Return
            End If
        Next
        ' Index 5 selects _fileListReports(5) for the preview, independent of the Collector6
        ' object filled above.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
    ''' <summary>
    ''' This loader serves FileList index 4 and fills Collector5. Its connection string uses the
    ''' same lookup pieces as FetchNotesReport.
    ''' </summary>
    Private Sub FetchCollector5Report()
        Dim frm2 As New Calender
        frm2.ShowInTaskbar = False
        frm2.ShowDialog()

        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        chartConnection.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        Dim query As String
        ' Both date values pass through EscapeString. The fixed parts around them come from
        ' StringTable, StringTables and lookup tables.
        query = LookupTables6.GetString(393197513) & MySqlHelper.EscapeString(Calender.SharedStartDateText) & StringTable.GetString(393197427) & _
                      StringTables.GetString(1577520954) & MySqlHelper.EscapeString(Calender.SharedEndDateText) & StringTable.GetString(393197427) & _
                      LookupTables5.GetString(393197518) & LookupTables.GetString(393197098)

        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables5.GetString(393197425) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(StringTables.GetString(1577521048) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        Collector5.Fields(LookupTables3.GetString(393197104)).Text = LookupTables3.GetString(393197111) & Calender.SharedStartDateText & LookupTables2.GetText(393197518) & Calender.SharedEndDateText
        ' Binding happens even after a failed fill, in which case Collector5 receives an empty
        ' table.
        Collector5.DataSource.Recordset = chartDataTable

        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(LookupTables6.GetString(393197548) & item.ReportName & LookupTables2.GetText(393197512))
                Return
            End If
        Next
        ' Index 4 maps to _fileListReports(4). The list order must line up with the FileList
        ' positions for the previews to match the loaders.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
    ''' <summary>
    ''' This loader serves FileList index 3 and does not open the date dialog. Its query is a single
    ''' fixed lookup string, so every run sends the same statement, and no header field is set.
    ''' </summary>
    Private Sub FetchNotesReport()
        Dim chartConnection As New MySqlConnection
        Dim chartCommand As New MySqlCommand
        Dim chartadapter As New MySqlDataAdapter
        Dim chartDataTable As New DataTable

        ' This is built from the same lookup pieces and LoginForm boxes as in
        ' FetchCollector5Report.
        chartConnection.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) _
                       & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        Dim query As String

        ' Because the whole query text comes from one lookup entry with nothing concatenated, no
        ' escaping is needed here.
        Dim mfull As String = LookupTables6.GetString(393197512)
        query = mfull

        Try
            chartConnection.Open()
            Try
                chartCommand.Connection = chartConnection
                chartCommand.CommandText = query
                chartadapter.SelectCommand = chartCommand
                chartadapter.Fill(chartDataTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables4.GetString(393197355) & myerror.Message)
            End Try
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(LookupTables7.GetString(393197361) & myerror.Message)
        Finally
            'close connection
            If chartConnection.State <> ConnectionState.Closed Then
                chartConnection.Close()
            End If
        End Try

        'fill report with DB info
        NotesReport.DataSource.Recordset = chartDataTable

        ' This is the same busy check as the dated loaders. A return here leaves StatusLabel2,
        ' which the index 3 branch turned on, still visible.
        For Each item As C1.Win.C1Report.C1Report In _fileListReports
            If item.IsBusy Then
                MsgBox(StringTables.GetString(1577520952) & item.ReportName & Lexicon.GetString(393197504))
                Return
            End If
        Next
        ' Index 3 maps to _fileListReports(3), which must be the entry whose preview should show
        ' NotesReport's rows.
        Dim rpt As C1.Win.C1Report.C1Report = _fileListReports(FileList.SelectedIndex)
        Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub

End Class
End Namespace
