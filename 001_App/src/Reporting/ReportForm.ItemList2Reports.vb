Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace Reporting
    Partial Public NotInheritable Class ReportForm
        Inherits System.Windows.Forms.Form

        Private Sub RunDetailReport()
            Dim dlg As New Calender
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = LookupTables5.GetString(393197369)
            Dim queryStart As String = LookupTables.GetString(393197511)
            Dim queryMiddle As String = LookupTables7.GetString(393197098)
            Dim queryEnd As String = LookupTables4.GetString(393197517)
            Dim query As String = queryStart & Calender.SharedStartDateText & separator & _
                queryMiddle & Calender.SharedEndDateText & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            TotalsReport.Fields(LookupTables5.GetString(393197540)).Text = _
            "Comparison - Dislike " & Calender.SharedStartPicker.Text & _
            " To " & Calender.SharedEndPicker.Text
            TotalsReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In AlternateReportCollection
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = AlternateReportCollection(SelectionList.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub

        Private Sub RunSummaryReport()
            Dim dlg As New Calender
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = LookupTables4.GetString(393197450)
            Dim queryStart As String = LookupTables2.GetString(393197519)
            Dim queryMiddle As String = Lexicon.GetString(393197113)
            Dim queryEnd As String = LookupTables3.GetString(393197516)
            Dim query As String = queryStart & Calender.SharedStartDateText & separator & _
                queryMiddle & Calender.SharedEndDateText & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            ChartReport.Fields(LookupTables4.GetString(393197516)).Text = _
            "Comparison - Dislike " & Calender.SharedStartPicker.Text & _
            " To " & Calender.SharedEndPicker.Text
            ChartReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In AlternateReportCollection
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = AlternateReportCollection(SelectionList.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub

        Private Sub RunTotalsReport()
            Dim dlg As New Calender
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = LookupTables3.GetString(393197399)
            Dim queryStart As String = StringTable.GetString(393197113)
            Dim queryMiddle As String = LookupTables6.GetString(393197536)
            Dim queryEnd As String = StringTables.GetString(1577520955)
            Dim query As String = queryStart & Calender.SharedStartDateText & separator & _
                queryMiddle & Calender.SharedEndDateText & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            DetailReport.Fields(LookupTables3.GetString(393197507)).Text = _
            "Comparison - Dislike " & Calender.SharedStartPicker.Text & _
            " To " & Calender.SharedEndPicker.Text
            DetailReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In AlternateReportCollection
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = AlternateReportCollection(SelectionList.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub

        Private Sub RunRangeReport()
            Dim dlg As New Calender
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = StringTables.GetString(1577521026)
            Dim queryStart As String = LookupTables5.GetString(393197530)
            Dim queryMiddle As String = LookupTables.GetString(393197509)
            Dim queryEnd As String = LookupTables7.GetString(393197097)
            Dim query As String = queryStart & Calender.SharedStartDateText & separator & _
                queryMiddle & Calender.SharedEndDateText & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            SummaryReport.Fields(StringTables.GetString(1577520932)).Text = _
            "Comparison - Dislike " & Calender.SharedStartPicker.Text & _
            " To " & Calender.SharedEndPicker.Text
            SummaryReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In AlternateReportCollection
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = AlternateReportCollection(SelectionList.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub

        Private Sub RunCustomerReport()
            Dim dlg As New Calender
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = LookupTables7.GetString(393197511)
            Dim queryStart As String = LookupTables4.GetString(393197506)
            Dim queryMiddle As String = LookupTables2.GetString(393197517)
            Dim queryEnd As String = Lexicon.GetString(393197112)
            Dim query As String = queryStart & Calender.SharedStartDateText & separator & _
                queryMiddle & Calender.SharedEndDateText & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            MainReport.Fields(LookupTables7.GetString(393197096)).Text = _
            "Comparison - Dislike " & Calender.SharedStartPicker.Text & _
            " To " & Calender.SharedEndPicker.Text
            MainReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In AlternateReportCollection
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = AlternateReportCollection(SelectionList.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub

        Private Sub ReportTypeChanged(ByVal sender As System.Object, _
        ByVal e As System.EventArgs) Handles ItemList2.SelectedIndexChanged
            If ItemList2.SelectedIndex = 0 Then
                CurrentReportName = "ServiceAnnual"
                PreviewMarginReport()
            End If
            If ItemList2.SelectedIndex = 1 Then
                CurrentReportName = "UserRoles"
                PreviewCustomersReport()
            End If
            If ItemList2.SelectedIndex = 2 Then
                CurrentReportName = "ServiceYearly"
                PreviewOrdersReport()
            End If
            If ItemList2.SelectedIndex = 3 Then
                CurrentReportName = "ServiceQuarterly"
                PreviewStockReport()
            End If
            If ItemList2.SelectedIndex = 4 Then
                CurrentReportName = "90DaySummary"
                PreviewParameterizedReport()
            End If
            If ItemList2.SelectedIndex = 5 Then
                CurrentReportName = "Attendance"
                PreviewSalesReport()
            End If
            If ItemList2.SelectedIndex = 6 Then
                CurrentReportName = "ServiceMonthly"
                RunSecondaryReport()
            End If
            If ItemList2.SelectedIndex = 7 Then
                CurrentReportName = "ServiceLast1Yr"
                PreviewSecondaryReport()
            End If
        End Sub

        Private Sub RunSecondaryReport()
            Dim dlg As New FormValues
            dlg.ShowInTaskbar = False
            dlg.ShowDialog()

            Dim connection As New MySqlConnection
            Dim command As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim table As New System.Data.DataTable
            connection.ConnectionString = _
            "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & _
            ";USER=" & App.Controls.LoginForm._lastUserBox.Text & _
            ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"
            Dim separator As String = LookupTables6.GetString(393197362)
            Dim queryStart As String = StringTables.GetString(1577520956)
            Dim queryEnd As String = LookupTables5.GetString(393197529)
            Dim query As String = queryStart & FormValues.CLIENTNAME & separator & queryEnd

            Try
                connection.Open()
                Try
                    command.Connection = connection
                    command.CommandText = query
                    adapter.SelectCommand = command
                    adapter.Fill(table)
                Catch queryError As MySqlException
                    MsgBox("Error: " & queryError.Message)
                End Try
            Catch connectError As MySqlException
                MessageBox.Show("Failed: " & connectError.Message)
            Finally
                If connection.State <> ConnectionState.Closed Then
                    connection.Close()
                End If
            End Try
            Dim current As Date = Now()
            Dim today As Date = current.Date
            Dim reportDate As Date = CDate(today.ToShortDateString)
            ApplyListingReportFields()
            ListingReport.Fields(LookupTables3.GetString(393197517)).Text = FormValues.CLIENTNAME
            ListingReport.Fields(StringTables.GetString(1577520934)).Text = CStr(reportDate)
            ListingReport.DataSource.Recordset = table
            dlg.Dispose()

            For Each report As C1.Win.C1Report.C1Report In _reports
                If report.IsBusy Then
                    MsgBox( _
                    "Operation in Progress: " & report.ReportName & _
                     ", Please Try Again in a few seconds!")
                    Exit Sub
                End If
            Next
            Dim selected As C1.Win.C1Report.C1Report = _reports(ItemList2.SelectedIndex)
            Me.Cursor = System.Windows.Forms.Cursors.WaitCursor
            PrintPreview.Document = selected.Document
            Me.Cursor = System.Windows.Forms.Cursors.Default
            StatusLabel2.Visible = False
        End Sub
    End Class
End Namespace
