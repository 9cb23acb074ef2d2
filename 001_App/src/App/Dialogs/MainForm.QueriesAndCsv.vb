Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits Form

    Private Sub LoadQueryOne()
        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDataAdapter As New MySqlDataAdapter
        Dim strCondition As String
        Dim strSQL As String
        Dim strDisableCustomers As String
        ResultTable3.Clear()
        strCondition = LookupTables3.GetString(393197399)
        strSQL = LookupTables2.GetText(393195968)
        strDisableCustomers = Lexicon.GetString(393195530)
        strSQL = strSQL & SortCombo.Text & strCondition & strDisableCustomers
        objConnection.ConnectionString = LookupTables6.GetString(393197373) & _
        LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & _
        LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & _
        LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)
        Try
            objConnection.Open()
            Try
                objCommand.Connection = objConnection
                objCommand.CommandText = strSQL
                objDataAdapter.SelectCommand = objCommand
                objDataAdapter.Fill(ResultTable3)
            Catch myerror As MySqlException
                MsgBox(LookupTables7.GetString(393197385) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables.GetString(393197418) & myerror.Message)
        Finally
            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If
        End Try
        UpdateRecordCount2()
    End Sub

    Private Sub LoadQueryTwo()

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDataAdapter As New MySqlDataAdapter
        Dim strCondition As String
        Dim strSQL As String
        Dim strDisableCustomers As String
        ResultTable3.Clear()
        strCondition = StringTables.GetString(1577521026)
        strSQL = StringTable.GetString(393195583)
        strDisableCustomers = LookupTables6.GetString(393196005)
        strSQL = strSQL & FilterCombo.Text & strCondition & strDisableCustomers
        objConnection.ConnectionString = LookupTables.GetString(393197360) & _
        LoginForm._lastServerBox.Text & LookupTables3.GetString(393197366) & _
        LoginForm._lastUserBox.Text & LookupTables3.GetString(393197365) & _
        LoginForm._lastPasswordBox.Text & LookupTables3.GetString(393197364)
        Try
            objConnection.Open()
            Try
                objCommand.Connection = objConnection
                objCommand.CommandText = strSQL
                objDataAdapter.SelectCommand = objCommand
                objDataAdapter.Fill(ResultTable3)
            Catch myerror As MySqlException
                MsgBox(Lexicon.GetString(393197370) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(LookupTables2.GetText(393197375) & myerror.Message)
        Finally
            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If
        End Try
        UpdateRecordCount2()
    End Sub

    Private Sub LoadQueryThree()

        Dim objConnection As New MySqlConnection
        Dim objCommand As New MySqlCommand
        Dim objDataAdapter As New MySqlDataAdapter
        Dim strSQL As String
        ResultTable3.Clear()
        strSQL = LookupTables5.GetString(393195579)
        objConnection.ConnectionString = LookupTables2.GetText(393197313) & _
        LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & _
        LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & _
        LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        Try
            objConnection.Open()
            Try
                objCommand.Connection = objConnection
                objCommand.CommandText = strSQL
                objDataAdapter.SelectCommand = objCommand
                objDataAdapter.Fill(ResultTable3)
            Catch myerror As MySqlException
                MsgBox(LookupTables6.GetString(393197401) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & myerror.Message)
        Finally
            If objConnection.State <> ConnectionState.Closed Then
                objConnection.Close()
            End If
        End Try
        UpdateRecordCount2()

    End Sub

    Public Sub UpdateRecordCount2()
        RecordCountLabel.Text = Me.BindingContext(ResultTable3).Count.ToString & LookupTables3.GetString(393195964)
    End Sub

    Private Sub DeleteCurrentRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rowCount As Integer = Me.BindingContext(ResultTable3).Count
        If rowCount > 0 Then
            Dim currentCell As Windows.Forms.DataGridCell
            Dim rowNumber As Integer
            currentCell = ResultsGrid.CurrentCell
            rowNumber = currentCell.RowNumber
            ResultTable3.Rows.Remove(ResultTable3.DefaultView(rowNumber).Row)
        End If
        UpdateRecordCount2()
    End Sub

    Private Sub OpenEditor(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click

        If Me.BindingContext(ResultTable3).Count >= 1 Then
            ExportPathBox = ExportTypeBox
            Dim new_viewbatch As New ChoiceForm
            new_viewbatch.ShowInTaskbar = False
            new_viewbatch.ShowDialog()
        Else
            MessageBox.Show(LookupTables6.GetString(393196004), LookupTables4.GetString(393197190), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub HandleOpenClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CancelButton2.Click
        If ExportTypeBox.Text = LookupTables4.GetString(393195592) Then
            ExportFileDialog.Filter = LookupTables7.GetString(393197161)
            If ExportFileDialog.ShowDialog = DialogResult.OK And ExportFileDialog.FileName.Trim <> LookupTables7.GetString(393197369) Then
                Me.Cursor = Cursors.WaitCursor
                ExportTypeBox.Clear()
                CsvExportTimer.Start()
            Else
                ExportTypeBox.Clear()
            End If
        End If
        If ExportTypeBox.Text = LookupTables.GetString(393195981) Then
            ExportFileDialog.Filter = LookupTables5.GetString(393196023)
            If ExportFileDialog.ShowDialog = DialogResult.OK And ExportFileDialog.FileName.Trim <> LookupTables5.GetString(393197341) Then
                Me.Cursor = Cursors.WaitCursor
                ExportTypeBox.Clear()
                ExcelExportTimer.Start()
            Else
                ExportTypeBox.Clear()
            End If
        End If
    End Sub

    Private Sub CsvExportTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CsvExportTimer.Tick
        CsvExportTimer.Stop()
        ExportToFileAndNotify()
    End Sub

    Private _csvExportOk As Boolean

    Private Sub ExportToFileAndNotify()
        ExportCsv(ExportFileDialog.FileName, ResultTable3, -1)
        Me.Cursor = Cursors.Default
        If _csvExportOk Then MessageBox.Show(LookupTables6.GetString(393195995), LookupTables4.GetString(393195599), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Public Sub ExportCsv(ByVal fileName As String, ByVal table As DataTable, Optional ByVal skipColumn As Integer = -1)
        Dim strVal As String = StringTables.GetString(1577521140)
        Dim writer As System.IO.StreamWriter = Nothing
        _csvExportOk = False
        Try
            writer = New System.IO.StreamWriter(fileName, False)
            For Each column As DataColumn In table.Columns
                If column.Ordinal = skipColumn - 1 Then Continue For
                writer.Write(strVal)
                writer.Write(column.ColumnName)
                strVal = StringTable.GetString(393196848)
            Next
            writer.WriteLine()
        Catch ex As Exception
            MessageBox.Show(LookupTables5.GetString(393195578) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
            CloseWriterQuietly(writer)
            Return
        End Try
        For Each row As DataRow In table.Rows

            Dim columnIndex As Integer = 0
            strVal = LookupTables6.GetString(393197354)
            Try

                For Each item As Object In row.ItemArray
                    columnIndex += 1
                    If columnIndex = skipColumn Then Continue For
                    writer.Write(strVal)
                    If TypeOf item Is String Then
                        writer.Write(""""c)
                        writer.Write(CStr(item).Replace("""", """"""))
                        writer.Write(""""c)
                    Else
                        writer.Write(item)
                    End If
                    strVal = LookupTables4.GetString(393197173)
                Next
                writer.WriteLine()
            Catch ex As Exception
                MessageBox.Show(LookupTables5.GetString(393195577) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
                CloseWriterQuietly(writer)
                Return
            End Try
        Next
        Try
            writer.Close()
            _csvExportOk = True
        Catch ex As Exception
            MessageBox.Show(LookupTables3.GetString(393195862) & ex.Message, "0", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Shared Sub CloseWriterQuietly(ByVal writer As System.IO.StreamWriter)
        If writer Is Nothing Then Return
        Try
            writer.Close()
        Catch
        End Try
    End Sub

    Private Sub OnImportTimerTick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcelExportTimer.Tick
        ExcelExportTimer.Stop()
        ExportToExcel3()
    End Sub

End Class
End Namespace
