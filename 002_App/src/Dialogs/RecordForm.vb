Option Strict Off
Option Explicit On
Imports MySql
Imports MySql.Data
Imports MySql.Data.MySqlClient
Imports App.Text

Namespace Dialogs
Partial Friend NotInheritable Class RecordForm
    Inherits System.Windows.Forms.Form
    Public Shared SharedInput As TextBox

    Private Sub RecordForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        DateTimePicker1.Text = MainForm.TaxBox.Text
        TextBox10.Text = MainForm.TipBox.Text
        TextBox1.Text = MainForm.DiscountBox.Text
        TextBox2.Text = MainForm.SubtotalBox.Text
        TextBox3.Text = MainForm.ChangeBox.Text
        TextBox4.Text = MainForm.BalanceBox.Text
        TextBox5.Text = MainForm.DepositBox.Text
        MonthBox.Text = MainForm.ConfirmationBox.Text
        YearBox.Text = MainForm.ReferenceBox.Text
        TextBox6.Text = MainForm.OrderBox.Text

        If MainForm.InvoiceBox.Text = StringDecoder3.DecodeString(41961563) Then

            RadioButton1.Checked = True

        ElseIf MainForm.InvoiceBox.Text = StringDecoder3.DecodeString(41961572) Then

            RadioButton2.Checked = True

        ElseIf MainForm.InvoiceBox.Text = StringDecoder3.DecodeString(41961573) Then

            RadioButton3.Checked = True

        ElseIf MainForm.InvoiceBox.Text = StringDecoder3.DecodeString(41961574) Then

            RadioButton4.Checked = True

        Else

            RadioButton5.Checked = True
            TextBox7.Text = MainForm.InvoiceBox.Text

        End If

    End Sub
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        If RadioButton5.Checked Then
            TextBox7.Enabled = True
        ElseIf Not RadioButton5.Checked Then
            TextBox7.Enabled = False

        End If

    End Sub
    Private Sub fkdollar()

        Dim dollars As New MySqlClient.MySqlConnection
        Dim singlerow As New MySqlClient.MySqlCommand
        Dim dollartable As New MySqlClient.MySqlDataAdapter
        MainForm.OrdersTable.Clear()

        dollars.ConnectionString = StringDecryptor2.GetString(41961829) & Dialer.LoginForm.SavedServerBox.Text & LookupTables3.DecodeString(41961818) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables3.DecodeString(41961819) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables3.DecodeString(41961828)
        Dim sqlSuffix As String = StringDecryptor2.GetString(41961838)
        Dim sqlEnd As String = LookupTables4.Decode(41961553)
        Dim sql As String = StringDecoder.GetString(41961566)
        sql = sql & MySqlHelper.EscapeString(Dialer.MainForm.StatusText.ToString) & sqlSuffix & sqlEnd

        dollars.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)


        Try

            dollars.Open()
            Try

                singlerow.Connection = dollars
                singlerow.CommandText = sql
                dollartable.SelectCommand = singlerow
                dollartable.Fill(MainForm.OrdersTable)

            Catch myerror As MySql.Data.MySqlClient.MySqlException

                MsgBox(StringDecoder2.GetString(41961840) & myerror.Message)

            End Try

        Catch myerror As MySql.Data.MySqlClient.MySqlException

            MessageBox.Show(LookupTables2.Decode(41961837) & myerror.Message)

        Finally

            If dollars.State = ConnectionState.Closed Then
            Else
                dollars.Close()
            End If

        End Try

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim digit As Integer

        If TextBox1.Text.Trim = LookupTables.Decode(41961839) Then

            MessageBox.Show(LookupTables3.DecodeString(41961585), StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
            Exit Sub
        End If

        Dim total As Integer = 0
        Dim digits As String = TextBox1.Text.Replace(" ", "").Replace("-", "")
        Dim i As Integer = digits.Length

        Dim x As Integer = i Mod 2
        Dim z As Integer

        For z = 0 To i - 1
            Dim s As Char = digits.Chars(z)
            digit = CInt(Char.GetNumericValue(s))
            If z Mod 2 = x Then
                digit = (digit * 2)
            End If
            If digit > 9 Then
                digit = digit - 9
            End If
            total = total + digit
        Next

        If total Mod 10 = 0 Then
            MessageBox.Show(StringDecryptor2.GetString(41961574), LookupTables3.DecodeString(41961586), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            MessageBox.Show(LookupTables2.Decode(41961551), StringDecoder3.DecodeString(41961575), MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress

        ' check if the key pressed is a numeric key
        ' a backspace or a decimal point
        If ((e.KeyChar > "/"c) And (e.KeyChar < ":"c) Or (e.KeyChar = Chr(Keys.Back)) Or e.KeyChar = Chr(Keys.Delete)) Then
            ' enter keys as usual
            e.Handled = False
            Exit Sub
        Else
            ' Ignore entry
            e.Handled = True
        End If

        MessageBox.Show(LookupTables3.DecodeString(41961577), StringDecryptor2.GetString(41961562), MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        SharedInput = TextBox10
        Dim atform As New App.Forms.LookupForm
        atform.ShowInTaskbar = False
        atform.ShowDialog()
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles RadioButton3.CheckedChanged

    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        'if textbox is empty alert user to enter a value
        If TextBox1.Text.Trim = StringDecoder.GetString(41961796) Then

            MessageBox.Show(StringDecryptor2.GetString(41961575), LookupTables3.DecodeString(41961846), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox1.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If TextBox2.Text.Trim = LookupTables.Decode(41961839) Then

            MessageBox.Show(LookupTables3.DecodeString(41961587), StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox2.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If TextBox4.Text.Trim = StringDecoder.GetString(41961796) Then

            MessageBox.Show(StringDecryptor2.GetString(41961568), LookupTables3.DecodeString(41961846), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox4.Focus()
            Exit Sub
        End If

        'if textbox is empty alert user to enter a value
        If TextBox5.Text.Trim = LookupTables.Decode(41961839) Then

            MessageBox.Show(LookupTables3.DecodeString(41961596), StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox5.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If MonthBox.Text.Trim = StringDecoder.GetString(41961796) Then

            MessageBox.Show(StringDecryptor2.GetString(41961569), LookupTables3.DecodeString(41961846), MessageBoxButtons.OK, MessageBoxIcon.Error)
            MonthBox.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If YearBox.Text.Trim = LookupTables.Decode(41961839) Then

            MessageBox.Show(LookupTables3.DecodeString(41961597), StringDecryptor2.GetString(41961923), MessageBoxButtons.OK, MessageBoxIcon.Error)
            YearBox.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If RadioButton5.Checked And TextBox7.Text.Trim = LookupTables2.Decode(41961798) Then
            MessageBox.Show(LookupTables2.Decode(41961544), StringDecoder3.DecodeString(41961833), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox7.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If TextBox3.Text.Trim = StringTable.Decode(41961797) Then

            MessageBox.Show(StringDecoder3.DecodeString(41961568), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox3.Focus()
            Exit Sub
        End If
        'if textbox is empty alert user to enter a value
        If TextBox6.Text.Trim = "" Then
            MessageBox.Show("Please enter an amount.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            TextBox6.Focus()
            Exit Sub
        End If
        '###########################################################################################
        'This section allows the employee to enter the information into the database as new entry

        Dim appconnect As New MySqlClient.MySqlConnection
        Dim documentcommand As New MySqlClient.MySqlCommand
        Dim documenttable As New MySqlClient.MySqlDataAdapter

        Dim Atime As String = Date.Now.ToShortTimeString
        Dim Adate As String = Date.Now.ToShortDateString
        Dim acustomerId As String = StringDecoder3.DecodeString(41961738)

        Dim fplace As String = Dialer.MainForm.CountryBox.Text & LookupTables4.Decode(41961736) & Dialer.MainForm.QuantityBox.Text

        Dim sCustID As String = System.DBNull.Value.ToString
        Dim dayYear As String = CStr(DateTimePicker1.Value.Year)
        Dim dayMonth As String = CStr(DateTimePicker1.Value.Month)
        Dim dayDay As String = CStr(DateTimePicker1.Value.Day)
        Dim separator As String = LookupTables.Decode(41961939)
        Dim daycall As String = dayYear & separator & dayMonth & separator & dayDay

        Dim sCtname As String = StringTable.Decode(41961562)
        Dim cCtname As String = StringDecoder3.DecodeString(41961569)
        Dim cihk As String = LookupTables4.Decode(41961975)
        Dim cash As Double = CDbl(TextBox6.Text)

        Dim camount As String = Format(cash, LookupTables.Decode(41961751))
        Dim paymentMethod As String
        If RadioButton1.Checked Then

            paymentMethod = LookupTables4.Decode(41961554)

        End If
        If RadioButton2.Checked Then

            paymentMethod = StringDecoder3.DecodeString(41961572)

        End If
        If RadioButton3.Checked Then

            paymentMethod = StringTable.Decode(41961563)

        End If

        If RadioButton4.Checked Then

            paymentMethod = LookupTables3.DecodeString(41961598)

        End If
        If RadioButton5.Checked Then

            paymentMethod = TextBox7.Text

        End If
        Dim remark As String = MonthBox.Text & StringTable.Decode(41961572) & YearBox.Text

        appconnect.ConnectionString = LookupTables4.Decode(41961793) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder2.GetString(41961804) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder2.GetString(41961805) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806)
        documentcommand.Connection = appconnect

        Try

            appconnect.Open()

            documentcommand.CommandText = StringDecryptor2.GetString(41961570)
            documentcommand.Prepare()

            documentcommand.Parameters.Add(StringTable.Decode(41961732), MainForm.ReceiptBox.Text)
            documentcommand.Parameters.Add(StringDecoder3.DecodeString(41961855), Dialer.MainForm.StatusText.ToString)
            documentcommand.Parameters.Add(LookupTables4.Decode(41961555), daycall)

            documentcommand.Parameters.Add(LookupTables3.DecodeString(41961599), DateTimePicker1.Text)
            documentcommand.Parameters.Add(StringDecoder.GetString(41961567), dayMonth)
            documentcommand.Parameters.Add(StringTable.Decode(41961573), dayYear)
            documentcommand.Parameters.Add(StringDecoder2.GetString(41961564), TextBox2.Text)
            documentcommand.Parameters.Add(StringDecoder3.DecodeString(41961570), cCtname)
            documentcommand.Parameters.Add(LookupTables.Decode(41961564), cihk)
            documentcommand.Parameters.Add(StringDecryptor.DecryptString(41961558), sCtname)

            documentcommand.Parameters.Add(LookupTables4.Decode(41961564), TextBox10.Text)
            documentcommand.Parameters.Add(LookupTables2.Decode(41961545), TextBox1.Text)
            documentcommand.Parameters.Add(StringTable.Decode(41961574), TextBox3.Text)
            documentcommand.Parameters.Add(StringDecryptor2.GetString(41961571), TextBox4.Text)
            documentcommand.Parameters.Add(LookupTables.Decode(41961565), TextBox5.Text)
            documentcommand.Parameters.Add(LookupTables4.Decode(41961565), MonthBox.Text)
            documentcommand.Parameters.Add(LookupTables2.Decode(41961546), YearBox.Text)
            documentcommand.Parameters.Add(StringTable.Decode(41961575), remark)
            documentcommand.Parameters.Add(StringDecoder2.GetString(41961565), camount)
            documentcommand.Parameters.Add(StringDecryptor2.GetString(41961580), TextBox6.Text)
            documentcommand.Parameters.Add(LookupTables.Decode(41961566), TextBox6.Text)
            documentcommand.Parameters.Add(LookupTables4.Decode(41961566), paymentMethod)

            documentcommand.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox(LookupTables2.Decode(41961851) & myerror.Message)
            Exit Sub
        Finally


            If appconnect.State = ConnectionState.Closed Then
            Else

                appconnect.Close()
            End If
        End Try

        OrderInsert()

        fkdollar()

        Me.Hide()

    End Sub

    Private Sub OrderInsert()

        Dim orderConnection As New MySqlClient.MySqlConnection
        Dim orderminorCom As New MySqlClient.MySqlCommand
        Dim openMinorCom As New MySqlClient.MySqlDataAdapter

        Dim Atime As String = Date.Now.ToShortTimeString
        Dim Adate As String = Date.Now.ToShortDateString
        Dim logname As String = LookupTables4.Decode(41961803)

        Dim Amounts As Double = CDbl(TextBox6.Text)
        Dim amountText As String = Format(Amounts, LookupTables.Decode(41961751))

        orderConnection.ConnectionString = StringDecoder2.GetString(41961794) & Dialer.LoginForm.SavedServerBox.Text & LookupTables4.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables4.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables4.Decode(41961792)
        orderminorCom.Connection = orderConnection
        Dim details As String = LookupTables.Decode(41961567) & amountText & LookupTables3.DecodeString(41961592) & DateTimePicker1.Text
        Try
            orderConnection.Open()
            orderminorCom.CommandText = LookupTables3.DecodeString(41961787)
            orderminorCom.Prepare()

            orderminorCom.Parameters.Add(StringDecryptor.DecryptString(41961764), Dialer.MainForm.StatusText.ToString)
            orderminorCom.Parameters.Add(LookupTables2.Decode(41961756), Dialer.LoginForm.SavedUsernameBox.Text)
            orderminorCom.Parameters.Add(StringDecoder2.GetString(41961764), Date.Now.ToShortTimeString)
            orderminorCom.Parameters.Add(StringDecoder2.GetString(41961765), Adate & logname & Atime)
            orderminorCom.Parameters.Add(StringDecoder3.DecodeString(41961771), Adate.ToString)
            orderminorCom.Parameters.Add(StringDecoder.GetString(41961765), details)
            orderminorCom.ExecuteNonQuery()
        Catch myerror As MySql.Data.MySqlClient.MySqlException
            MsgBox(StringDecoder2.GetString(41961851) & myerror.Message)

        Finally


            If orderConnection.State = ConnectionState.Closed Then
            Else

                orderConnection.Close()
            End If
        End Try

    End Sub

End Class
End Namespace
