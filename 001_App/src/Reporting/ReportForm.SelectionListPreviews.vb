' Builds print previews for ReportForm from rows in the Collections MySQL database. Each Preview
' method opens a modal dialog for its criteria and reads the entered values through that form's
' type name after the dialog closes. It then runs a parameterized SELECT on one table into a
' DataTable, binds the table to a C1Report, and hands a report picked by list position to
' PrintPreview. Database errors are shown in a message box and do not stop the method, so the
' report is then bound to an empty table. A preview is refused while any report in the collection
' it picks from is still busy.
Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Asks for an agency, loads its tblaccounts rows, writes them and today's date into
    ''' MiscStatusClosed, then previews the report chosen in SelectionList.
    ''' </summary>
    Private Sub PreviewPrimaryReport()
    ' FormValues collects the agency. ShowDialog blocks until the dialog closes, and the agency is
    ' then read as FormValues.CLIENTNAME through the type name, not through f.
    Dim f As New FormValues With {
      .ShowInTaskbar = False
    }
    f.ShowDialog()

        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        ' Stays empty if opening or filling fails, and is still bound to the report below in that
        ' case.
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String

        ' Rebuilt on every call from the server, user and password text boxes that LoginForm
        ' keeps, so whatever was last entered there decides where the query goes.
        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"

        dbCommandString = "Select * from tblaccounts where CreditAgency" & _
                          " = @CreditAgency"

        ' The outer Try handles failures of Open and the inner Try handles failures of Fill.
        ' Neither rethrows, so execution always reaches the report setup below.
        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    ' The agency is sent as a parameter, so only rows whose CreditAgency equals it
                    ' are returned. An agency with no rows gives an empty table, not an error.
                    .Parameters.AddWithValue("@CreditAgency", FormValues.CLIENTNAME)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            ' A failed Open leaves the connection closed, so Close is called only when Open got
            ' past that state.
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date

        ' Formatting today as the current culture's short date and parsing it back with CDate
        ' gives the same day at midnight. That is the value written to datefield.
        Dim earlier As Date = CDate(today.ToShortDateString)

        ' Runs before the field writes below, so those writes are the last ones this method makes
        ' to CreditAgency and datefield.
        ApplyMiscStatusClosedFields()

        MiscStatusClosed.Fields("CreditAgency").Text = FormValues.CLIENTNAME
        ' Assigning a Date to Text converts it to a string using the current culture.
        MiscStatusClosed.Fields("datefield").Text = earlier
        ' The recordset is replaced before the busy check below, so it is swapped even when the
        ' preview is then refused.
        MiscStatusClosed.DataSource.Recordset = dbDataSet

        Dim rpt As C1Report

        ' If any report in the collection is still generating, the method shows a message and
        ' returns without touching PrintPreview.
        For Each rpt In AlternateReportCollection
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        Dim pr As C1.Win.C1Report.C1Report
        ' The preview shows the report at SelectionList's selected position in
        ' AlternateReportCollection, so the list order and the collection order have to line up.
        pr = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)


        ' The wait cursor covers only the assignment of the document to PrintPreview and is reset
        ' right after it.
        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        ' StatusLabel2 is hidden once a document has been handed to the preview.
        Me.StatusLabel2.Visible = False

    End Sub

    Private Sub PreviewDetailReport()
        ' Follows the same steps as PreviewPrimaryReport, but takes a range from PortfolioForm and
        ' fills RecapReport.
        Dim f As New PortfolioForm With {
      .ShowInTaskbar = False
    }
        f.ShowDialog()

        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String

        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"

        ' Both bounds are inclusive, rows whose allocationdate is an empty string are dropped, and
        ' rows come back sorted by allocationdate.
        dbCommandString = "Select * from tblnoncreditallocation where allocationdate >= @StartDate" _
                          & " and allocationdate <= @EndDate" _
                          & " and allocationdate <>'' order by allocationdate"

        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    ' The start of the range comes from SelectedClient and the end from
                    ' SelectedPortfolio. Both are read as text through the PortfolioForm type name
                    ' after the dialog has closed.
                    .Parameters.AddWithValue("@StartDate", PortfolioForm.SelectedClient.Text)
                    .Parameters.AddWithValue("@EndDate", PortfolioForm.SelectedPortfolio.Text)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date

        ' Both header fields get the prefix "Date Range: ". For a start value X, CreditAgency
        ' shows "Date Range: X", and datefield shows the end value the same way.
        RecapReport.Fields("CreditAgency").Text = "Date Range: " & PortfolioForm.SelectedClient.Text
        RecapReport.Fields("datefield").Text = "Date Range: " & PortfolioForm.SelectedPortfolio.Text
        RecapReport.DataSource.Recordset = dbDataSet

        Dim rpt As C1Report

        ' The busy check and the report choice use AlternateReportCollection and SelectionList, as
        ' in the other previews.
        For Each rpt In AlternateReportCollection
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        Dim pr As C1.Win.C1Report.C1Report
        pr = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)


        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        Me.StatusLabel2.Visible = False

    End Sub

    Private Sub PreviewSecondaryReport()

        ' Uses the same agency dialog as PreviewPrimaryReport, but reads tblccaccounts and fills
        ' OverviewReport.
        Dim f As New FormValues With {
         .ShowInTaskbar = False
        }
        f.ShowDialog()

        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String


        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"

        ' Applies the same exact-match CreditAgency filter as the primary preview, on a different
        ' table.
        dbCommandString = "Select * from tblccaccounts where CreditAgency" & _
              " = @CreditAgency"

        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    .Parameters.AddWithValue("@CreditAgency", FormValues.CLIENTNAME)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date

        Dim earlier As Date = CDate(today.ToShortDateString)


        Dim pr As C1.Win.C1Report.C1Report

        ' Called before OverviewReport's fields and recordset are written, matching the order used
        ' for MiscStatusClosed.
        ApplyOverviewReportFields()
        OverviewReport.Fields("CreditAgency").Text = FormValues.CLIENTNAME
        OverviewReport.Fields("datefield").Text = earlier
        OverviewReport.DataSource.Recordset = dbDataSet

        Dim rpt As C1Report

        ' Unlike the other previews, this one checks and picks from _reports using ItemList2's
        ' selection instead of AlternateReportCollection and SelectionList.
        For Each rpt In _reports
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        ' The index is ItemList2's selected position in _reports, so those two must stay in the
        ' same order.
        pr = _reports(ItemList2.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        Me.StatusLabel2.Visible = False

    End Sub

    Private Sub PreviewFilteredReport()

        ' ReportForm.ActiveFilter holds one value while CustomerSearchForm is open and is set to a
        ' second value as soon as ShowDialog returns.
        ReportForm.ActiveFilter = "ႦႥ"
        Dim f As New Billing.CustomerSearchForm With {
           .ShowInTaskbar = False
       }
        f.ShowDialog()
        ReportForm.ActiveFilter = "ႭႥ"

        ' A "Cancel" result from the search form ends the method before any query, so the current
        ' preview and BackupReport's data stay as they were.
        If Billing.CustomerSearchForm._selectedValue = "Cancel" Then
            Return
        End If


        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String


        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"

        ' Returns only rows whose dateandtime equals the text left in the search form's input box.
        dbCommandString = "Select * from tblinitialinfo where dateandtime = @DateAndTime"

        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    ' The value is read from CustomerSearchForm's shared input after the dialog
                    ' closes and is passed as a string parameter.
                    .Parameters.AddWithValue("@DateAndTime", Billing.CustomerSearchForm._currentInput.Text)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date


        ' Only the recordset is set here. No header fields are written for BackupReport.
        BackupReport.DataSource.Recordset = dbDataSet
        Dim rpt As C1Report

        For Each rpt In AlternateReportCollection
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        Dim pr As C1.Win.C1Report.C1Report

        pr = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)


        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        Me.StatusLabel2.Visible = False

    End Sub

    Private Sub PreviewItemReport()
        ' DateRangeForm supplies a single value, which is read through its type name once the
        ' dialog closes.
        Dim f As New DateRangeForm With {
      .ShowInTaskbar = False
    }
        f.ShowDialog()


        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String
        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"
        ' Matches one allocationdate value exactly, with no range and no ordering, unlike the
        ' detail and totals previews.
        dbCommandString = "Select * from tblinitialallocation where allocationdate = @AllocationDate"

        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    ' The same SharedClientBox text is used both as the query parameter and in the
                    ' report header below.
                    .Parameters.AddWithValue("@AllocationDate", DateRangeForm.SharedClientBox.Text)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date


        ' For an entered value D, the header reads "Date: D".
        ArchiveReport.Fields("datefield").Text = "Date: " & DateRangeForm.SharedClientBox.Text
        ArchiveReport.DataSource.Recordset = dbDataSet
        Dim rpt As C1Report

        For Each rpt In AlternateReportCollection
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        Dim pr As C1.Win.C1Report.C1Report

        ' The report shown is chosen by SelectionList's position, not necessarily ArchiveReport
        ' itself.
        pr = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        Me.StatusLabel2.Visible = False

    End Sub

    ''' <summary>
    ''' Uses Calender's shared start/end text for the query, with the same inclusive bounds
    ''' and ordering as PreviewDetailReport.
    ''' </summary>
    Private Sub PreviewTotalsReport()
        ' Calender's shared start and end members are read only after ShowDialog returns.
        Dim f As New Calender With {
      .ShowInTaskbar = False
    }
        f.ShowDialog()

        Dim sqlConnection1 As New MySqlConnection
        Dim sqlCommand1 As New MySqlCommand
        Dim sqlDataAdapter1 As New MySqlDataAdapter
        Dim dbDataSet As New DataTable
        Dim dbCommandString As String

        sqlConnection1.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & _
                                          ";UID=" & App.Controls.LoginForm._lastUserBox.Text & _
                                          ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & _
                                          ";database=Collections"
        dbCommandString = "Select * from tblnoncreditallocation where allocationdate >= @StartDate" _
                          & " and allocationdate <= @EndDate" _
                          & " and allocationdate <>'' order by allocationdate"

        Try
            sqlConnection1.Open()

            Try
                With sqlCommand1
                    .Connection = sqlConnection1
                    .CommandText = dbCommandString
                    ' Start and end are passed as text, and both bounds are inclusive in the query
                    ' above.
                    .Parameters.AddWithValue("@StartDate", Calender.SharedStartDateText)
                    .Parameters.AddWithValue("@EndDate", Calender.SharedEndDateText)

                End With

                With sqlDataAdapter1
                    .SelectCommand = sqlCommand1
                    .Fill(dbDataSet)
                End With

            Catch myerror As MySqlException
                MsgBox("Error filling your Dataset " & myerror.Message)
            End Try

        Catch getexception As MySqlException
            MessageBox.Show("Error connecting to the database. " & getexception.Message)
        Finally
            If sqlConnection1.State <> ConnectionState.Closed Then
                sqlConnection1.Close()
            End If
        End Try

        Dim today As Date = Now.Date

        ' The header is built from the picker controls' text, while the query used
        ' SharedStartDateText and SharedEndDateText. For pickers showing A and B it reads "Date
        ' Range: A to B".
        FooterReport.Fields("datefield").Text = "Date Range: " & Calender.SharedStartPicker.Text & " to " & Calender.SharedEndPicker.Text
        FooterReport.DataSource.Recordset = dbDataSet

        Dim rpt As C1Report

        ' The recordset is already bound when this check runs, so a refused preview still leaves
        ' FooterReport holding the new rows.
        For Each rpt In AlternateReportCollection
            If (rpt.IsBusy) Then
                MsgBox("Please wait for the " & rpt.ReportName & " to complete before previewing again.")
                Return
            End If
        Next

        Dim pr As C1.Win.C1Report.C1Report
        ' The picked report comes from AlternateReportCollection at SelectionList's position and
        ' replaces whatever PrintPreview was showing.
        pr = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)


        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = pr.Document
        Me.Cursor = Cursors.Default

        Me.StatusLabel2.Visible = False

    End Sub


End Class
End Namespace
