#Region " Imports "

Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

#End Region

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

#End Region

#Region " BuildCData "
    Private Sub LoadAllRecords()

        Dim i As Integer = Me.BindingContext(ResultTable).Count

        RecordProgressBar.Maximum = i

        RecordProgressBar.Value = 0

        RecordGrid.CurrentRowIndex = 0
        RecordGrid.Select(0)
        For z As Integer = 1 To Integer.Parse(Me.BindingContext(ResultTable).Count.ToString)

            ' A failed step has shown its error; the batch stops there, without the closing message.
            If Not ExecuteArchiveRecord() Then Return
            If Not ExecuteRenameRecord() Then Return
            If Not ExecuteTagRecord() Then Return

            If Not ExecuteLinkRecord() Then Return


            If Not ExecuteSaveNote() Then Return
            If Not ExecuteRemoveRecord() Then Return
            If Not ExecuteUpdateRecord() Then Return

            If Not ExecuteAddRecord() Then Return

            If Not ExecuteClearRecord() Then Return
            MoveNextRecord()

            Application.DoEvents()
            RecordProgressBar.Value += 1
        Next

        RecordProgressBar.Value = 0
        MessageBox.Show(LookupTables7.GetString(393196021), StringTable.GetString(393195982), MessageBoxButtons.OK, MessageBoxIcon.None)

        ResultTable.Clear()
        RefreshRowCount()
    End Sub
    Private Sub MoveNextRecord()
        BindingContext(ResultTable).Position = BindingContext(ResultTable).Position + 1
    End Sub

    Private Sub HandleEmptyEvent(ByVal sender As Object, ByVal e As EventArgs)

    End Sub

    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        LoadAllRecords()
    End Sub

    Private Sub AutoSaveTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles AutoSaveTimer.Tick
        AutoSaveTimer.Stop()
        ProcessPendingRecords()
    End Sub

    Private Sub RunSelectedQueries(ByVal sender As Object, ByVal e As EventArgs) Handles Button21.Click
        If (OptionTwoRadio.Checked And VisibleCheckBox.Checked) Then
            LoadFilteredRecords()
        ElseIf (OptionTwoRadio.Checked And EnableCheckBox.Checked) Then
            LoadFormattedRecords()
        ElseIf (OptionOneRadio.Checked And VisibleCheckBox.Checked) Then
            LoadSummaryRecords()
        ElseIf (OptionOneRadio.Checked And EnableCheckBox.Checked) Then
            LoadRecordsByDateRange()
        ElseIf ((OptionTwoRadio.Checked)) Then
            LoadResultsForDate()
        ElseIf ((OptionOneRadio.Checked)) Then
            LoadDetailRecords()
        End If
    End Sub

