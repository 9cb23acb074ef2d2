Imports App.Controls
Imports App.Grids
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub LoadRecords(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetButton2.Click

        CurrentFilter = Lexicon.GetString(393196894)
        EditButton.Enabled = True
        Dim co As New MySql.Data.MySqlClient.MySqlConnection
        Dim sc As New MySql.Data.MySqlClient.MySqlCommand
        Dim sda As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim separator As String = Lexicon.GetString(393197510)
        Dim sql As String = LookupTables4.GetString(393197526)
        Dim middle As String = LookupTables2.GetText(393195911)
        Dim tail As String = Lexicon.GetString(393197516)

        sql = sql & EmployeeNumberBox.Text & separator & middle & TransTypeBox.Text & separator & tail

        co.ConnectionString = LookupTables2.GetText(393197313) & LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)


        Try
            co.Open()
            Try
                sc.Connection = co
                sc.CommandText = sql
                sda.SelectCommand = sc
                sda.Fill(ResultTable)

            Catch ex As MySql.Data.MySqlClient.MySqlException
                ' Give the user a little info on what went wrong.
                MsgBox(LookupTables6.GetString(393197401) & ex.Message)
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Give the user a little info on what went wrong.
            MessageBox.Show(StringTable.GetString(393197383) & ex.Message)
        Finally
            ' Close (disconnect) from the server.
            If co.State <> ConnectionState.Closed Then
                co.Close()

            End If

        End Try

        Call RefreshRowCount()

    End Sub

    Private Sub DeleteSelectedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click


        ' If the selected cell is part of the data, set the position of
        ' the data grid to that cell and delete the data.
        If Me.BindingContext(ResultTable).Count > 0 Then
            Dim cell As DataGridCell = Me.RecordsGrid.CurrentCell
            Dim rowNumber As Integer = cell.RowNumber


            ResultTable.Rows.Remove(ResultTable.DefaultView(rowNumber).Row)

        End If

        Me.RefreshRowCount()
        Exit Sub

    End Sub

    Private Sub OpenAddDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        ResultLabel = CountLabel

        CurrentFilter = StringTable.GetString(393196004)
        EditButton.Enabled = False
        Dim ul As New SearchForm()
        ul.ShowInTaskbar = False
        ul.ShowDialog()
        ul.Dispose()

    End Sub
    Private Sub OpenFilterDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles ApplyButton.Click

        FilterBox = FilterTextBox
        Dim ul As New OptionsForm2()
        ul.ShowInTaskbar = False
        ul.ShowDialog()
        ul.Dispose()

    End Sub

    Private Sub OpenCriteriaDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnAddToAR.Click

        ResultLabel = CountLabel

        Dim ul As New TaskSearchForm()
        ul.ShowInTaskbar = False
        ul.ShowDialog()

    End Sub

    Private Sub OpenManagerDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExitMenuItem.Click

        Dim ul As New ClientManagement.ManagerData()
        ul.ShowInTaskbar = False
        ul.ShowDialog()

    End Sub

    Private Sub OpenCompanyDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click

        Dim ul As New App.Grids.DataGridForm()
        ul.ShowInTaskbar = False
        ul.ShowDialog()

    End Sub
End Class
End Namespace
