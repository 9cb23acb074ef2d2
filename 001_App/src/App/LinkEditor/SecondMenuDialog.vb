Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.LinkEditor
''' <summary>
''' The status module of the main window (its second button). Written from its
''' children, StatusEditForm and StatusForm, which read the choices and refill the lists below.
''' </summary>
Public NotInheritable Class SecondMenuDialog

    ' jmo: claim statuses (list jmm, chosen key jmq); jmp: statuses (list jmn, chosen key jmr).
    Public Shared jmo As RadioButton
    Public Shared jmp As RadioButton
    Public Shared jmq As String
    Public Shared jmr As String
    Public Shared jmm As New DataTable
    Public Shared jmn As New DataTable
    ' RadioButton9: the voidmark list; RadioButton10: the calendar status names.
    Public Shared RadioButton9 As RadioButton
    Public Shared RadioButton10 As RadioButton
    Public Shared MySqlDataAdapter_STATUS_ALL As New DataTable
    Public Shared MySqlDataAdapter_STATUS_VOIDMARK As New DataTable

    Public Sub New()
        InitializeComponent()
        AddHandler jmo.CheckedChanged, AddressOf ShowLists
        AddHandler RadioButton9.CheckedChanged, AddressOf ShowLists
        AddHandler StatusGrid.CurrentCellChanged, AddressOf StatusGrid_CurrentCellChanged
    End Sub

    Private Sub SecondMenuDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The tables StatusForm updates. No database is named there: the login user's is used.
        FillTable(MySqlDataAdapter_STATUS_ALL, "select distinct statusname as ""STATUS"" from status")
        FillTable(MySqlDataAdapter_STATUS_VOIDMARK, "select distinct statusname as ""STATUS"" from voidmark")
        ShowLists(Nothing, Nothing)
    End Sub

    Private Sub FillTable(ByVal table As DataTable, ByVal sql As String)
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        table.Clear()
        conn.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";user id=" & Global.App.Controls.LoginForm._lastUserBox.Text & _
                                ";password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text & ";database=" & Global.App.Controls.LoginForm._lastUserBox.Text
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                adapter.SelectCommand = cmd
                adapter.Fill(table)
            Catch myerror As MySqlException
                MsgBox("Error : " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub ShowLists(ByVal sender As Object, ByVal e As System.EventArgs)
        If jmo.Checked Then
            StatusGrid.DataSource = jmm
        Else
            StatusGrid.DataSource = jmn
        End If
        If RadioButton9.Checked Then
            NamesGrid.DataSource = MySqlDataAdapter_STATUS_VOIDMARK
        Else
            NamesGrid.DataSource = MySqlDataAdapter_STATUS_ALL
        End If
    End Sub

    ' The chosen row's first column is the key StatusEditForm loads by.
    Private Sub StatusGrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim table As DataTable = CType(StatusGrid.DataSource, DataTable)
        Dim row As Integer = StatusGrid.CurrentRowIndex
        If row < 0 Or row >= table.Rows.Count Then Exit Sub
        If jmo.Checked Then
            jmq = table.Rows(row)(0).ToString
        Else
            jmr = table.Rows(row)(0).ToString
        End If
    End Sub

    Private Sub EditButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        StatusGrid_CurrentCellChanged(Nothing, Nothing)
        Dim dialog As New StatusEditForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub StatusButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusButton.Click
        Dim dialog As New StatusForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Hide()
    End Sub

End Class
End Namespace
