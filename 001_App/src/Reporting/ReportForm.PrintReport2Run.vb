Imports C1.Win.C1Report
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

#Region " Extra variables, functions, and subs "
    Private Sub RunReport()
        Dim cnMySQL As New MySqlConnection
        Dim cmdMySQL As New MySqlCommand
        Dim adpMySQL As New MySqlDataAdapter
        Dim dtMySQL As New DataTable
        cnMySQL.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";DATABASE=" & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.Ⴃ(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.Ⴃ(393197497)
        Dim strSep As String = StringTable.Ⴃ(393197427)
        Dim strSelect As String = LookupTables6.Ⴃ(393197538)
        Dim strAnd As String = StringTables.Ⴃ(1577520954)
        Dim strWhere As String = LookupTables5.Ⴃ(393197542)
        Dim strTail As String = LookupTables.Ⴃ(393197090)
        Dim strXFees As String = strSelect & ReportSettings.START_DATE & strSep & strAnd & ReportSettings.END_DATE & strSep & strWhere & MySqlHelper.EscapeString(PathBox.Text) & strSep & strTail
        Dim errSQL, errConn As MySqlException
        Try
            cnMySQL.Open()
            Try
                cmdMySQL.Connection = cnMySQL
                cmdMySQL.CommandText = strXFees
                adpMySQL.SelectCommand = cmdMySQL
                adpMySQL.Fill(dtMySQL)
            Catch errSQL
                MsgBox("Error filling data adapter:" & vbCrLf & errSQL.Message)
                Exit Sub
            End Try

        Catch errConn
            MessageBox.Show("Error opening MYSQL connection - " & errConn.Message)
            Exit Sub
        Finally
            If cnMySQL.State <> ConnectionState.Closed Then cnMySQL.Close()
        End Try
        Dim xToday As Date = Now
        Dim xDate As Date = xToday.Date
        ApplyPrintReport2Settings()
        PrintReport2.Fields(LookupTables5.Ⴃ(393197533)).Text = PathBox.Text
        PrintReport2.Fields("Facility").Text = ReportSettings.DateTimePicker3_VALUE.Text & " - " & ReportSettings.DateTimePicker4_VALUE.Text
        PrintReport2.DataSource.Recordset = dtMySQL
        For Each rpt As C1Report In _reports
            If rpt.IsBusy Then MsgBox("Processing request" & rpt.ReportName & "; please try again later.") : Exit Sub
        Next
        Dim report As C1Report = _reports(ItemList2.SelectedIndex)

        If ReportSettings.SHOW_DISCONNECTED.Checked Then
            PrintPreview.Document = report.Document
            PrintPreview.PrintDocument.Print()
        End If
        report.RenderToFile(ReportSettings.SELECTED_PATH & "\" & FilterBox.Text & ".pdf", FileFormatEnum.PDFEmbedFonts)
    End Sub
#End Region

End Class
End Namespace