#Region " Imported "

    Private Sub LoadRecordsByDateRange()
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySqlDataAdapter

        ResultTable2.Clear()

        cn.ConnectionString = LookupTables2.GetText(393197313) & LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        Dim q21 As String = LookupTables2.GetText(393197436)
        Dim z As String = Lexicon.GetString(393197417)
        Dim qd As String = "" & EndDatePicker.Value.Year & z & EndDatePicker.Value.Month & z & EndDatePicker.Value.Day & ""
        Dim qn As String = "" & StartDatePicker.Value.Year & z & StartDatePicker.Value.Month & z & StartDatePicker.Value.Day & ""
        Dim a4 As String = LookupTables.GetString(393195858)
        Dim ga As String = LookupTables7.GetString(393196020)
        Dim e As String = LookupTables4.GetString(393197184)
        Dim at As String = LookupTables2.GetText(393197506)
        Dim cl As String = Lexicon.GetString(393195810)
        Dim ref As String = LookupTables3.GetString(393197176)

        q21 = ga + qd + q21 + e + q21 + qn + q21 + at + SortComboBox.SelectedValue + q21 + cl + FilterComboBox.SelectedValue + q21 + a4 + ref

        cn.ConnectionString = LookupTables5.GetString(393197375) & LoginForm._lastServerBox.Text & Lexicon.GetString(393197369) & LoginForm._lastUserBox.Text & Lexicon.GetString(393197368) & LoginForm._lastPasswordBox.Text & Lexicon.GetString(393197375)
        Try
            cn.Open()
            Try


                cmd.Connection = cn
                cmd.CommandText = q21

                da.SelectCommand = cmd
                da.Fill(ResultTable2)



            Catch x As MySqlException
                MsgBox(LookupTables2.GetText(393197373) & x.Message)

            End Try

        Catch x1 As MySqlException
            MessageBox.Show(LookupTables4.GetString(393197372) & x1.Message)

        Finally

            If cn.State <> ConnectionState.Closed Then cn.Close()

        End Try
        Dim ico As Integer = Integer.Parse(Me.BindingContext(ResultTable2).Count.ToString)

        If ico = 0 Then MessageBox.Show(LookupTables2.GetText(393196939), StringTables.GetString(1577520490), MessageBoxButtons.OK, MessageBoxIcon.Information)

        UpdateRecordCount()

    End Sub

    Private Sub LoadSummaryRecords()
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySqlDataAdapter
        ResultTable2.Clear()
        cn.ConnectionString = StringTable.GetString(393197409) & LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        Dim q21 As String = StringTable.GetString(393197427)
        Dim z As String = LookupTables6.GetString(393197544)
        Dim qd As String = "" & EndDatePicker.Value.Year & z & EndDatePicker.Value.Month & z & EndDatePicker.Value.Day & ""
        Dim qn As String = "" & StartDatePicker.Value.Year & z & StartDatePicker.Value.Month & z & StartDatePicker.Value.Day & ""
        Dim a4 As String = LookupTables2.GetText(393197519)
        Dim ga As String = Lexicon.GetString(393195550)
        Dim e As String = LookupTables3.GetString(393197511)
        Dim ref As String = StringTable.GetString(393195981)

        q21 = a4 + qd + q21 + ga + q21 + qn + q21 + e + CategoryComboBox.SelectedValue + q21 + ref

        cn.ConnectionString = LookupTables4.GetString(393197369) & LoginForm._lastServerBox.Text & LookupTables6.GetString(393197368) & LoginForm._lastUserBox.Text & LookupTables6.GetString(393197375) & LoginForm._lastPasswordBox.Text & LookupTables6.GetString(393197374)
        Try
            cn.Open()
            Try


                cmd.Connection = cn
                cmd.CommandText = q21

                da.SelectCommand = cmd
                da.Fill(ResultTable2)



            Catch x As MySqlException
                MsgBox(StringTable.GetString(393197361) & x.Message)

            End Try

        Catch x1 As MySqlException
            MessageBox.Show(LookupTables3.GetString(393197367) & x1.Message)

        Finally

            If cn.State <> ConnectionState.Closed Then cn.Close()

        End Try
        Dim ico As Integer = Integer.Parse(Me.BindingContext(ResultTable2).Count.ToString)
        If ico = 0 Then MessageBox.Show(StringTable.GetString(393196286), LookupTables7.GetString(393196135), MessageBoxButtons.OK, MessageBoxIcon.Information)

        UpdateRecordCount()
    End Sub

    Private Sub LoadFormattedRecords()

        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySqlDataAdapter
        ResultTable2.Clear()

        Dim qn As String = "" & DueDatePicker.Value.Year & ""
        Dim qz As String = "" & DueDatePicker.Value.Month & ""
        Dim qss As String = "" & DueDatePicker.Value.Day & ""
        Dim qe As String = DueDatePicker.Value.ToString(StringTables.GetString(1577520518))

        Dim at As String = LookupTables3.GetString(393197399)
        Dim cl As String = StringTable.GetString(393196740)
        Dim ref As String = LookupTables6.GetString(393196008)
        Dim e As String = StringTables.GetString(1577519328)
        Dim a4 As String = LookupTables5.GetString(393196651)

        Dim gt As String = Lexicon.GetString(393197417)

        ref = ref + qe + at + e + SortComboBox.SelectedValue + at + a4 + FilterComboBox.SelectedValue + at + cl

        cn.ConnectionString = LookupTables2.GetText(393197313) & LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)
        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = ref
                da.SelectCommand = cmd
                da.Fill(ResultTable2)
            Catch x As MySqlException
                MsgBox(LookupTables6.GetString(393197401) & x.Message)
            End Try

        Catch x1 As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & x1.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
        Dim qx As Integer = Integer.Parse(Me.BindingContext(ResultTable2).Count.ToString)
        If qx = 0 Then MessageBox.Show(LookupTables6.GetString(393196927), LookupTables4.GetString(393196906), MessageBoxButtons.OK, MessageBoxIcon.Information)
        UpdateRecordCount()
    End Sub

    Private Sub LoadFilteredRecords()

        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySqlDataAdapter
        ResultTable2.Clear()

        Dim qn As String = "" & DueDatePicker.Value.Year & ""
        Dim qz As String = "" & DueDatePicker.Value.Month & ""
        Dim qss As String = "" & DueDatePicker.Value.Day & ""
        Dim qe As String = DueDatePicker.Value.ToString(LookupTables7.GetString(393197288))

        Dim z As String = LookupTables6.GetString(393197544)
        Dim at As String = StringTables.GetString(1577521026)
        Dim a4 As String = LookupTables5.GetString(393197296)
        Dim ga As String = LookupTables.GetString(393195548)

        Dim q21 As String = a4 + qe + at + ga + CategoryComboBox.SelectedValue + at

        cn.ConnectionString = LookupTables2.GetText(393197313) & LoginForm._lastServerBox.Text & StringTables.GetString(1577521130) & LoginForm._lastUserBox.Text & StringTables.GetString(1577521131) & LoginForm._lastPasswordBox.Text & StringTables.GetString(1577521044)

        Try
            cn.Open()
            Try


                cmd.Connection = cn
                cmd.CommandText = q21

                da.SelectCommand = cmd
                da.Fill(ResultTable2)
            Catch x As MySqlException
                MsgBox(LookupTables6.GetString(393197401) & x.Message)

            End Try

        Catch x1 As MySqlException
            MessageBox.Show(StringTable.GetString(393197383) & x1.Message)

        Finally

            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try


        Dim qx As Integer = Integer.Parse(Me.BindingContext(ResultTable2).Count.ToString)
        If qx = 0 Then MessageBox.Show(LookupTables6.GetString(393196927), LookupTables4.GetString(393196906), MessageBoxButtons.OK, MessageBoxIcon.Information)
        UpdateRecordCount()

    End Sub

