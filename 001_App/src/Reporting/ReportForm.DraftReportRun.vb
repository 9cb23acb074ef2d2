Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

	Private Sub LoadAndPrintReports()

        Dim cs As MySql.Data.MySqlClient.MySqlConnection = New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As MySql.Data.MySqlClient.MySqlCommand = New MySql.Data.MySqlClient.MySqlCommand
        Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim dt As DataTable = New DataTable

        cs.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" & _
                              "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" & _
                              "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
                              "database=master"

        Dim separator As String = App.Lookup.Lexicon.GetString(393197510)
        Dim queryStart As String = App.Lookup.LookupTables3.GetString(393197102)
        Dim queryMiddle As String = App.Lookup.StringTable.GetString(393197116)
        Dim queryPath As String = App.Lookup.LookupTables6.GetString(393197504)
        Dim queryEnd As String = Messages.StringTables.GetString(1577520861)

        Dim str As String

        str = queryStart & _
              ReportSettings.START_REVIEW_DATE & _
              separator & _
              queryMiddle & _
              ReportSettings.END_REVIEW_DATE & _
              separator & _
              queryPath & _
              PathBox.Text & _
              separator & _
              queryEnd

        Try
            cs.Open()
            Try
                cmd.Connection = cs
                cmd.CommandText = str
                da.SelectCommand = cmd
                da.Fill(dt)
            Catch E As MySql.Data.MySqlClient.MySqlException
                MsgBox("Couldn't Retrieve Bank Records - " & E.Message)
                Exit Sub
            End Try
        Catch eq As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show("Couldn't Retrieve Bank Records - " & eq.Message)
            Exit Sub
        Finally
            If cs.State <> ConnectionState.Closed Then
                cs.Close()
            End If
        End Try

        Me.ApplyDraftReportSettings()
        Me.DraftReport.Fields("FromAsOf").Text = "For the " & ReportSettings.DateTimePicker7_VALUE.Text & " ending " & ReportSettings.DateTimePicker8_VALUE.Text
        Me.DraftReport.DataSource.Recordset = dt


        For Each report As C1.Win.C1Report.C1Report In _reports
            If report.IsBusy Then
                MsgBox("Report " & report.ReportName & " is busy")
                Exit Sub
            End If
        Next

        Dim f As C1.Win.C1Report.C1Report = _reports(Me.ItemList2.SelectedIndex)

        If ReportSettings.SHOW_DISCONNECTED.Checked Then
            Me.PrintPreview.Document = f.Document
            Me.PrintPreview.PrintDocument.Print()
        End If

        f.RenderToFile(ReportSettings.SELECTED_PATH & "\" & Me.FilterBox.Text & ".pdf", 4)

    End Sub

End Class
End Namespace
