' Generates PDF reports for every case in the RecordTable binding, one case at a time.
' RunReportBatch walks the cases, ensures the case's ORIGINAL DOCUMENTS folder exists, and for
' each option checked in ReportSettings sets ItemList2's index and then calls one render method.
' The render methods shown read the current case from shared form state: PathBox supplies the
' query parameter, FilterBox the file name, and ItemList2.SelectedIndex picks the report from
' _reports. Each one queries MySQL with the login form's last credentials, binds the rows to a
' report, prints it if asked, and writes a PDF under ReportSettings.SELECTED_PATH.
Imports System.Resources
Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report
Imports System.IO
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices.Marshal
Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Only the exact, case-sensitive text "WORKING...", which the settings dialog's OK writes, shows the status label and starts the timer;
    ''' any other text leaves both as they are.
    ''' </summary>
    Private Sub OnTextMatchCheck(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchBox.TextChanged
        ' RunReportBatch sets SearchBox back to an empty string when it finishes; that also raises
        ' this handler, but it falls through without changing anything.
        If SearchBox.Text = "WORKING..." Then
            StatusLabel2.Visible = True
            RefreshTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' Runs the checked reports once per case, then calls MoveToNextRecord so the next pass reads the
    ''' following case from PathBox and FilterBox.
    ''' </summary>
    Private Sub RunReportBatch()
        ' The wait cursor is reset on both exits, the early one for an empty list and the normal
        ' one after the loop.
        Me.Cursor = Cursors.WaitCursor

        ' The case count comes from the form's BindingContext over RecordTable, so it counts the
        ' rows the form's binding navigates.
        If Me.BindingContext(ReportForm.RecordTable).Count < 1 Then
            MessageBox.Show("No cases available to generate these reports", "Generate Reports", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.Cursor = Cursors.Default
            Exit Sub
        End If


        ' This index is set before the loop starts; inside the loop each checked option sets its
        ' own index again.
        ItemList2.SelectedIndex = 0
        Dim caseCount As Integer = Me.BindingContext(ReportForm.RecordTable).Count
        ' The count becomes a string and is converted back to Integer, so numberOfCases equals
        ' caseCount. With 3 cases the bar's Maximum is 3, the loop runs 1 to 3, and Value rises to
        ' 3 before it is reset to 0.
        Dim numberOfCases As Integer = caseCount.ToString
        LoadProgress.Maximum = numberOfCases
        LoadProgress.Value = 0
        For index As Integer = 1 To numberOfCases

            ' Rebuilt on every pass because FilterBox.Text changes as MoveToNextRecord moves through the
            ' list.
            Dim documentsFolder As String = ReportSettings.SELECTED_PATH & "\ORIGINAL DOCUMENTS\" & FilterBox.Text
            If Not Directory.Exists(documentsFolder) Then
                Directory.CreateDirectory(documentsFolder)
            End If

            ' Each option pairs a fixed ItemList2 index from 0 to 7 with one render method, and
            ' they run in that order. The render methods pick their report from _reports by
            ' ItemList2.SelectedIndex, so the index has to be set before each call.
            If ReportSettings.SHOW_CELL_COLORS.Checked = True Then
                ItemList2.SelectedIndex = 0
                GenerateReport()
            End If

            If ReportSettings.SHOW_CUSTOMER_ID.Checked = True Then
                ItemList2.SelectedIndex = 1
                RunReport()
            End If

            If ReportSettings.SHOW_CUSTOMER_NAME.Checked = True Then
                ItemList2.SelectedIndex = 2
                ExportReports()
            End If

            If ReportSettings.SHOW_SUMMARY.Checked = True Then
                ItemList2.SelectedIndex = 3
                LoadAndPrintReports()
            End If

            If ReportSettings.SHOW_PAYMENTS.Checked = True Then
                ItemList2.SelectedIndex = 4
                PrintReports()
            End If

            If ReportSettings.SHOW_UNCOLLECTIBLE.Checked = True Then
                ItemList2.SelectedIndex = 5
                RenderDetailReport()
            End If

            If ReportSettings.SHOW_ADVANCE_PAID.Checked = True Then
                ItemList2.SelectedIndex = 6
                RenderSummaryReport()
            End If

            If ReportSettings.SHOW_CONTRACTOR.Checked = True Then
                ItemList2.SelectedIndex = 7
                RenderListReport()
            End If
            ' MoveToNextRecord runs once per pass, whether or not any option was checked, so the
            ' passes and the cases stay in step.
            MoveToNextRecord()

            LoadProgress.Value += 1
        Next
        ' After the last case the progress bar, the status label and SearchBox go back to their
        ' idle state.
        LoadProgress.Value = 0
        StatusLabel2.Visible = False
        SearchBox.Text = ""
        Me.Cursor = Cursors.Default
        MessageBox.Show("Reports have been created and are now available in the Original Documents folder in the Case File", "Generate Reports", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub


    Private Sub RenderSummaryReport()
        ' Everything created here belongs to this call alone. The connection is closed in the
        ' Finally block, which also runs when an inner Catch uses Exit Sub.
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim myData As New System.Data.DataTable
        ' The connection string takes the user, password and server from the login form's
        ' last-used boxes and always points to the Customers database, with a 30-second connect
        ' timeout.
        myConnection.ConnectionString = _
          "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
          "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
          "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
          "database=Customers; " & _
          "connection timeout=30"
        Dim casePrefix As String = "select CaseDescription from maxdebt_cases where CaseFileNumber="
        Dim caseSuffix As String = " "
        Dim caseQuery As String = casePrefix & "@CaseFileNumber" & caseSuffix
        Dim countPrefix As String = "select count(id) from case_registers c where c.CaseFileNumber="
        Dim countSuffix As String = " "
        Dim countQuery As String = countPrefix & "@CaseFileNumber" & countSuffix
        Dim sumPrefix As String = "select sum(amount) from case_registers c where c.CaseFileNumber= "
        Dim sumSuffix As String = " "
        Dim sumQuery As String = sumPrefix & "@CaseFileNumber" & sumSuffix
        Dim amountPrefix As String = "select Amount from case_registers where CaseFileNumber="
        Dim amountQuery As String = amountPrefix & "@CaseFileNumber"
        ' One parameter is bound to the case number in PathBox. The same command object is reused
        ' for each of the four queries below, so every query's @CaseFileNumber keeps this value.
        myCommand.Parameters.AddWithValue("@CaseFileNumber", Me.PathBox.Text)
        Try
            myConnection.Open()
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = caseQuery
                myAdapter.SelectCommand = myCommand
                ' Only the CaseDescription rows filled into myData reach the report. The scalar
                ' queries that follow keep their results in local variables.
                myAdapter.Fill(myData)

                myCommand.Connection = myConnection
                myCommand.CommandText = countQuery
                myAdapter.SelectCommand = myCommand
                Dim registerCount As Integer = myCommand.ExecuteScalar()

                ' SUM over no matching rows gives SQL NULL, so the sum query runs only when the
                ' count shows at least one register row.
                If registerCount > 0 Then
                    myCommand.Connection = myConnection
                    myCommand.CommandText = sumQuery
                    myAdapter.SelectCommand = myCommand
                    Dim totalAmount As Double = myCommand.ExecuteScalar()

                End If
                myCommand.Connection = myConnection
                myCommand.CommandText = amountQuery
                myAdapter.SelectCommand = myCommand
                Dim amount As Double = myCommand.ExecuteScalar()

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("There was a problem with displaying the data" & myerror.Message)
                Exit Sub
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("There was a conection prlem" & myerror.Message)
            Exit Sub
        Finally
            If Not myConnection.State = ConnectionState.Closed Then myConnection.Close()
        End Try
        Dim currentTime As DateTime = Now()
        Dim today As Date = currentTime.Date
        ' The date becomes its short date string and is parsed back with CDate under the current
        ' culture. This keeps only the date part, which then fills the LoanDate text field.
        Dim reportDate As Date = CDate(today.ToShortDateString)
        ApplyListingReportSettings()
        Me.ListingReport.Fields("NumberFile").Text = Me.PathBox.Text
        Me.ListingReport.Fields("LoanDate").Text = reportDate

        Me.ListingReport.DataSource.Recordset = myData

        ' If any report in _reports is still busy, this call shows a message and returns without
        ' rendering. The batch does not wait and carries on with the next step.
        For Each report As C1Report In _reports
            If report.IsBusy = True Then
                MsgBox("Your request is currently being processed, please wait for " & report.ReportName & "to be completed")
                Exit Sub
            End If
        Next

        ' The report rendered is whichever entry in _reports sits at ItemList2.SelectedIndex. In
        ' the batch that index is 6 for this method.
        Dim selectedReport As C1.Win.C1Report.C1Report = _reports.Item(ItemList2.SelectedIndex)
        ' Printing goes through the PrintPreview control's document and happens before the file
        ' render, only when SHOW_DISCONNECTED is checked.
        If ReportSettings.SHOW_DISCONNECTED.Checked = True Then
            Me.PrintPreview.Document = selectedReport.Document
            PrintPreview.PrintDocument.Print()
        End If

        ' The PDF is named from FilterBox. With FilterBox holding A12, the file is
        ' SELECTED_PATH\ORIGINAL DOCUMENTS\A12.PDF, in the folder RunReportBatch created for the
        ' pass.
        selectedReport.RenderToFile(ReportSettings.SELECTED_PATH & _
                           "\ORIGINAL DOCUMENTS\" & _
                           FilterBox.Text & _
                           ".PDF", _
                           C1.Win.C1Report.FileFormatEnum.PDF)

    End Sub
    ''' <summary>
    ''' Same connect, fill, bind, busy-check, print and render steps as RenderSummaryReport, but
    ''' with one description query. The rows are bound to OverviewReport, and the output goes to the
    ''' ACCOUNT STATEMENT folder.
    ''' </summary>
    Private Sub RenderListReport()
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim myData As New System.Data.DataTable
        myConnection.ConnectionString = _
          "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
          "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
          "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
          "database=Customers; " & _
          "connection timeout=30"
        Dim selectPart As String = "select CaseDescription "
        Dim fromPart As String = "from maxdebt_cases where CaseFileNumber="
        Dim querySuffix As String = " "
        Dim caseQuery As String = selectPart & fromPart & "@CaseFileNumber" & querySuffix
        myCommand.Parameters.AddWithValue("@CaseFileNumber", Me.PathBox.Text)
        Try
            myConnection.Open()
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = caseQuery
                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(myData)

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("There was a problem with displaying the data" & myerror.Message)
                Exit Sub
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("There was a conection prlem" & myerror.Message)
            Exit Sub
        Finally
            If Not myConnection.State = ConnectionState.Closed Then myConnection.Close()
        End Try
        Dim currentTime As DateTime = Now()
        Dim today As Date = currentTime.Date
        Dim reportDate As Date = CDate(today.ToShortDateString)
        ApplyOverviewReportSettings()
        ' The OverviewReport field called LoanDate receives the case number from PathBox, and
        ' CurrentDate receives the date-only value.
        Me.OverviewReport.Fields("LoanDate").Text = Me.PathBox.Text
        Me.OverviewReport.Fields("CurrentDate").Text = reportDate

        Me.OverviewReport.DataSource.Recordset = myData

        For Each report As C1Report In _reports
            If report.IsBusy = True Then
                MsgBox("Your request is currently being processed, please wait for " & report.ReportName & "to be completed")
                Exit Sub
            End If
        Next

        ' In the batch this index is 7, so _reports item 7 is the one printed and rendered.
        Dim selectedReport As C1.Win.C1Report.C1Report = _reports.Item(ItemList2.SelectedIndex)
        If ReportSettings.SHOW_DISCONNECTED.Checked = True Then
            Me.PrintPreview.Document = selectedReport.Document
            PrintPreview.PrintDocument.Print()
        End If

        ' The output path uses the ACCOUNT STATEMENT folder under SELECTED_PATH, with
        ' FilterBox.Text as the file name.
        selectedReport.RenderToFile(ReportSettings.SELECTED_PATH & _
                           "\ACCOUNT STATEMENT\" & _
                           FilterBox.Text & _
                           ".PDF", _
                           C1.Win.C1Report.FileFormatEnum.PDF)

    End Sub

    ''' <summary>
    ''' Loads every column of the case's closure rows and binds them to SignatureReport. It then
    ''' renders _reports at index 5, the index set by the batch, into the COLLECTION REPORTS folder.
    ''' </summary>
    Private Sub RenderDetailReport()
        Dim myConnection As New MySql.Data.MySqlClient.MySqlConnection
        Dim myCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim myAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim myData As New System.Data.DataTable
        myConnection.ConnectionString = _
          "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
          "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
          "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
          "database=Customers; " & _
          "connection timeout=30"
        ' The padding spaces inside the literals keep the SELECT, FROM and WHERE fragments apart
        ' once they are joined.
        Dim selectPart As String = "SELECT *                        " & _
 "FROM maxdebt_closure c      "
        Dim wherePart As String = "where c.CaseFileNumber="

        Dim closureQuery As String = selectPart & wherePart & "@CaseFileNumber"
        myCommand.Parameters.AddWithValue("@CaseFileNumber", Me.PathBox.Text)
        Try
            myConnection.Open()
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = closureQuery
                myAdapter.SelectCommand = myCommand
                myAdapter.Fill(myData)

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("There was a problem with displaying the data" & myerror.Message)
                Exit Sub
            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("There was a conection prlem" & myerror.Message)
            Exit Sub
        Finally
            If Not myConnection.State = ConnectionState.Closed Then myConnection.Close()
        End Try
        Dim currentTime As DateTime = Now()
        Dim today As Date = currentTime.Date
        ApplySignatureReportSettings()
        Me.SignatureReport.Fields("CaseNumber").Text = Me.PathBox.Text
        ' The closure date is today's date as a short date string in the current culture.
        Me.SignatureReport.Fields("ClosureDate").Text = DateTime.Now().ToShortDateString

        Me.SignatureReport.DataSource.Recordset = myData

        For Each report As C1Report In _reports
            If report.IsBusy = True Then
                MsgBox("Your request is currently being processed, please wait for " & report.ReportName & "to be completed")
                Exit Sub
            End If
        Next

        ' The same busy check comes first, so if any report is busy this case gets no collection
        ' report in this pass.
        Dim selectedReport As C1.Win.C1Report.C1Report = _reports.Item(ItemList2.SelectedIndex)
        If ReportSettings.SHOW_DISCONNECTED.Checked = True Then
            Me.PrintPreview.Document = selectedReport.Document
            PrintPreview.PrintDocument.Print()
        End If

        ' The output path is SELECTED_PATH\COLLECTION REPORTS\ followed by FilterBox.Text and
        ' .PDF.
        selectedReport.RenderToFile(ReportSettings.SELECTED_PATH & _
                           "\COLLECTION REPORTS\" & _
                           FilterBox.Text & _
                           ".PDF", _
                           C1.Win.C1Report.FileFormatEnum.PDF)

    End Sub
End Class
End Namespace
