Option Explicit On

Imports MySql.Data.MySqlClient
Imports App.Controls
Imports ResourceStrings
Imports MessageStrings

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form
#Region "Methods"
    Private Sub PreviewSalesReport()
        Dim frmDates As New FormValues
        frmDates.ShowInTaskbar = False
        frmDates.ShowDialog()

        Dim cnFiscal As New MySqlConnection
        Dim cmdFiscal As New MySqlCommand
        Dim adpFiscal As New MySqlDataAdapter
        Dim dtbFiscal As New DataTable

        cnFiscal.ConnectionString = LookupTables.GetString(393197360) + App.Controls.LoginForm._lastServerBox.Text + LookupTables3.GetString(393197366) + App.Controls.LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        Dim strSelect As String
        strSelect = LookupTables.GetString(393197329)
        Dim strSelFiscal As String = LookupTables7.GetString(393197102) + LookupTables4.GetString(393197505) + FormValues.REPORTTYPE + strSelect
        Try
            cnFiscal.Open()
            Try
                cmdFiscal.Connection = cnFiscal
                cmdFiscal.CommandText = strSelFiscal
                adpFiscal.SelectCommand = cmdFiscal
                adpFiscal.Fill(dtbFiscal)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables4.GetString(393197355) & ex.Message)
            End Try

        Catch exconn As MySqlException
            MessageBox.Show(LookupTables7.GetString(393197361) & exconn.Message)
        Finally
            If cnFiscal.State <> ConnectionState.Closed Then
                cnFiscal.Close()
            End If
        End Try

        Dim Fiscal As Date = Now.Date
        ApplySignatureReportFields()
        SignatureReport.Fields(StringTable.GetString(393197509)).Text = FormValues.REPORTTYPE
        SignatureReport.Fields(LookupTables5.GetString(393197528)).Text = Now.Date.ToShortDateString
        SignatureReport.DataSource.Recordset = dtbFiscal

        For Each rpt As C1.Win.C1Report.C1Report In _reports
            If rpt.IsBusy Then
                MsgBox(LookupTables4.GetString(393197524) & rpt.ReportName & MessageStrings.StringTables.GetString(1577520959))
                Return
            End If
        Next

        Dim r As C1.Win.C1Report.C1Report
        r = _reports(ItemList2.SelectedIndex)

        Cursor = Cursors.WaitCursor

        PrintPreview.Document = r.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
    Private Sub PreviewStockReport()
        Dim frmDates As New FormValues
        frmDates.ShowInTaskbar = False
        frmDates.ShowDialog()

        Dim cnFiscal As New MySqlConnection
        Dim cmdFiscal As New MySqlCommand
        Dim adpFiscal As New MySqlDataAdapter
        Dim dtbFiscal As New DataTable

        cnFiscal.ConnectionString = LookupTables2.GetText(393197313) + App.Controls.LoginForm._lastServerBox.Text + StringTables.GetString(1577521130) + App.Controls.LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        Dim strSelect As String
        strSelect = LookupTables2.GetText(393197436)
        Dim strFrom As String = Lexicon.GetString(393197118)
        Dim strWhereYear As String = LookupTables3.GetString(393197504)
        Dim strWherePeriod As String = StringTable.GetString(393197118)
        Dim strYearTo As String = LookupTables6.GetString(393197542)
        Dim strSelFiscal As String = strFrom + FormValues.DATEFROM + strSelect + strWhereYear + FormValues.DATETO + strSelect + strWherePeriod + FormValues.REPORTTYPE + strSelect + strYearTo
        Try
            cnFiscal.Open()
            Try
                cmdFiscal.Connection = cnFiscal
                cmdFiscal.CommandText = strSelFiscal
                adpFiscal.SelectCommand = cmdFiscal
                adpFiscal.Fill(dtbFiscal)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables6.GetString(393197401) & ex.Message)
            End Try
        Catch exconn As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & exconn.Message)
        Finally
            If cnFiscal.State <> ConnectionState.Closed Then
                cnFiscal.Close()
            End If
        End Try
        Dim Fiscal As Date = Now.Date
        ApplyDraftReportFields()
        DraftReport.Fields(LookupTables7.GetString(393197101)).Text = LookupTables7.GetString(393197100) & FormValues.PICK1.Text & StringTable.GetString(393197112) & FormValues.PICK2.Text
        DraftReport.DataSource.Recordset = dtbFiscal

        For Each rpt As C1.Win.C1Report.C1Report In _reports
            If rpt.IsBusy Then
                MsgBox(LookupTables6.GetString(393197548) & rpt.ReportName & LookupTables2.GetText(393197512))
                Return
            End If
        Next

        Dim r As C1.Win.C1Report.C1Report
        r = _reports(ItemList2.SelectedIndex)

        Cursor = Cursors.WaitCursor

        PrintPreview.Document = r.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    Private Sub PreviewOrdersReport()
        Dim frmDates As New FormValues
        frmDates.ShowInTaskbar = False
        frmDates.ShowDialog()

        Dim cnFiscal As New MySqlConnection
        Dim cmdFiscal As New MySqlCommand
        Dim adpFiscal As New MySqlDataAdapter
        Dim dtbFiscal As New DataTable

        cnFiscal.ConnectionString = StringTable.GetString(393197409) + App.Controls.LoginForm._lastServerBox.Text + LookupTables7.GetString(393197499) + App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)
        Dim strSelect As String
        strSelect = StringTable.GetString(393197427)
        Dim strFrom As String = LookupTables6.GetString(393197538)
        Dim strWhereYear As String = StringTables.GetString(1577520954)
        Dim strWherePeriod As String = LookupTables5.GetString(393197542)
        Dim strYearTo As String = LookupTables.GetString(393197508)
        Dim strSelFiscal As String = strFrom + FormValues.DATEFROM + strSelect + strWhereYear + FormValues.DATETO + strSelect + strWherePeriod + FormValues.REPORTTYPE + strSelect + strYearTo
        Try
            cnFiscal.Open()
            Try
                cmdFiscal.Connection = cnFiscal
                cmdFiscal.CommandText = strSelFiscal
                adpFiscal.SelectCommand = cmdFiscal
                adpFiscal.Fill(dtbFiscal)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables.GetString(393197439) & ex.Message)
            End Try

        Catch exconn As MySqlException
            MessageBox.Show(LookupTables5.GetString(393197437) & exconn.Message)
        Finally
            If cnFiscal.State <> ConnectionState.Closed Then
                cnFiscal.Close()
            End If
        End Try
        Dim Fiscal As Date = Now.Date
        ApplyExportReport2Fields()
        ExportReport2.Fields(Lexicon.GetString(393197507)).Text = FormValues.REPORTTYPE
        ExportReport2.Fields(LookupTables6.GetString(393197541)).Text = FormValues.PICK1.Text & LookupTables6.GetString(393197537) & FormValues.PICK2.Text
        ExportReport2.DataSource.Recordset = dtbFiscal

        For Each rpt As C1.Win.C1Report.C1Report In _reports
            If rpt.IsBusy Then
                MsgBox(StringTables.GetString(1577520952) & rpt.ReportName & Lexicon.GetString(393197504))
                Return
            End If
        Next

        Dim r As C1.Win.C1Report.C1Report
        r = _reports(ItemList2.SelectedIndex)

        Cursor = Cursors.WaitCursor

        PrintPreview.Document = r.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
    Private Sub PreviewCustomersReport()
        Dim frmDates As New FormValues
        frmDates.ShowInTaskbar = False
        frmDates.ShowDialog()

        Dim cnFiscal As New MySqlConnection
        Dim cmdFiscal As New MySqlCommand
        Dim adpFiscal As New MySqlDataAdapter
        Dim dtbFiscal As New DataTable

        cnFiscal.ConnectionString = LookupTables5.GetString(393197375) + App.Controls.LoginForm._lastServerBox.Text + Lexicon.GetString(393197369) + App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        Dim strSelect As String
        strSelect = LookupTables5.GetString(393197369)
        Dim strFrom As String = LookupTables.GetString(393197511)
        Dim strWhereYear As String = LookupTables7.GetString(393197098)
        Dim strWherePeriod As String = LookupTables4.GetString(393197505)
        Dim strYearTo As String = LookupTables2.GetText(393197507)
        Dim strSelFiscal As String = strFrom + FormValues.DATEFROM + strSelect + strWhereYear + FormValues.DATETO + strSelect + strWherePeriod + FormValues.REPORTTYPE + strSelect + strYearTo
        Try
            cnFiscal.Open()
            Try
                cmdFiscal.Connection = cnFiscal
                cmdFiscal.CommandText = strSelFiscal
                adpFiscal.SelectCommand = cmdFiscal
                adpFiscal.Fill(dtbFiscal)
            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables2.GetText(393197373) & ex.Message)
            End Try

        Catch exconn As MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & exconn.Message)
        Finally
            If cnFiscal.State <> ConnectionState.Closed Then
                cnFiscal.Close()
            End If
        End Try
        Dim Fiscal As Date = Now.Date
        ApplyPrintReport2Fields()
        PrintReport2.Fields(LookupTables6.GetString(393197540)).Text = FormValues.REPORTTYPE
        PrintReport2.Fields(LookupTables.GetString(393197115)).Text = FormValues.PICK1.Text & LookupTables.GetString(393197510) & FormValues.PICK2.Text
        PrintReport2.DataSource.Recordset = dtbFiscal

        For Each rpt As C1.Win.C1Report.C1Report In _reports
            If rpt.IsBusy Then
                MsgBox(LookupTables7.GetString(393197108) & rpt.ReportName & LookupTables6.GetString(393197550))
                Return
            End If
        Next

        Dim r As C1.Win.C1Report.C1Report
        r = _reports(ItemList2.SelectedIndex)

        Cursor = Cursors.WaitCursor

        PrintPreview.Document = r.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False

    End Sub
    Private Sub PreviewMarginReport()
        Dim frmDates As New FormValues
        frmDates.ShowInTaskbar = False
        frmDates.ShowDialog()

        Dim cnBalance As New MySqlConnection
        Dim cmdBalance As New MySqlCommand
        Dim adpBalance As New MySqlDataAdapter
        Dim dtbBalance As New DataTable

        cnBalance.ConnectionString = LookupTables4.GetString(393197369) + App.Controls.LoginForm._lastServerBox.Text + LookupTables6.GetString(393197368) + App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Dim strSelect As String
        strSelect = LookupTables4.GetString(393197450)
        Dim strFrom As String = LookupTables2.GetText(393197519)
        Dim strWhereYear As String = Lexicon.GetString(393197113)
        Dim strWherePeriod As String = LookupTables3.GetString(393197511)
        Dim strYearTo As String = StringTable.GetString(393197117)
        Dim strSelBalance As String = strFrom + FormValues.DATEFROM + strSelect + strWhereYear + FormValues.DATETO + strSelect + strWherePeriod + FormValues.REPORTTYPE + strSelect + strYearTo
        Dim strSelect1 As String = LookupTables7.GetString(393197091)
        Dim strWhereYear1 As String = LookupTables4.GetString(393197504)
        Dim strWherePeriod1 As String = LookupTables2.GetText(393197506)
        Dim strYearTo1 As String = Lexicon.GetString(393197117)
        Dim strSelBalance1 As String = strSelect1 & FormValues.DATEFROM & strSelect & strWhereYear1 & FormValues.DATETO & strSelect & strWherePeriod1 & FormValues.REPORTTYPE & strSelect & strYearTo1
        Dim strSelect2 As String = LookupTables5.GetString(393197535)
        Dim strWhereYear2 As String = LookupTables.GetString(393197509)
        Dim strWherePeriod2 As String = LookupTables7.GetString(393197111)
        Dim strYearTo2 As String = LookupTables4.GetString(393197511)
        Dim strSelBalance2 As String = strSelect2 & FormValues.DATEFROM & strSelect & strWhereYear2 & FormValues.DATETO & strSelect & strWherePeriod2 & FormValues.REPORTTYPE & strSelect & strYearTo2
        Dim strSelect3 As String = LookupTables6.GetString(393197531)
        Dim strWhereYear3 As String = StringTables.GetString(1577520954)
        Dim strWherePeriod3 As String = LookupTables5.GetString(393197542)
        Dim strYearTo3 As String = LookupTables.GetString(393197114)
        Dim strSelBalance3 As String = strSelect3 + FormValues.DATEFROM + strSelect + strWhereYear3 + FormValues.DATETO + strSelect + strWherePeriod3 + FormValues.REPORTTYPE + strSelect + strYearTo3
        Dim strSelect4 As String = LookupTables3.GetString(393197510)
        Dim strWhereYear4 As String = StringTable.GetString(393197116)
        Dim strWherePeriod4 As String = LookupTables6.GetString(393197530)
        Dim strYearTo4 As String = StringTables.GetString(1577520935)
        Dim strSelBalance4 As String = strSelect4 + FormValues.DATEFROM + strSelect + strWhereYear4 + FormValues.DATETO + strSelect + strWherePeriod4 + FormValues.REPORTTYPE + strSelect + strYearTo4
        Dim strSelect5 As String = LookupTables2.GetText(393197505)
        Dim strWhereYear5 As String = Lexicon.GetString(393197113)
        Dim strWherePeriod5 As String = LookupTables3.GetString(393197511)
        Dim strYearTo5 As String = StringTable.GetString(393197107)
        Dim strSelBalance5 As String = strSelect5 + FormValues.DATEFROM + strSelect + strWhereYear5 + FormValues.DATETO + strSelect + strWherePeriod5 + FormValues.REPORTTYPE + strSelect + strYearTo5
        Try
            cnBalance.Open()
            Try
                cmdBalance.Connection = cnBalance
                cmdBalance.CommandText = strSelBalance
                adpBalance.SelectCommand = cmdBalance
                adpBalance.Fill(dtbBalance)
                Dim Exist As Integer
                Dim result1 As Double
                Dim Exist1 As Integer
                Dim result2 As Double
                Dim result4 As Decimal
                cmdBalance.Connection = cnBalance
                cmdBalance.CommandText = strSelBalance1
                adpBalance.SelectCommand = cmdBalance
                Exist = cmdBalance.ExecuteScalar
                If Exist > 0 Then
                    cmdBalance.Connection = cnBalance
                    cmdBalance.CommandText = strSelBalance2
                    adpBalance.SelectCommand = cmdBalance
                    result1 = cmdBalance.ExecuteScalar
                    result1 *= -1
                    PreviewReport2.Fields(LookupTables7.GetString(393197090)).Calculated = True
                    PreviewReport2.Fields(LookupTables4.GetString(393197510)).Text = result1.ToString
                Else
                    PreviewReport2.Fields(StringTable.GetString(393197106)).Calculated = True
                    PreviewReport2.Fields(LookupTables6.GetString(393197529)).Text = LookupTables6.GetString(393197528)
                End If
                cmdBalance.Connection = cnBalance
                cmdBalance.CommandText = strSelBalance3
                adpBalance.SelectCommand = cmdBalance
                Exist1 = cmdBalance.ExecuteScalar
                If Exist1 > 0 Then
                    cmdBalance.Connection = cnBalance
                    cmdBalance.CommandText = strSelBalance4
                    adpBalance.SelectCommand = cmdBalance
                    result2 = cmdBalance.ExecuteScalar
                    PreviewReport2.Fields(Lexicon.GetString(393197116)).Calculated = True
                    PreviewReport2.Fields(LookupTables3.GetString(393197509)).Text = result2.ToString
                Else
                    PreviewReport2.Fields(LookupTables5.GetString(393197534)).Calculated = True
                    PreviewReport2.Fields(LookupTables.GetString(393197113)).Text = LookupTables.GetString(393197112)
                End If
                If Exist > 0 Or Exist1 > 0 Then
                    cmdBalance.Connection = cnBalance
                    cmdBalance.CommandText = strSelBalance5
                    adpBalance.SelectCommand = cmdBalance
                    result4 = cmdBalance.ExecuteScalar
                    PreviewReport2.Fields(StringTable.GetString(393197105)).Calculated = True
                    PreviewReport2.Fields(LookupTables6.GetString(393197541)).Text = (result4 / 100)
                Else
                    PreviewReport2.Fields(LookupTables.GetString(393197119)).Calculated = True
                    PreviewReport2.Fields(LookupTables7.GetString(393197089)).Text = LookupTables7.GetString(393197088)
                End If

            Catch ex As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables3.GetString(393197363) & ex.Message)
            End Try

        Catch exconn As MySqlException
            MessageBox.Show(Lexicon.GetString(393197362) & exconn.Message)
        Finally
            If cnBalance.State <> ConnectionState.Closed Then
                cnBalance.Close()
            End If
        End Try

        Dim Fiscal As Date = Now.Date
        ApplyPreviewReport2Fields()

        PreviewReport2.Fields(LookupTables5.GetString(393197533)).Text = FormValues.REPORTTYPE
        PreviewReport2.Fields(LookupTables4.GetString(393197509)).Text = FormValues.PICK1.Text & LookupTables4.GetString(393197399) & FormValues.PICK2.Text
        PreviewReport2.DataSource.Recordset = dtbBalance
        For Each rpt As C1.Win.C1Report.C1Report In _reports
            If rpt.IsBusy Then
                MsgBox(LookupTables2.GetText(393197515) & rpt.ReportName & LookupTables5.GetString(393197539))
                Return
            End If
        Next

        Dim r As C1.Win.C1Report.C1Report
        r = _reports(ItemList2.SelectedIndex)

        Cursor = Cursors.WaitCursor

        PrintPreview.Document = r.Document
        Cursor = Cursors.Default
        StatusLabel2.Visible = False
    End Sub
#End Region
End Class
End Namespace
