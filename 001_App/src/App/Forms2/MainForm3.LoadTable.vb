' Reads a file's rows into a new DataTable through OLE DB, and reloads bound data when a refresh
' timer ticks. LoadTable uses the file's folder as the data source and the file's name in the
' query. Because the table is passed ByRef, the caller's reference is replaced by the newly filled
' table.
Imports System.IO

Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits Form

        Public Shared Function LoadTable(ByRef table As DataTable, ByVal filePath As String)
            '   ******************************************************************************************************
            '   * Get data from Access file
            '       Parameter:  table = DataTable parameter to retrieve data
            '                   filePath = Local access file path
            '       Returns:    Nothing
            '       Uses:       -
            '   ******************************************************************************************************
            table = New DataTable
            Dim adapter As New System.Data.OleDb.OleDbDataAdapter
            Dim connectionString As String = App.Lookup.LookupTables6.GetString(393196783)
            ' The connection string is a looked-up prefix, then the file's folder, then a
            ' looked-up suffix; for C:\data\x.csv the middle part is C:\data.
            connectionString = connectionString & System.IO.Path.GetDirectoryName(filePath) & App.Lookup.StringTable.GetString(393196758)
            Dim connection As System.Data.OleDb.OleDbConnection
            Try
                connection = New System.Data.OleDb.OleDbConnection
                connection.ConnectionString = connectionString
                connection.Open()
            Catch ex As Exception
                '' DO NOT REPORT
                Dim message As String = ex.Message
            End Try
            Try
                ' Only the file name, such as x.csv, fills the query's placeholder.
                Dim query As String = String.Format(App.Lookup.StringTable.GetString(393196757), System.IO.Path.GetFileName(filePath))
                adapter = New System.Data.OleDb.OleDbDataAdapter(query, connection)
                adapter.SelectCommand.ExecuteNonQuery()
                ' Any read error is passed on to the caller.
                adapter.Fill(table)
            Finally
                ' Both objects are disposed whether the query succeeds or throws.
                adapter.Dispose()
                connection.Dispose()
            End Try
        End Function

        Private Sub OnRefreshTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer2.Tick
            ' Stopping this timer first keeps it from ticking again while the data reloads.
            RefreshTimer2.Stop()
            LoadAndBindData()
            RefreshTimer.Start()
        End Sub

    End Class
End Namespace
