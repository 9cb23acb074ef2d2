Imports MySql.Data.MySqlClient
Imports C1.Win.C1Report
Imports App.Controls
Imports App.Lookup

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits Form

#Region "GrandTotals Report Event Handlers"

    Private Sub GenerateReport()
        Dim conn As New MySqlConnection  'Database Connection Object
        Dim cmd As New MySqlCommand 'Database Command Object
        Dim da As New MySqlDataAdapter 'Data Adapter Object

        Dim dt As New DataTable 'Datatable Objechct
        conn.ConnectionString = TextResourcesD.GetString(393197369) & App.Controls.LoginForm._lastServerBox.Text & TextResourcesH.GetString(393197368) & App.Controls.LoginForm._lastUserBox.Text & TextResourcesH.GetString(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & TextResourcesH.GetString(393197374)
        Dim s As String = TextResourcesD.GetString(393197450)
        Dim qs As String = TextResourcesF.GetString(393197113)
        Dim cds As String = TextResourcesB.GetString(393197511)
        Dim ds As String = StringTable.GetString(393197117)
        Dim QueryString As String = TextResourcesE.GetText(393197519) & ReportSettings.START_CUSTOMER & s & qs & ReportSettings.END_CUSTOMER & s & cds & PathBox.Text & s & ds
        Dim ACHQueryString As String = TextResourcesG.GetString(393197508) & ReportSettings.START_CUSTOMER & s & TextResourcesA.GetString(393197509) & ReportSettings.END_CUSTOMER & s & TextResourcesC.GetString(393197111) & PathBox.Text & s & TextResourcesD.GetString(393197511)

        Dim ds1 As String = TextResourcesB.GetString(393197510)
        Dim qs1 As String = StringTable.GetString(393197116)
        Dim cds1 As String = TextResourcesH.GetString(393197530)
        Dim ds11 As String = TextResourcesI.GetString(1577520862)
        Dim OCCountQuery As String = ds1 & ReportSettings.START_CUSTOMER & s & qs1 & ReportSettings.END_CUSTOMER & s & cds1 & PathBox.Text & s & ds11
        Dim ds2 As String = TextResourcesC.GetString(393197091)
        Dim qs2 As String = TextResourcesD.GetString(393197504)
        Dim cds2 As String = TextResourcesE.GetText(393197506)
        Dim ds21 As String = TextResourcesF.GetString(393197080)
        Dim subQuery1 As String = ds2 & ReportSettings.START_CUSTOMER & s & qs2 & ReportSettings.END_CUSTOMER & s & cds2 & PathBox.Text & s & ds21

        Dim ds3 As String = TextResourcesH.GetString(393197509)
        Dim qs3 As String = TextResourcesI.GetString(1577520954)
        Dim cds3 As String = TextResourcesG.GetString(393197542)
        Dim ds31 As String = TextResourcesA.GetString(393197114)
        Dim subQuery2 As String = ds3 & ReportSettings.START_CUSTOMER & s & qs3 & ReportSettings.END_CUSTOMER & s & cds3 & PathBox.Text & s & ds31

        Dim ds4 As String = TextResourcesE.GetText(393197505)
        Dim qs4 As String = TextResourcesF.GetString(393197113)
        Dim cds4 As String = TextResourcesB.GetString(393197511)
        Dim ds41 As String = StringTable.GetString(393197107)
        Dim subQuery3 As String = ds4 & ReportSettings.START_CUSTOMER & s & qs4 & ReportSettings.END_CUSTOMER & s & cds4 & PathBox.Text & s & ds41


        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = QueryString
                da.SelectCommand = cmd
                da.Fill(dt)

                ' now get the OCCount
                cmd.Connection = conn
                cmd.CommandText = ACHQueryString
                da.SelectCommand = cmd
                Dim OCCount As Integer = cmd.ExecuteScalar

                Dim Scalar1 As Double

                If OCCount > 0 Then
                    cmd.Connection = conn
                    cmd.CommandText = OCCountQuery
                    da.SelectCommand = cmd
                    Scalar1 = cmd.ExecuteScalar
                    Scalar1 = Scalar1 * -1

                    PreviewReport2.Fields(StringTable.GetString(393197106)).Calculated = True
                    PreviewReport2.Fields(TextResourcesH.GetString(393197529)).Text = Scalar1.ToString
                Else
                    PreviewReport2.Fields(TextResourcesC.GetString(393197090)).Calculated = True
                    PreviewReport2.Fields(TextResourcesD.GetString(393197510)).Text = TextResourcesD.GetString(393197102)

                End If

                Dim NumbePayments As Double

                cmd.Connection = conn
                cmd.CommandText = subQuery1
                da.SelectCommand = cmd
                Dim ACHCount As Integer = cmd.ExecuteScalar


                If ACHCount > 0 Then

                    cmd.Connection = conn
                    cmd.CommandText = subQuery2
                    da.SelectCommand = cmd
                    Dim ACHVal As Double = cmd.ExecuteScalar


                    PreviewReport2.Fields(TextResourcesG.GetString(393197534)).Calculated = True
                    PreviewReport2.Fields(TextResourcesA.GetString(393197113)).Text = ACHVal.ToString

                Else
                    PreviewReport2.Fields(TextResourcesF.GetString(393197116)).Calculated = True
                    PreviewReport2.Fields(TextResourcesB.GetString(393197509)).Text = TextResourcesB.GetString(393197100)

                End If

                If OCCount > 0 Or ACHCount > 0 Then
                    cmd.Connection = conn
                    cmd.CommandText = subQuery3
                    da.SelectCommand = cmd
                    NumbePayments = cmd.ExecuteScalar

                    PreviewReport2.Fields(TextResourcesC.GetString(393197089)).Calculated = True
                    PreviewReport2.Fields(TextResourcesD.GetString(393197101)).Text = CStr(NumbePayments / 100)
                Else
                    PreviewReport2.Fields(StringTable.GetString(393197105)).Calculated = True
                    PreviewReport2.Fields(TextResourcesH.GetString(393197541)).Text = TextResourcesH.GetString(393197528)

                End If



            Catch myerror As MySqlException
                MsgBox(TextResourcesC.GetString(393197385) & myerror.Message)
                Exit Sub
            End Try

        Catch myerror As MySqlException
            MessageBox.Show(TextResourcesA.GetString(393197418) & myerror.Message)
            Exit Sub

        Finally

            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If

        End Try

        ' now bind the db dataset to the report datasource
        Dim d As Date = Now()
        Dim today As Date = d.Date
        ' format the column and row splits on the grid
        ApplyPreviewReport2Settings()


        PreviewReport2.Fields(TextResourcesB.GetString(393197517)).Text = PathBox.Text
        PreviewReport2.Fields(StringTable.GetString(393197094)).Text = ReportSettings.DateTimePicker1_VALUE.Text & StringTable.GetString(393197112) & ReportSettings.DateTimePicker2_VALUE.Text


        PreviewReport2.DataSource.Recordset = dt



        ' loop throug and make sure prind dooment is not busy
        For Each r As C1Report In _reports
            If r.IsBusy Then
                MsgBox(TextResourcesF.GetString(393197506) & r.ReportName & TextResourcesA.GetString(393197519))
                Exit Sub
            End If
        Next
        ' select report
        Dim rpt As C1Report = CType(_reports(ItemList2.SelectedIndex), C1Report)

        If ReportSettings.SHOW_DISCONNECTED.Checked = True Then
            PrintPreview.Document = rpt.Document
            PrintPreview.PrintDocument.Print()

        End If

        rpt.RenderToFile(ReportSettings.SELECTED_PATH & TextResourcesC.GetString(393197078) & FilterBox.Text & TextResourcesG.GetString(393197115), FileFormatEnum.PDF)


    End Sub

#End Region


End Class
End Namespace