#End Region
    Private Sub LoadDetailRecords()
        Dim cn As New MySql.Data.MySqlClient.MySqlConnection
        Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
        Dim da As New MySqlDataAdapter
        ResultTable2.Clear()
        cn.ConnectionString = LookupTables3.GetString(393197404) & LoginForm._lastServerBox.Text & LookupTables.GetString(393197431) & LoginForm._lastUserBox.Text & LookupTables.GetString(393197430) & LoginForm._lastPasswordBox.Text & LookupTables.GetString(393197429)


        Dim q21 As String = LookupTables3.GetString(393197399)
        Dim z As String = StringTable.GetString(393197537)
        Dim qd As String = "" & EndDatePicker.Value.Year & z & EndDatePicker.Value.Month & z & EndDatePicker.Value.Day & ""
        Dim qn As String = "" & StartDatePicker.Value.Year & z & StartDatePicker.Value.Month & z & StartDatePicker.Value.Day & ""
        Dim a4 As String = LookupTables4.GetString(393197506)
        Dim ga As String = LookupTables2.GetText(393196843)
        Dim e As String = Lexicon.GetString(393196842)

        q21 = a4 & qd & q21 & ga & q21 & qn & q21 & e

        cn.ConnectionString = Lexicon.GetString(393197360) & LoginForm._lastServerBox.Text & LookupTables5.GetString(393197360) & LoginForm._lastUserBox.Text & LookupTables5.GetString(393197367) & LoginForm._lastPasswordBox.Text & LookupTables5.GetString(393197366)


        Try
            cn.Open()


            Try
                cmd.Connection = cn
                cmd.CommandText = q21
                da.SelectCommand = cmd
                da.Fill(ResultTable2)
            Catch x As MySqlException

                MsgBox(StringTables.GetString(1577521045) & x.Message)

            End Try

        Catch x1 As MySqlException
            MessageBox.Show(LookupTables6.GetString(393197314) & x1.Message)

        Finally

            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If

        End Try


        Dim qx As Integer = Integer.Parse(Me.BindingContext(ResultTable2).Count.ToString)
        If qx = 0 Then
            MessageBox.Show(StringTables.GetString(1577520634), LookupTables2.GetText(393196842), MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        UpdateRecordCount()
    End Sub
#End Region

End Class
End Namespace
