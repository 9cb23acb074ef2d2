Imports MySql.Data.MySqlClient
Imports App.Text
Imports Dialer
Namespace AboutBox
Partial Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' The window's OK button, as in its AboutBox siblings (QueryResultsForm, DateFilterForm): it runs
    ''' the search that reads the boxes beside the checked option (TextBox1/TextBox2, ComboBox2, or
    ''' SecondFilterBox/ThirdFilterBox). Button1, beside RadioButton3's options, runs RunSearch.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If RadioButton2.Checked Then RunLookupQuery()
        If RadioButton8.Checked Then RunCodeLookup()
        If FirstOptionButton.Checked Then RunFilteredLookup()
    End Sub

    ' Its cancel button hides the window, as in QueryResultsForm and DateFilterForm.
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub RunLookupQuery()
        Dim rptsqlCon As New MySqlConnection
        Dim rptsqlCom As New MySqlCommand
        Dim rptsqlData As New MySqlDataAdapter
        Dim rptsqlDtb As New DataTable

        Dim quoteStr As String = StringDecryptor2.GetString(41961838)
        Dim closeStr As String = StringDecryptor.DecryptString(41961826)
        Dim rptsqlGroup As String = LookupTables3.DecodeString(41961838) + Me.TextBox1.Text + StringDecoder3.DecodeString(41961838) + Me.TextBox2.Text + StringDecoder.GetString(41961819)
        Dim groupStr As String = LookupTables.Decode(41961824)
        Dim rptsqlStr As String = rptsqlGroup + LoginForm.SavedUsernameBox.Text + quoteStr + groupStr

        If Me.EnableCheckBox.Checked = True Then
            rptsqlGroup = LookupTables2.Decode(41961830) + Me.TextBox1.Text + StringDecryptor2.GetString(41961839) + Me.TextBox2.Text
            groupStr = StringDecoder.GetString(41961823)
            rptsqlStr = rptsqlGroup + groupStr
        End If

        Dim filterStr As String
        If Me.ShowHiddenCheckBox.Checked = True Then
            rptsqlGroup = LookupTables.Decode(41961825) + Me.TextBox1.Text + StringTable.Decode(41961837) + Me.TextBox2.Text + LookupTables4.Decode(41961837) + LookupTables3.DecodeString(41961839)
            filterStr = StringDecryptor2.GetString(41961832)
            groupStr = StringDecryptor.DecryptString(41961827)
            rptsqlStr = rptsqlGroup + LoginForm.SavedUsernameBox.Text + quoteStr + filterStr + Me.SortComboBox.SelectedValue + quoteStr + closeStr + groupStr
        End If

        If Me.EnableCheckBox.Checked And Me.ShowHiddenCheckBox.Checked Then
            rptsqlGroup = LookupTables.Decode(41961825) + Me.TextBox1.Text + StringTable.Decode(41961837) + Me.TextBox2.Text + LookupTables4.Decode(41961837) + LookupTables3.DecodeString(41961832)
            groupStr = StringDecryptor2.GetString(41961836)
            rptsqlStr = rptsqlGroup + Me.SortComboBox.SelectedValue + quoteStr + closeStr + groupStr
        End If

        rptsqlCon.ConnectionString = LookupTables2.Decode(41961806) + LoginForm.SavedServerBox.Text + StringDecoder3.DecodeString(41961805) + LoginForm.SavedUsernameBox.Text + StringDecoder3.DecodeString(41961806) + LoginForm.SavedPasswordBox.Text + StringDecoder3.DecodeString(41961807)

        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(rptsqlDtb)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables.Decode(41961826) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder2.GetString(41961839) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        Dim i As Integer
        Dim rptsqlDtbCount As Integer
        i = Me.BindingContext(rptsqlDtb).Count
        rptsqlDtbCount = CInt(i.ToString)
        If rptsqlDtbCount = 0 Then
            If Me.ShowHiddenCheckBox.Checked = True Then
                MessageBox.Show(StringDecryptor2.GetString(41961833), LookupTables3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                MessageBox.Show(StringDecryptor2.GetString(41961834), LookupTables3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Exit Sub
        End If

        MainForm.ArchiveTable.Clear()
        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(MainForm.ArchiveTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(LookupTables.Decode(41961826) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder2.GetString(41961839) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        MainForm.ContextBox.Text = LookupTables.Decode(41961827)
        Me.Hide()

    End Sub

    Private Sub RunFilteredLookup()
        Dim rptsqlCon As New MySqlConnection
        Dim rptsqlCom As New MySqlCommand
        Dim rptsqlData As New MySqlDataAdapter
        Dim rptsqlDtb As New DataTable

        Dim quoteStr As String = StringDecoder2.GetString(41961795)
        Dim rptsqlGroup As String = LookupTables.Decode(41961836)
        Dim stringBreaker As String = LookupTables3.DecodeString(41961834)
        Dim groupStr As String = StringTable.Decode(41961838)
        Dim fromStr As String = StringDecoder3.DecodeString(41961839)
        Dim whereStr As String = LookupTables4.Decode(41961838)
        Dim rptsqlStr As String = rptsqlGroup + Me.SecondFilterBox.SelectedValue + quoteStr + stringBreaker + Me.ThirdFilterBox.SelectedValue + quoteStr + fromStr + LoginForm.SavedUsernameBox.Text + quoteStr + whereStr + groupStr

        If Me.EnableCheckBox.Checked = True Then
            rptsqlGroup = LookupTables2.Decode(41961831)
            stringBreaker = StringDecoder2.GetString(41961832)
            groupStr = LookupTables.Decode(41961831)
            fromStr = LookupTables3.DecodeString(41961835)
            rptsqlStr = rptsqlGroup + Me.SecondFilterBox.SelectedValue + quoteStr + stringBreaker + Me.ThirdFilterBox.SelectedValue + quoteStr + groupStr
        End If

        Dim filterStr As String
        If Me.ShowHiddenCheckBox.Checked = True Then
            rptsqlGroup = StringDecryptor.DecryptString(41961836)
            stringBreaker = LookupTables2.Decode(41961824)
            groupStr = StringDecoder2.GetString(41961833)
            fromStr = LookupTables.Decode(41961837)
            filterStr = LookupTables3.DecodeString(41961831)
            rptsqlStr = rptsqlGroup + Me.SecondFilterBox.SelectedValue + quoteStr + stringBreaker + Me.ThirdFilterBox.SelectedValue + quoteStr + fromStr + LoginForm.SavedUsernameBox.Text + quoteStr + filterStr + Me.SortComboBox.SelectedValue + quoteStr + groupStr
        End If

        If Me.EnableCheckBox.Checked And Me.ShowHiddenCheckBox.Checked Then
            rptsqlGroup = LookupTables.Decode(41961836)
            stringBreaker = LookupTables3.DecodeString(41961834)
            groupStr = StringTable.Decode(41961838)
            filterStr = StringDecoder3.DecodeString(41961832)
            rptsqlStr = rptsqlGroup + Me.SecondFilterBox.SelectedValue + quoteStr + stringBreaker + Me.ThirdFilterBox.SelectedValue + quoteStr + filterStr + Me.SortComboBox.SelectedValue + quoteStr + groupStr
        End If

        rptsqlCon.ConnectionString = LookupTables4.Decode(41961793) + LoginForm.SavedServerBox.Text + StringDecoder2.GetString(41961804) + LoginForm.SavedUsernameBox.Text + StringDecoder2.GetString(41961805) + LoginForm.SavedPasswordBox.Text + StringDecoder2.GetString(41961806)

        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(rptsqlDtb)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(StringDecryptor2.GetString(41961799) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder.GetString(41961799) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        Dim i As Integer
        Dim rptsqlDtbCount As Integer
        i = Me.BindingContext(rptsqlDtb).Count
        rptsqlDtbCount = CInt(i.ToString)
        If rptsqlDtbCount = 0 Then
            If Me.ShowHiddenCheckBox.Checked = True Then
                MessageBox.Show(StringTable.Decode(41961839), StringDecryptor.DecryptString(41961837), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                MessageBox.Show(StringTable.Decode(41961832), StringDecryptor.DecryptString(41961837), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Exit Sub
        End If

        MainForm.ArchiveTable.Clear()
        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(MainForm.ArchiveTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(StringDecryptor2.GetString(41961799) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder.GetString(41961799) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        MainForm.ContextBox.Text = StringDecryptor2.GetString(41961835)
        Me.Hide()

    End Sub

    Private Sub RunCodeLookup()
        Dim rptsqlCon As New MySqlConnection
        Dim rptsqlCom As New MySqlCommand
        Dim rptsqlData As New MySqlDataAdapter
        Dim rptsqlDtb As New DataTable

        Dim quoteStr As String = StringTable.Decode(41961833)
        Dim closeStr As String = StringDecoder3.DecodeString(41961837)
        Dim rptsqlGroup As String = LookupTables4.Decode(41961839)
        Dim groupStr As String = StringDecoder.GetString(41961828)
        Dim fromStr As String = StringDecryptor2.GetString(41961844)
        Dim rptsqlStr As String = rptsqlGroup + Me.ComboBox2.SelectedValue + quoteStr + fromStr + LoginForm.SavedUsernameBox.Text + quoteStr + closeStr + groupStr

        If Me.EnableCheckBox.Checked = True Then
            rptsqlGroup = LookupTables.Decode(41961836)
            groupStr = LookupTables3.DecodeString(41961844)
            fromStr = StringTable.Decode(41961834)
            rptsqlStr = rptsqlGroup + Me.ComboBox2.SelectedValue + quoteStr + groupStr
        End If

        Dim filterStr As String
        If Me.ShowHiddenCheckBox.Checked = True Then
            rptsqlGroup = LookupTables2.Decode(41961831)
            fromStr = StringDecoder2.GetString(41961827)
            filterStr = LookupTables.Decode(41961817)
            groupStr = LookupTables3.DecodeString(41961824)
            rptsqlStr = rptsqlGroup + Me.ComboBox2.SelectedValue + quoteStr + fromStr + LoginForm.SavedUsernameBox.Text + quoteStr + filterStr + Me.SortComboBox.SelectedValue + quoteStr + groupStr
        End If

        If Me.EnableCheckBox.Checked And Me.ShowHiddenCheckBox.Checked Then
            rptsqlGroup = LookupTables.Decode(41961836)
            fromStr = LookupTables3.DecodeString(41961827)
            filterStr = StringTable.Decode(41961836)
            groupStr = StringDecoder3.DecodeString(41961836)
            rptsqlStr = rptsqlGroup + Me.ComboBox2.SelectedValue + quoteStr + filterStr + Me.SortComboBox.SelectedValue + quoteStr + groupStr
        End If

        rptsqlCon.ConnectionString = LookupTables4.Decode(41961793) + LoginForm.SavedServerBox.Text + StringDecoder2.GetString(41961804) + LoginForm.SavedUsernameBox.Text + StringDecoder2.GetString(41961805) + LoginForm.SavedPasswordBox.Text + StringDecoder2.GetString(41961806)

        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(rptsqlDtb)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(StringDecryptor2.GetString(41961799) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder.GetString(41961799) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        Dim i As Integer
        Dim rptsqlDtbCount As Integer
        i = Me.BindingContext(rptsqlDtb).Count
        rptsqlDtbCount = CInt(i.ToString)
        If rptsqlDtbCount = 0 Then
            If Me.ShowHiddenCheckBox.Checked = True Then
                MessageBox.Show(StringTable.Decode(41961835), StringDecryptor.DecryptString(41961837), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                MessageBox.Show(StringTable.Decode(41961844), StringDecryptor.DecryptString(41961837), MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If
            Exit Sub
        End If

        MainForm.ArchiveTable.Clear()
        Try
            rptsqlCon.Open()
            Try
                rptsqlCom.Connection = rptsqlCon
                rptsqlCom.CommandText = rptsqlStr
                rptsqlData.SelectCommand = rptsqlCom
                rptsqlData.Fill(MainForm.ArchiveTable)
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox(StringDecryptor2.GetString(41961799) + myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder.GetString(41961799) + myerror.Message)
        Finally
            If rptsqlCon.State <> ConnectionState.Closed Then
                rptsqlCon.Close()
            End If
        End Try

        MainForm.ContextBox.Text = StringDecryptor2.GetString(41961835)
        Me.Hide()

    End Sub

End Class
End Namespace
