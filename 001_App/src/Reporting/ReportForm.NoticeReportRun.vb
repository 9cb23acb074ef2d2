' Loads consumer names for one batch from MySQL, binds them to the notice report, then optionally
' prints and saves the chosen report as a PDF. PrintReports builds its connection from the last
' login form's server, user and password boxes and fills a DataTable with the batch query. Then it
' sets the notice report's fields and data source, stops if any report in _reports is busy, and
' renders the one selected in ItemList2.
Imports ChilkatDotNet
Imports MySql.Data.MySqlClient.MySqlConnection
Imports MySql.Data.MySqlClient.MySqlException
Imports MySql.Data.MySqlClient
Imports System.Math
Imports C1.Win.C1FlexGrid

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    Private Sub PrintReports()
        Dim DBread As New MySql.Data.MySqlClient.MySqlConnection
        Dim COMMAND As New MySql.Data.MySqlClient.MySqlCommand
        Dim oADP As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim oDS As New DataTable
        Dim myStr As String
        Dim theErr As MySql.Data.MySqlClient.MySqlException
        DBread.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & _
        ";Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        ' The name columns are passed through decrypt and converted to CHAR(50) text, and each is
        ' aliased so the report fields can bind by name.
        myStr = "SELECT  c.people_id AS `consumer_id`,CONVERT(decrypt(p.firstname USING utf8), CHAR(50)) as firstname, " & _
                "CONVERT(decrypt(p.middlename USING utf8), CHAR(50)) as middlename, " & _
                "CONVERT(decrypt(p.lastname USING utf8), CHAR(50)) as lastname, " & _
                "c.batch_no FROM tblconsumer c INNER JOIN tblpeople p ON c.people_id = p.people_id WHERE c.batch_no  = @batch_no"


        Try
            DBread.Open()
            ' The inner Catch reports query and fill errors and the outer one reports a failed
            ' Open. Either way the method then leaves without printing or saving.
            Try
                COMMAND.Connection = DBread
                COMMAND.CommandText = myStr
                ' The batch number is the same PathBox text that later fills the staff field on
                ' the report.
                COMMAND.Parameters.AddWithValue("@batch_no", PathBox().Text)
                oADP.SelectCommand = COMMAND
                oADP.Fill(oDS)
            Catch theErr
                MsgBox("IXVAVIA MySQL Error: " & theErr.Message)
                Exit Sub
            End Try
        Catch theErr
            MessageBox.Show("Database Error: " & theErr.Message)
            Exit Sub
        Finally
            ' This runs even after the Exit Sub calls above, so the connection never stays open.
            If DBread.State <> ConnectionState.Closed Then
                DBread.Close()
            End If
        End Try

        Dim RightNow As Date
        RightNow = Now()
        Dim day As Date = RightNow.Date
        ApplyNoticeReportSettings()
        NoticeReport().Fields("Txt_localCollAdminStaff").Text = PathBox().Text
        NoticeReport().Fields("Txtcurrentdate").Text = DateTime.Now.ToShortDateString
        NoticeReport().DataSource.Recordset = oDS
        ' A single busy report cancels the whole run before anything is printed or saved.
        For Each report As C1.Win.C1Report.C1Report In _reports
            If report.IsBusy = True Then
                MsgBox("Report " & report.ReportName & " is Busy", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        ' SelectedIndex must lie within _reports. The chosen report need not be the notice report
        ' that received the data.
        Dim selectedReport As C1.Win.C1Report.C1Report = _reports(ItemList2().SelectedIndex)
        If ReportSettings.SHOW_DISCONNECTED.Checked = True Then
            PrintPreview().Document = selectedReport.Document
            PrintPreview().PrintDocument.Print()
        End If
        ' With path C:\out and filter text B12, the file is C:\out\B12. ADMIN COLLECTIONS
        ' REPORT.pdf.
        selectedReport.RenderToFile(ReportSettings.SELECTED_PATH & "\" & FilterBox().Text & ". ADMIN COLLECTIONS REPORT.pdf", C1.Win.C1Report.FileFormatEnum.PDF)

    End Sub

End Class
End Namespace
