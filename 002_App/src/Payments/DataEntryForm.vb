Imports MySql.Data.MySqlClient
Imports Dialer
Namespace Payments
Friend Class DataEntryForm
    Public Shared SharedDatePicker As System.Windows.Forms.DateTimePicker
    Public Shared SharedTitle As String

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim cn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim da As New MySqlDataAdapter()
        Dim dt As New DataTable()
        Dim ts As New DataGridTableStyle()
        ts.AlternatingBackColor = Color.GhostWhite
        ts.SelectionBackColor = Color.LightSteelBlue
        Dim nameColumnStyle As New DataGridTextBoxColumn()
        nameColumnStyle.MappingName = "name"
        nameColumnStyle.HeaderText = "Your Users"
        nameColumnStyle.Width = 200
        nameColumnStyle.NullText = ""
        nameColumnStyle.Alignment = HorizontalAlignment.Left
        nameColumnStyle.ReadOnly = True
        ts.GridColumnStyles.Add(nameColumnStyle)
        Me.DataGrid.TableStyles.Add(ts)
        Dim bodyColumnStyle As New DataGridTextBoxColumn()
        bodyColumnStyle.MappingName = "URL"
        bodyColumnStyle.HeaderText = "Web Site"
        bodyColumnStyle.Width = 255
        bodyColumnStyle.NullText = "none"
        bodyColumnStyle.Alignment = HorizontalAlignment.Left
        bodyColumnStyle.ReadOnly = True
        ts.GridColumnStyles.Add(bodyColumnStyle)
        cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
        Dim strProc As String = "USE BRIRORIX; SELECT * FROM `CUSTOMERS`"
        cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = strProc
                da.SelectCommand = cmd
                da.Fill(dt)
            Catch myerror As MySqlException
                MsgBox("Error getting data " & myerror.Message)
            End Try
        Catch errer As MySqlException
            MessageBox.Show("Error connecting to the server." & errer.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
        Me.DataGrid.DataSource = dt
        If dt.Columns.Count = 0 Then Exit Sub
        TitleLabel.DataBindings.Add(New Binding("Text", dt, "COMPANY"))
        TypeTextBox.DataBindings.Add(New Binding("Text", dt, "PASSWORD"))

    End Sub


    Private Sub delete()
        Dim cn As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim da As New MySqlDataAdapter()
        Dim mytime As DateTime = DateTime.Now
        Dim time As String = mytime.ToShortTimeString
        Dim mydate As DateTime = DateTime.Now
        Dim today As String = mydate.ToShortDateString
        Dim intay As String = " "
        cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
        cmd.Connection = cn
        Dim strproc As String = "PAYMENT METHOD " & TitleLabel.Text & " SET FOR " & StartDatePicker.Text & "."
        Try
            cn.Open()
            cmd.CommandText = "INSERT INTO IN_REQUEST_INFO (FULLNAME,ID,TIME,DATETIME,DATE,REMARKS)values(@FULLNAME,@ID,@TIME,@DATETIME,@DATE,@REMARKS)"
            cmd.Prepare()
            cmd.Parameters.Add("@FULLNAME", MainForm.StatusText.ToString)
            cmd.Parameters.Add("@ID", LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add("@TIME", DateTime.Now.ToShortTimeString)
            cmd.Parameters.Add("@DATETIME", today + intay + time)
            cmd.Parameters.Add("@DATE", today.ToString)
            cmd.Parameters.Add("@REMARKS", strproc)
            cmd.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error getting data " & myerror.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
    End Sub


    Private Sub del()
        Dim mytime As DateTime = DateTime.Now
        Dim time As String = mytime.ToShortTimeString
        Dim mydate As DateTime = DateTime.Now
        Dim today As String = mydate.ToShortDateString
        Dim intay As String = " "
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        LetterForm.LetterTable.Clear()
        Dim h As String = MainForm.StatusText
        cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
        Dim froper As String = "SELECT * FROM `DAYS` WHERE `USERNAME`=@USERNAME"
        cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
        Try
            cn.Open()
            Try
                cmd.Connection = cn
                cmd.CommandText = froper
                cmd.Parameters.Add("@USERNAME", h)
                da.SelectCommand = cmd
                da.Fill(LetterForm.LetterTable)
            Catch myerror As MySqlException
                MsgBox("Error getting data " & myerror.Message)
            End Try
        Catch errr As MySqlException
            MessageBox.Show("Error connecting to the server." & errr.Message)
        Finally
            If cn.State <> ConnectionState.Closed Then
                cn.Close()
            End If
        End Try
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackgroundPanel.Click
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableDateCheckBox.CheckedChanged
        If EnableDateCheckBox.Checked = False Then
            EndDatePicker.Enabled = False
        Else
            EndDatePicker.Enabled = True
        End If
    End Sub

    Private Sub ImageButton2_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles SaveButton.Click
        If TypeTextBox.Text = "PAY" Then
            SharedDatePicker = StartDatePicker
            SharedTitle = TitleLabel.Text
            Me.Hide()
            Dim payForm As New PaymentForm2()
            payForm.ShowInTaskbar = False
            payForm.ShowDialog()
        ElseIf TypeTextBox.Text = "MONITOR" Then
            SharedDatePicker = StartDatePicker
            SharedTitle = TitleLabel.Text
            Me.Hide()
            Dim settleForm As New SettlementForm2()
            settleForm.ShowInTaskbar = False
            settleForm.ShowDialog()
        Else
            Dim cn As New MySqlConnection()
            Dim cmd As New MySqlCommand()
            Dim da As New MySqlDataAdapter()
            Dim months As String = "INSERT INTO PAYMENT_METHODS(" & MainForm.CodeBox.Text & ")"
            Dim mytime As DateTime = DateTime.Now
            Dim time As String = mytime.ToShortTimeString
            Dim mydate As DateTime = DateTime.Now
            Dim today As String = mydate.ToShortDateString
            Dim strproc As String = "USE BRIRORIX; INSERT INTO IN_REQUEST_COMM(PAYMENT_METHOD,MONTHCO,COMMISION_DATE,COMPANY_ADDRESS,COMPANY_PHONE,DAY,STATUS,FEES,CONVENIENCE_FEES,TOTAL_COMMISION,TOTAL_PAID,ID_NUMBER,UPDATED,ID_DATE) values(@PAYMENT_METHOD,@MONTHCO,@COMMISION_DATE,@COMPANY_ADDRESS,@COMPANY_PHONE,@DAY,@STATUS,@FEES,@CONVENIENCE_FEES,@TOTAL_COMMISION,@TOTAL_PAID,@ID_NUMBER,@UPDATED,@ID_DATE)"
            Dim idYear As String = CStr(StartDatePicker.Value.Year)
            Dim idMonth As String = CStr(StartDatePicker.Value.Month)
            Dim idDay As String = CStr(StartDatePicker.Value.Day)
            Dim dateSeparator As String = " / "
            Dim monthnum As String = idYear & dateSeparator & idMonth & dateSeparator & idDay
            Dim months2 As String = " "
            Dim companyInfo As String = MainForm.CompanyBox.Text & " " & MainForm.CompanyBox2.Text & " " & MainForm.EmailBox.Text & " " & " " & MainForm.AddressBox.Text & " " & MainForm.FaxBox.Text
            cn.ConnectionString = "Persist Security Info=False;" + "server=" + LoginForm.SavedServerBox.Text + ";" + "User Id=" & LoginForm.SavedUsernameBox.Text & ";" + "Password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" + "; Connection Timeout=30"
            Dim day As String = "13"
            Dim statusactive As String
            If EnableDateCheckBox.Checked = True Then
                statusactive = EndDatePicker.Text
            Else
                statusactive = " "
            End If
            cmd.Connection = cn
            Dim nulledvalue As String = DBNull.Value.ToString()
            Try
                cn.Open()
                cmd.CommandText = "INSERT INTO PAYMENT_METHODS(USERNAME,ID,REGION,COUNTRY,CITY,QUANTITY,ITEM_DATE,COMPANY,COMPANY2,EMAIL,ADDRESS,FAX,FIELD26,FIELD28,ADDRESS2,FIELD29,FIELD30,FIELD31,FIELD32,FIELD33,FIELD34,FIELD35,FIELD36,ID_DATE,COMMISION_DATE,PAYMENT_METHOD,FIELD37,MONTHCO,ID_MONTH,ID_DAY,ID_YEAR,COMPANY_INFO,FEES,CONVENIENCE_FEES,TOTAL_COMMISION,TOTAL_PAID,FEES_DATE,REFERENCE,DAY,PAID,BALANCE,DISABLEITEM,ACCOUNT_NUMBER,BANK_NAME,TOTAL_AMMOUNT,PAYMENT_TOTALS,STATUS,UPDATED,HOLD_DATE)values(@USERNAME,@ID,@REGION,@COUNTRY,@CITY,@QUANTITY,@ITEM_DATE,@COMPANY,@COMPANY2,@EMAIL,@ADDRESS,@FAX,@FIELD26,@FIELD28,@ADDRESS2,@FIELD29,@FIELD30,@FIELD31,@FIELD32,@FIELD33,@FIELD34,@FIELD35,@FIELD36,@ID_DATE,@COMMISION_DATE,@PAYMENT_METHOD,@FIELD37,@MONTHCO,@ID_MONTH,@ID_DAY,@ID_YEAR,@COMPANY_INFO,@FEES,@CONVENIENCE_FEES,@TOTAL_COMMISION,@TOTAL_PAID,@FEES_DATE,@REFERENCE,@DAY,@PAID,@BALANCE,@DISABLEITEM,@ACCOUNT_NUMBER,@BANK_NAME,@TOTAL_AMMOUNT,@PAYMENT_TOTALS,@STATUS,@UPDATED,@HOLD_DATE)"
                cmd.Prepare()
                cmd.Parameters.Add("@USERNAME", MainForm.StatusText.ToString)
                cmd.Parameters.Add("@ID", MainForm.CodeBox.Text)
                cmd.Parameters.Add("@REGION", MainForm.RegionBox.Text)
                cmd.Parameters.Add("@COUNTRY", MainForm.CountryBox.Text)
                cmd.Parameters.Add("@CITY", MainForm.CityBox.Text)
                cmd.Parameters.Add("@QUANTITY", MainForm.QuantityBox.Text)
                cmd.Parameters.Add("@ITEM_DATE", MainForm.DateBox.Text)
                cmd.Parameters.Add("@COMPANY", MainForm.CompanyBox.Text)
                cmd.Parameters.Add("@COMPANY2", MainForm.CompanyBox2.Text)
                cmd.Parameters.Add("@EMAIL", MainForm.EmailBox.Text)
                cmd.Parameters.Add("@ADDRESS", MainForm.AddressBox.Text)
                cmd.Parameters.Add("@FAX", MainForm.FaxBox.Text)
                cmd.Parameters.Add("@FIELD26", MainForm.SharedTextBox26.Text)
                cmd.Parameters.Add("@FIELD28", MainForm.SharedTextBox28.Text)
                cmd.Parameters.Add("@ADDRESS2", MainForm.AddressBox2.Text)
                cmd.Parameters.Add("@FIELD29", MainForm.SharedTextBox29.Text)
                cmd.Parameters.Add("@FIELD30", MainForm.SharedTextBox30.Text)
                cmd.Parameters.Add("@FIELD31", MainForm.SharedTextBox31.Text)
                cmd.Parameters.Add("@FIELD32", MainForm.SharedTextBox32.Text)
                cmd.Parameters.Add("@FIELD33", MainForm.SharedTextBox33.Text)
                cmd.Parameters.Add("@FIELD34", MainForm.SharedTextBox34.Text)
                cmd.Parameters.Add("@FIELD35", MainForm.SharedTextBox35.Text)
                cmd.Parameters.Add("@FIELD36", MainForm.SharedTextBox36.Text)
                cmd.Parameters.Add("@ID_DATE", monthnum)
                cmd.Parameters.Add("@COMMISION_DATE", StartDatePicker.Text)
                cmd.Parameters.Add("@PAYMENT_METHOD", TitleLabel.Text)
                cmd.Parameters.Add("@FIELD37", MainForm.SharedTextBox37.Text)
                cmd.Parameters.Add("@MONTHCO", months2)
                cmd.Parameters.Add("@ID_MONTH", idMonth)
                cmd.Parameters.Add("@ID_DAY", idDay)
                cmd.Parameters.Add("@ID_YEAR", idYear)
                cmd.Parameters.Add("@COMPANY_INFO", companyInfo)
                cmd.Parameters.Add("@FEES", nulledvalue)
                cmd.Parameters.Add("@CONVENIENCE_FEES", nulledvalue)
                cmd.Parameters.Add("@TOTAL_COMMISION", nulledvalue)
                cmd.Parameters.Add("@TOTAL_PAID", nulledvalue)
                cmd.Parameters.Add("@FEES_DATE", nulledvalue)
                cmd.Parameters.Add("@REFERENCE", months)
                cmd.Parameters.Add("@DAY", day)
                cmd.Parameters.Add("@PAID", nulledvalue)
                cmd.Parameters.Add("@BALANCE", nulledvalue)
                cmd.Parameters.Add("@DISABLEITEM", nulledvalue)
                cmd.Parameters.Add("@ACCOUNT_NUMBER", nulledvalue)
                cmd.Parameters.Add("@BANK_NAME", nulledvalue)
                cmd.Parameters.Add("@TOTAL_AMMOUNT", nulledvalue)
                cmd.Parameters.Add("@PAYMENT_TOTALS", nulledvalue)
                cmd.Parameters.Add("@STATUS", nulledvalue)
                cmd.Parameters.Add("@UPDATED", nulledvalue)
                cmd.Parameters.Add("@HOLD_DATE", statusactive)
                cmd.ExecuteNonQuery()
            Catch expee As MySqlException
                MsgBox("Error getting data " & expee.Message)
            Finally
                If cn.State <> ConnectionState.Closed Then
                    cn.Close()
                End If
            End Try
            del()
            delete()
            Me.Hide()
        End If
    End Sub
End Class
End Namespace
