Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Export
''' <summary>
''' The letters library module of the main window (its first button). Written from
''' its children, LetterForm and ItemEditForm, which read and refill the shared members below.
''' </summary>
Public NotInheritable Class FirstMenuDialog

    ' Refilled by LetterForm.Loaddata; shown in LettersGrid.
    Public Shared LettersTable As New DataTable
    ' The rows of maxadmin.bkgletters; ItemEditForm.LetterLoad refills it after a save.
    Public Shared lettdt As New DataTable
    ' The letter name of the chosen row; ItemEditForm looks its template up by it.
    Public Shared svr As TextBox
    Public Shared lettgrid As DataGrid
    ' The chosen row, stored before ItemEditForm opens, which reselects it.
    Public Shared rowindex As Integer

    Public Sub New()
        InitializeComponent()
        AddHandler lettgrid.CurrentCellChanged, AddressOf lettgrid_CurrentCellChanged
    End Sub

    Private Sub FirstMenuDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter

        ' The same list ItemEditForm reloads after a save.
        lettdt.Clear()
        conn.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
                                "user id=" & LoginForm._lastUserBox.Text & "; " & _
                                "password=" & LoginForm._lastPasswordBox.Text & "; database=maxadmin; pooling=false"
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = "Select * From maxadmin.bkgletters order by maxadmin.bkgletters.id desc "
                adapter.SelectCommand = cmd
                adapter.Fill(lettdt)
            Catch myerror As MySqlException
                MsgBox("Error in Filling Data Grid" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error in Conneting the Database" & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        lettgrid.DataSource = lettdt
        LettersGrid.DataSource = LettersTable
        ShowChosenLetter()
    End Sub

    Private Sub lettgrid_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ShowChosenLetter()
    End Sub

    Private Sub ShowChosenLetter()
        rowindex = lettgrid.CurrentRowIndex
        If rowindex >= 0 And rowindex < lettdt.Rows.Count And lettdt.Columns.Contains("letttert_name") Then
            svr.Text = lettdt.Rows(rowindex)("letttert_name").ToString
        End If
    End Sub

    Private Sub TemplateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TemplateButton.Click
        rowindex = lettgrid.CurrentRowIndex
        Dim dialog As New ItemEditForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub LettersButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LettersButton.Click
        Dim dialog As New LetterForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub ReportsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReportsButton.Click
        Dim dialog As New ExportForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
    End Sub

    Private Sub CloseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseButton.Click
        Me.Hide()
    End Sub

End Class
End Namespace
