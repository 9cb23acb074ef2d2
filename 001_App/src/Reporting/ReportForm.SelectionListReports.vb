' Report loaders query MySQL for grouped counts, hand the result table to a report object's
' recordset, and then show a report from a collection in the shared PrintPreview control. Each
' loader follows the same path. An optional modal dialog supplies a filter value. The connection
' string is rebuilt from the login form's last server, user and password boxes. A DataTable is
' filled and bound, and the preview is skipped if any report in the collection is busy.
' DispatchReportSelection maps each SelectionList index to one loader.
Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report
Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts clients per state whose begin_active_date equals today, binds them to SourceReport,
    ''' then previews the ItemList-selected report.
    ''' </summary>
    Private Sub PreviewSelectedReport()
        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable
        ' The credentials are read fresh from the login form's text boxes on every call, so
        ' changes there affect the next report run; the default database is fixed to root.
        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"
        Dim dateEnd As String = "'"
        Dim yearPart As String = CStr(Date.Now.Year)
        Dim monthPart As String = CStr(Date.Now.Month)
        Dim dayPart As String = CStr(Date.Now.Day)
        Dim dateSep As String = "-"
        ' Parts are not zero-padded, so month 3 and day 5 produce text ending in -3-5 rather than
        ' -03-05, and the comparison depends on the server accepting that form.
        Dim todayText As String = yearPart & dateSep & monthPart & dateSep & dayPart
        Dim queryStart As String = "Select state,count(*) from client_main_info where begin_active_date = '"
        Dim queryEnd As String = " group by state"

        Dim sqlstring As String
        ' dateEnd is a single quote that closes the literal opened at the end of queryStart,
        ' giving text like ... begin_active_date = 'Y-3-5' group by state.
        sqlstring = queryStart & todayText & dateEnd & queryEnd

        ' The inner Try reports query failures and the outer one reports failures to open; in
        ' either case dtb21 stays empty and is still bound below.
        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            ' Runs after both success and failure, so the connection is released before any report
            ' work starts.
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        ' The recordset is assigned before the busy check, so it is replaced even when the preview
        ' is abandoned.
        Me.SourceReport.DataSource.Recordset = dtb21

        ' A single busy report anywhere in the collection stops the preview, even if it is not the
        ' selected one.
        For Each rrc1 As C1.Win.C1Report.C1Report In ReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        ' The report shown is chosen by ItemList's selection, independent of which recordset was
        ' just filled.
        Dim rpt31 As C1.Win.C1Report.C1Report = ReportCollection.Item(ItemList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Asks for a medicare flag, counts clients per state whose billing type maps to that flag, and
    ''' binds the result to PreviewReport.
    ''' </summary>
    Private Sub LoadCriteriaReport()
        Dim ddis As New DatabaseSelectForm
        ddis.ShowInTaskbar = False
        ' ShowDialog blocks until the dialog closes, so the combo box value read below is the one
        ' chosen there.
        ddis.ShowDialog()

        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable

        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"

        ' The comma join on billing_type = cml.no acts as an inner join, so clients without a
        ' matching lookup row are not counted.
        Dim st21 As String = "Select clm.state,clm.county_name,count(*)  " & _
" from client_main_info clm,client_medicare_lookup cml where clm.billing_type = cml.no and cml.medicare_flag = @medicareFlag group by clm.state"

        Dim sqlstring As String
        sqlstring = st21

        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                ' The flag is read through the DatabaseSelectForm class rather than the ddis
                ' instance just shown.
                sqlcmd21.Parameters.AddWithValue("@medicareFlag", DatabaseSelectForm.ChosenComboBox.Text)
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        ' Bound even when the query failed, giving the report an empty table in that case.
        Me.PreviewReport.DataSource.Recordset = dtb21

        For Each rrc1 As C1.Win.C1Report.C1Report In ReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        Dim rpt31 As C1.Win.C1Report.C1Report = ReportCollection.Item(ItemList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Asks for a field technician, counts that technician's clients per state and county, and
    ''' binds the counts to ExportReport.
    ''' </summary>
    Private Sub LoadItemRangeReport()
        Dim ddis As New DateRangeForm
        ddis.ShowInTaskbar = False
        ddis.ShowDialog()

        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable

        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"

        Dim st21 As String = "Select county,state,count(*)  " & _
" from client_main_info where client_field_tech=@fieldTech group by state,county_name"

        Dim sqlstring As String
        sqlstring = st21

        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                ' The value comes from DateRangeForm.SharedClientBox on the class, not from ddis.
                sqlcmd21.Parameters.AddWithValue("@fieldTech", DateRangeForm.SharedClientBox.Text)
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        Me.ExportReport.DataSource.Recordset = dtb21

        For Each rrc1 As C1.Win.C1Report.C1Report In ReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        Dim rpt31 As C1.Win.C1Report.C1Report = ReportCollection.Item(ItemList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Builds withdrawal aging counts for accounts whose begin_active_date lies in a range taken
    ''' from PortfolioForm, and binds them to PrintReport.
    ''' </summary>
    Private Sub LoadDateRangeReport()
        Dim ddis As New PortfolioForm
        ddis.ShowInTaskbar = False
        ddis.ShowDialog()

        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable

        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"

        ' Current counts rows with an empty withdrawn value; the day buckets count only non-empty
        ' values older than the interval, so they overlap. A row withdrawn 200 days ago is counted
        ' in '90' and '180', not in '270' or '365', and also in '365+', which counts non-empty
        ' values later than 365 days ago.
        Dim st21 As String = "Select " & _
"sum(if(withdrawn = '',1,0)) as Current,  " & _
"sum(if(withdrawn < date_sub(now(),interval 90 day),if(withdrawn = '',0,1),0)) as '90',  " & _
"sum(if(withdrawn < date_sub(now(),interval 180 day),if(withdrawn = '',0,1),0)) as '180',  " & _
"sum(if(withdrawn < date_sub(now(),interval 270 day),if(withdrawn = '',0,1),0)) as '270',  " & _
"sum(if(withdrawn < date_sub(now(),interval 365 day),if(withdrawn = '',0,1),0)) as '365',  " & _
"sum(if(withdrawn > date_sub(now(),interval 365 day),if(withdrawn = '',0,1),0)) as '365+' " & _
"from maxCollections.account_uniq_info auinf where begin_active_date >= @startDate and begin_active_date <= @endDate "

        Dim sqlstring As String
        sqlstring = st21

        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                ' Both bounds are inclusive; the start comes from SelectedPortfolio and the end
                ' from SelectedClient.
                sqlcmd21.Parameters.AddWithValue("@startDate", PortfolioForm.SelectedPortfolio.Text)
                sqlcmd21.Parameters.AddWithValue("@endDate", PortfolioForm.SelectedClient.Text)
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        Me.PrintReport.DataSource.Recordset = dtb21

        For Each rrc1 As C1.Win.C1Report.C1Report In ReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        Dim rpt31 As C1.Win.C1Report.C1Report = ReportCollection.Item(ItemList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Needs no dialog: counts clients per state whose assigned_rep is the literal All and binds
    ''' them to ReportView.
    ''' </summary>
    Private Sub LoadPlainReport()
        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable
        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"
        Dim st21 As String = "Select state,count(*) from client_main_info where assigned_rep='All' group by state"

        Dim sqlstring As String
        sqlstring = st21

        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        Me.ReportView.DataSource.Recordset = dtb21

        For Each rrc1 As C1.Win.C1Report.C1Report In ReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        Dim rpt31 As C1.Win.C1Report.C1Report = ReportCollection.Item(ItemList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    ''' <summary>
    ''' Runs each time the SelectionList index changes; each index from 0 to 10 calls one routine,
    ''' and an index outside that range, such as -1 when nothing is selected, calls none.
    ''' </summary>
    Private Sub DispatchReportSelection(ByVal sender As Object, ByVal e As System.EventArgs) Handles SelectionList.SelectedIndexChanged
        If Me.SelectionList.SelectedIndex = 0 Then
            PreviewDetailReport()
        End If
        If Me.SelectionList.SelectedIndex = 1 Then
            RunCustomerReport()
        End If
        If Me.SelectionList.SelectedIndex = 2 Then
            RunRangeReport()
        End If
        If Me.SelectionList.SelectedIndex = 3 Then
            RunTotalsReport()
        End If
        If Me.SelectionList.SelectedIndex = 4 Then
            RunSummaryReport()
        End If
        If Me.SelectionList.SelectedIndex = 5 Then
            RunDetailReport()
        End If
        If Me.SelectionList.SelectedIndex = 6 Then
            PreviewTotalsReport()
        End If
        If Me.SelectionList.SelectedIndex = 7 Then
            PreviewItemReport()
        End If
        If Me.SelectionList.SelectedIndex = 8 Then
            ' CurrentReportName is set before the loader runs, so the title is in place while that
            ' routine works.
            CurrentReportName = "Customers who are not assigned"
            LoadDailySummaryReport()
        End If
        If Me.SelectionList.SelectedIndex = 9 Then
            CurrentReportName = "Customers who are not assigned and suspended"
            PreviewPrimaryReport()
        End If
        If Me.SelectionList.SelectedIndex = 10 Then
            PreviewFilteredReport()
        End If
    End Sub

    ''' <summary>
    ''' Reached from index 8: asks for a representative, counts that rep's clients per state, fills
    ''' the MiscStatusOpen header fields, and previews from AlternateReportCollection.
    ''' </summary>
    Private Sub LoadDailySummaryReport()
        Dim ddis As New FormValues
        ddis.ShowInTaskbar = False
        ddis.ShowDialog()

        Dim sqlconnec21 As New MySqlConnection
        Dim sqlcmd21 As New MySqlCommand
        Dim sqlda21 As New MySqlDataAdapter
        Dim dtb21 As New DataTable

        sqlconnec21.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=root"
        ' Grouping is by state only, so assigned_rep and reg are returned alongside each state's
        ' count.
        Dim st21 As String = "Select assigned_rep,reg,state,count(*)  " & _
"from maxCollections.client_main_info cmf where cmf.assigned_rep=@assignedRep group by state"

        Dim sqlstring As String
        sqlstring = st21

        Try
            sqlconnec21.Open()
            Try
                sqlcmd21.Connection = sqlconnec21
                sqlcmd21.CommandText = sqlstring
                ' The same FormValues.CLIENTNAME value filters the query and fills the
                ' SupervisorName field below.
                sqlcmd21.Parameters.AddWithValue("@assignedRep", FormValues.CLIENTNAME)
                sqlda21.SelectCommand = sqlcmd21
                sqlda21.Fill(dtb21)
            Catch myerror As MySqlException
                MsgBox("Error: " & myerror.Message) 'Msgbox the error description.
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to database: " & myerror.Message)
        Finally
            If sqlconnec21.State <> ConnectionState.Closed Then sqlconnec21.Close()
        End Try

        Dim clrn As Date
        clrn = Now.Date

        Dim skrn As Date
        ' Formatting to the short date string and parsing it back leaves a date with no time part;
        ' CStr then renders it in the current culture's format.
        skrn = CDate(clrn.ToShortDateString())
        ' Called before the field texts are set, so the assignments below are the last to change
        ' SupervisorName and reportRunDate.
        ApplyMiscStatusOpenFields()
        MiscStatusOpen.Fields("SupervisorName").Text = FormValues.CLIENTNAME
        MiscStatusOpen.Fields("reportRunDate").Text = CStr(skrn)
        MiscStatusOpen.DataSource.Recordset = dtb21

        ' This routine checks and selects from AlternateReportCollection, not ReportCollection.
        For Each rrc1 As C1.Win.C1Report.C1Report In AlternateReportCollection
            If rrc1.IsBusy Then
                MsgBox("Report " & rrc1.ReportName & " is busy !", MsgBoxStyle.OkOnly)
                Exit Sub
            End If
        Next
        ' Indexed by SelectionList rather than ItemList, so via the dispatcher this is always item
        ' 8 of AlternateReportCollection.
        Dim rpt31 As C1.Win.C1Report.C1Report = AlternateReportCollection.Item(Me.SelectionList.SelectedIndex)

        Me.Cursor = Cursors.WaitCursor
        PrintPreview.Document = rpt31.Document
        Me.Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub

End Class
End Namespace
