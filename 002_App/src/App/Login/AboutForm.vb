Option Explicit On
Imports MySql.Data.MySqlClient
Imports App.Text
Namespace App.Login
Friend Class AboutForm

    Private Sub VIEWADDCUSTOMER_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label9.Text = Dialer.MainForm.CompanyBox.Text
        Label16.Text = Dialer.MainForm.CompanyBox2.Text
        Label10.Text = Dialer.MainForm.EmailBox.Text
        Label11.Text = Dialer.MainForm.AddressBox.Text
        Label12.Text = Dialer.MainForm.FaxBox.Text
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0


        TextBox1.Text = Dialer.MainForm.CompanyBox.Text
        ADDRESS2BOX.Text = Dialer.MainForm.CompanyBox2.Text
        TextBox2.Text = Dialer.MainForm.EmailBox.Text
        TextBox3.Text = Dialer.MainForm.AddressBox.Text
        TextBox4.Text = Dialer.MainForm.FaxBox.Text
    End Sub
    Private Sub IDCUSTOMER()
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim D As New MySqlDataAdapter
        Dim category As String = "Transient"
        CONN.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & _
            Dialer.LoginForm.SavedPasswordBox.Text & LookupTables2.Decode(41961795)
        CMD.Connection = CONN
        CMD.CommandText = StringDecryptor.DecryptString(41961758)
        CMD.Parameters.Add(StringDecoder.GetString(41961757), category)
        CMD.Parameters.Add(StringDecoder2.GetString(41961757), Dialer.MainForm.CompanyBox.Text)
        CMD.Parameters.Add(LookupTables.Decode(41961761), Dialer.MainForm.StatusText.ToString)

        Try
            CONN.Open()
            CMD.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecryptor2.GetString(41961801) & ex.Message)
        Finally
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try

    End Sub
    Private Sub ADDCUSTOMER()
        Dim ADD1 As String
        Dim ADD2 As String
        If ComboBox1.SelectedIndex = 0 Then
            ADD1 = "Others"
        End If
        If ComboBox1.SelectedIndex = 1 Then
            ADD1 = "Primary"
        End If
        If ComboBox1.SelectedIndex = 2 Then
            ADD1 = "Offsite"
        End If
        If ComboBox1.SelectedIndex = 3 Then
            ADD1 = "Billing"
        End If

        If ComboBox2.SelectedIndex = 0 Then
            ADD2 = "HQ"
        End If
        If ComboBox2.SelectedIndex = 1 Then
            ADD2 = "Office"
        End If
        If ComboBox2.SelectedIndex = 2 Then
            ADD2 = "Branch"
        End If


        Dim CONN2 As New MySqlConnection
        Dim CMD2 As New MySqlCommand
        Dim D2 As New MySqlDataAdapter
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim DATEPART1 As String = DateTime.Now.ToString(StringDecryptor2.GetString(41961770))
        Dim DATEPART2 As String = DateTime.Now.ToString(StringDecoder2.GetString(41961759))
        Dim DATEPART3 As String = DateTime.Now.ToString(StringTable.Decode(41961760))
        Dim DATENOW As String = DateTime.Now.ToShortDateString
        Dim SEP As String = StringDecryptor2.GetString(41961744)
        Dim SINCEDATE As Object = DATEPART3 & SEP & DATEPART1 & SEP & DATEPART2
        Dim GAP As String = LookupTables2.Decode(41961835)

        CONN2.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & _
            Dialer.LoginForm.SavedPasswordBox.Text & StringDecryptor.DecryptString(41961801)
        CMD2.Connection = CONN2

        Try
            CONN2.Open()
            CMD2.CommandText = LookupTables4.Decode(41961750)
            CMD2.Prepare()
            CMD2.Parameters.Add(LookupTables.Decode(41961761), Dialer.MainForm.StatusText.ToString)
            CMD2.Parameters.Add(LookupTables3.DecodeString(41961790), TextBox1.Text)
            CMD2.Parameters.Add(StringDecoder.GetString(41961758), ADDRESS2BOX.Text)
            CMD2.Parameters.Add(StringDecoder2.GetString(41961752), TextBox2.Text)
            CMD2.Parameters.Add(StringDecoder3.DecodeString(41961773), TextBox3.Text)
            CMD2.Parameters.Add(StringDecryptor.DecryptString(41961759), TextBox4.Text)
            CMD2.Parameters.Add(LookupTables3.DecodeString(41961791), SINCEDATE)
            CMD2.Parameters.Add(StringDecoder3.DecodeString(41961774), DATENOW)
            CMD2.Parameters.Add(LookupTables.Decode(41961763), ADD1)
            CMD2.Parameters.Add(LookupTables4.Decode(41961751), ADD2)
            CMD2.ExecuteNonQuery()
        Catch ex2 As MySqlException
            MsgBox(StringDecoder.GetString(41961795) & ex2.Message)
        Finally
            If CONN2.State <> ConnectionState.Closed Then
                CONN2.Close()
            End If


        End Try
    End Sub

    Private Sub INSERTVIEWCUSTOMERS()
        Dim CONN2 As New MySqlConnection
        Dim CMD2 As New MySqlCommand
        Dim D2 As New MySqlDataAdapter
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim DATENOW As String = DateTime.Now.ToShortDateString
        Dim GAP As String = LookupTables2.Decode(41961835)


        CONN2.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & _
            Dialer.LoginForm.SavedPasswordBox.Text & StringDecryptor.DecryptString(41961801)
        CMD2.Connection = CONN2
        Dim DETAILS As String
        If ADDRESS2BOX.Text <> StringDecryptor2.GetString(41961846) Then
            DETAILS = StringDecoder3.DecodeString(41961775) & Dialer.MainForm.CompanyBox.Text & StringTable.Decode(41961752) & Dialer.MainForm.CompanyBox2.Text & _
                LookupTables3.DecodeString(41961783) & Dialer.MainForm.EmailBox.Text & LookupTables.Decode(41961772) & Dialer.MainForm.AddressBox.Text & _
                StringDecoder2.GetString(41961753) & Dialer.MainForm.FaxBox.Text & LookupTables4.Decode(41961744) & TextBox1.Text & _
                StringTable.Decode(41961752) & ADDRESS2BOX.Text & TextBox2.Text & LookupTables2.Decode(41961741) & TextBox3.Text & _
                StringDecryptor2.GetString(41961762) & TextBox4.Text
        Else
            DETAILS = LookupTables.Decode(41961773) & Dialer.MainForm.CompanyBox.Text & StringDecoder2.GetString(41961753) & Dialer.MainForm.CompanyBox2.Text & _
                LookupTables2.Decode(41961741) & Dialer.MainForm.EmailBox.Text & StringDecryptor.DecryptString(41961750) & Dialer.MainForm.AddressBox.Text & _
                StringDecryptor2.GetString(41961762) & Dialer.MainForm.FaxBox.Text & LookupTables3.DecodeString(41961776) & TextBox1.Text & _
                StringDecoder2.GetString(41961753) & TextBox2.Text & StringDecryptor.DecryptString(41961750) & TextBox3.Text & _
                StringDecoder.GetString(41961745) & TextBox4.Text
        End If
        If Dialer.MainForm.CompanyBox.Text = LookupTables2.Decode(41961798) Then
            DETAILS = StringDecoder.GetString(41961759) & TextBox1.Text & StringDecryptor.DecryptString(41961750) & ADDRESS2BOX.Text & TextBox2.Text & _
                LookupTables4.Decode(41961736) & TextBox3.Text & StringDecryptor2.GetString(41961762) & TextBox4.Text
        End If

        Try
            CONN2.Open()
            CMD2.CommandText = StringDecryptor.DecryptString(41961849)
            CMD2.Prepare()
            CMD2.Parameters.Add(StringDecoder3.DecodeString(41961849), Dialer.MainForm.StatusText.ToString)
            CMD2.Parameters.Add(LookupTables4.Decode(41961807), Dialer.LoginForm.SavedUsernameBox.Text)
            CMD2.Parameters.Add(StringDecoder.GetString(41961793), DateTime.Now.ToShortTimeString)
            CMD2.Parameters.Add(StringDecoder.GetString(41961794), DATENOW & GAP & TIMENOW)
            CMD2.Parameters.Add(StringDecoder2.GetString(41961801), DATENOW.ToString)
            CMD2.Parameters.Add(LookupTables3.DecodeString(41961793), DETAILS)
            CMD2.ExecuteNonQuery()
        Catch ex2 As MySqlException
            MsgBox(StringDecoder.GetString(41961795) & ex2.Message)
        Finally
            If CONN2.State <> ConnectionState.Closed Then
                CONN2.Close()
            End If

        End Try

    End Sub
    Private Sub VIEWCUSTOMERLIST()
        Dim TIMENOW As String = DateTime.Now.ToShortTimeString
        Dim DATENOW As String = DateTime.Now.ToShortDateString
        Dim TITLE As String = LookupTables3.DecodeString(41961800)
        Dim CONN4 As New MySqlConnection
        Dim CMD4 As New MySqlCommand
        Dim D4 As New MySqlDataAdapter
        Dialer.MainForm.DataTable7.Clear()
        Dim CUSTOMERID As String = Dialer.MainForm.StatusText
        Dim SQL As String = StringDecoder3.DecodeString(41961734) & CUSTOMERID & LookupTables4.Decode(41961854)
        CONN4.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & _
            Dialer.LoginForm.SavedPasswordBox.Text & LookupTables3.DecodeString(41961828)

        Try
            CONN4.Open()
            Try
                CMD4.Connection = CONN4
                CMD4.CommandText = SQL
                D4.SelectCommand = CMD4
                D4.Fill(Dialer.MainForm.DataTable7)
            Catch ex3 As MySqlException
                MsgBox(LookupTables3.DecodeString(41961802) & ex3.Message)
            End Try
        Catch ex4 As MySqlException
            MessageBox.Show(LookupTables.Decode(41961806) & ex4.Message)
        Finally
            If CONN4.State <> ConnectionState.Closed Then
                CONN4.Close()
            End If

        End Try
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
            TextBox1.Text = "Transient"
            ADDRESS2BOX.Clear()
            TextBox2.Clear()
            TextBox3.Clear()
            TextBox4.Clear()
        End If
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim D As New MySqlDataAdapter
        CONN.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & _
            Dialer.LoginForm.SavedPasswordBox.Text & LookupTables2.Decode(41961795)
        CMD.Connection = CONN
        CMD.CommandText = StringDecryptor.DecryptString(41961752)
        CMD.Parameters.Add(StringDecoder.GetString(41961752), Dialer.MainForm.StatusText.ToString)
        CMD.Parameters.Add(StringDecryptor2.GetString(41961771), TextBox1.Text)
        CMD.Parameters.Add(LookupTables.Decode(41961774), ADDRESS2BOX.Text)
        CMD.Parameters.Add(LookupTables4.Decode(41961745), TextBox2.Text)
        CMD.Parameters.Add(LookupTables2.Decode(41961744), TextBox3.Text)
        CMD.Parameters.Add(StringTable.Decode(41961761), TextBox4.Text)

        Try
            CONN.Open()
            CMD.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables2.Decode(41961851) & ex.Message)
        Finally
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try

        INSERTVIEWCUSTOMERS()
        If CheckBox1.Checked = True Then
            ADDCUSTOMER()
        End If

        If CheckBox2.Checked = True Then
            IDCUSTOMER()
        End If
        VIEWCUSTOMERLIST()
        Dialer.MainForm.CompanyBox.Text = TextBox1.Text
        Dialer.MainForm.CompanyBox2.Text = ADDRESS2BOX.Text
        Dialer.MainForm.EmailBox.Text = TextBox2.Text
        Dialer.MainForm.AddressBox.Text = TextBox3.Text
        Dialer.MainForm.FaxBox.Text = TextBox4.Text


        Me.Hide()
        Dialer.MainForm.ContextBox.Text = "Successfully Added"


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.TextBox1.Clear()
        Me.ADDRESS2BOX.Clear()
        Me.TextBox2.Clear()
        Me.TextBox3.Clear()
        Me.TextBox4.Clear()
    End Sub
End Class
End Namespace
