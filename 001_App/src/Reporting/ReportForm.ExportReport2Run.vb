' Reads distinct values of three user-chosen columns from the investors table, using the server
' and credentials from the login form. The rows feed ExportReport2, whose title and investor
' fields are set from the report settings and path box. The selected report in _reports is then
' optionally printed and always rendered to a PDF file. Any connect or query error ends the method
' before binding.
Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report
Imports App.Controls

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form


    Private Sub ExportReports()

        Dim myConn As New MySqlConnection()
        Dim command As New MySqlCommand()
        Dim adapter As New MySqlDataAdapter()
        Dim Dtatable As New DataTable()


        ' Set up the ConnectionString
        myConn.ConnectionString = "SERVER=" & App.Controls.LoginForm._lastServerBox.Text &
                                    ";UID=" & App.Controls.LoginForm._lastUserBox.Text &
                                    ";PASSWORD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        Dim table As String = "`"
        Dim selectPart As String = "SELECT DISTINCT `"
        Dim separator As String = ", `"
        Dim valuePart As String = ", `"
        Dim fromPart As String = " FROM investors"

        ' The query selects the header, subtitle and path-box columns, each wrapped in backticks;
        ' backticks typed in the path box are doubled so the name stays quoted.
        Dim sql As String =
                        selectPart & ReportSettings.HeaderText & table & separator & ReportSettings.SubtitleText & table &
                        valuePart & PathBox.Text.Replace("`", "``") & table & fromPart

        ' A failed connect or query shows a message. The method then exits without printing or
        ' saving.
        Try
            myConn.Open()
            Try
                command.Connection = myConn
                command.CommandText = sql
                ' Tell the data adapter to use that command.
                adapter.SelectCommand = command
                adapter.Fill(Dtatable)
            Catch ex1 As MySqlException
                MsgBox("Command failed: " & ex1.Message)
                Exit Sub
            End Try
        Catch ex As MySqlException
            MessageBox.Show("Couldn't connect to server: " & ex.Message)
            Exit Sub
        Finally
            ' Finally also runs after the Exit Sub in either Catch, so the connection is closed on
            ' every path.
            If myConn.State <> ConnectionState.Closed Then
                myConn.Close()
            End If
        End Try


        ApplyExportReport2Settings()

        ExportReport2.Fields.Item("investor").Text = PathBox.Text
        ExportReport2.Fields.Item("title").Text = ReportSettings.HeaderText & " for " & ReportSettings.SubtitleText
        ExportReport2.DataSource.Recordset = Dtatable

        ' If any report is still rendering, the method exits before printing or saving anything.
        For Each run As C1Report In _reports

            If run.IsBusy Then
                MsgBox("The report " & run.ReportName & " is still being generated. Please wait until it is completed before starting another invoice run.")
                Exit Sub
            End If
        Next
        Dim report As C1Report

        report = _reports(ItemList2.SelectedIndex)

        ' When checked, the report is printed through the preview control before the PDF is
        ' written.
        If ReportSettings.SHOW_DISCONNECTED.Checked Then
            PrintPreview.Document = report.Document
            PrintPreview.PrintDocument.Print()
        End If
        ' The file is named from the filter box, e.g. a filter box reading "Q1" gives
        ' SELECTED_PATH\Q1.pdf.
        report.RenderToFile(ReportSettings.SELECTED_PATH & "\" & FilterBox.Text & ".pdf", FileFormatEnum.PDF)

    End Sub
End Class
End Namespace
