Imports MySql.Data.MySqlClient
Imports Dialer
Namespace App.Login
Friend NotInheritable Class BookingForm
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub BalanceMoove_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This shows the account from the main window. OK_Click later overwrites that same box
        ' with the new number.
        TitleLabel.Text = MainForm.EmailBox2.Text
        PrefixBox.Focus()

    End Sub
    Private Sub MoovingMoney()
        'Переносим в кассу
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim time As String = DateTime.Now.ToShortTimeString
        Dim data As String = DateTime.Now.ToShortDateString
        Dim type As String = "Перемещение средств"
        Dim newstr As String = " с "
        Dim comment As String = "Принято по ордеру"
        Dim operacionname As String = "Приход"

        myConnection.ConnectionString = "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Host=" & Dialer.LoginForm.SavedServerBox.Text & "; Protocol=TCP;Port=3306;database=" & _
        Dialer.LoginForm.SavedUsernameBox.Text & ";Allow zero datetime=True;Character Set=utf8"

        myCommand.Connection = myConnection

        Try
            myConnection.Open()
            myCommand.CommandText = "INSERT INTO TR_CashMoneyList(Ttid,DocNumber,TrName,TrDate,Summka,Summka2,CashIN,TypeOfOperacion) VALUES(?Ttid,?DocNumber,?TrName,?TrDate,?Summka,?Summka2,?CashIN,?TypeOfOperacion)"
            myCommand.Prepare()
            Dim docnumber As String = PrefixBox.Text & "/" & CheckDigitsBox.Text & "/" & YearBox.Text
            myCommand.Parameters.Add("?Ttid", MainForm.StatusText.ToString)
            myCommand.Parameters.Add("?DocNumber", docnumber)
            myCommand.Parameters.Add("?TrName", MainForm.NameBox.Text)
            myCommand.Parameters.Add("?TrDate", operacionname)
            myCommand.Parameters.Add("?Summka", comment)
            myCommand.Parameters.Add("?Summka2", type)
            myCommand.Parameters.Add("?CashIN", MainForm.CountryBox.Text)
            myCommand.Parameters.Add("?TypeOfOperacion", MainForm.QuantityBox.Text)
            myCommand.Parameters.Add("?TrTime", MainForm.SharedTextBox30.Text)
            myCommand.Parameters.Add("?Url", MainForm.AddressBox2.Text)
            myCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Ошибка при записи расходной операции в ченожеские деньги : " & myerror.Message)
        Finally
            ' The connection is closed only if Open got as far as opening it.
            If myConnection.State = ConnectionState.Closed Then
            Else
                myConnection.Close()
            End If
        End Try
    End Sub
    Private Sub MoovingCash()
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim time As String = DateTime.Now.ToShortTimeString
        Dim data As String = DateTime.Now.ToShortDateString
        Dim type As String = "Перемещение"


        myConnection.ConnectionString = "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Host=" & Dialer.LoginForm.SavedServerBox.Text & "; Protocol=TCP;Port=3306;database=" & _
        Dialer.LoginForm.SavedUsernameBox.Text & ";Allow zero datetime=True;Character Set=utf8"

        Dim slash As String = "/"
        Dim docnumber As String = PrefixBox.Text & slash & CheckDigitsBox.Text & slash & YearBox.Text

        myCommand.Connection = myConnection

        Dim comment As String
        ' A trimmed "-" in EmailBox2 means there is no account to name, so the comment carries
        ' only the number.
        If MainForm.EmailBox2.Text.Trim = "-" Then
            comment = "Приход средств " & docnumber
        Else
            comment = "Приход средств с счета " & MainForm.EmailBox2.Text & " согласно " & docnumber
        End If
        ' When all three boxes hold "####", this replaces the comment built above.
        If PrefixBox.Text.Trim = "####" And CheckDigitsBox.Text = "####" And YearBox.Text = "####" Then
            comment = "Приход от " & MainForm.EmailBox2.Text
        End If
        Try
            myConnection.Open()

            myCommand.CommandText = "insert into allbalances(PID,TrName,TrTime,TimeOperacion,TrDate,ReportDate,Summka,Summka2,CashIN,CashOut) values (?PID,?TrName,?TrTime,?TimeOperacion,?TrDate,?ReportDate,?Summka,?Summka2,?CashIN,?CashOut)"
            myCommand.Prepare()
            myCommand.Parameters.Add("?PID", MainForm.StatusText.ToString)
            myCommand.Parameters.Add("?TrName", Dialer.LoginForm.SavedUsernameBox.Text)
            myCommand.Parameters.Add("?TrTime", DateTime.Now.ToShortTimeString)
            myCommand.Parameters.Add("?TimeOperacion", data & type & time)
            myCommand.Parameters.Add("?TrDate", data.ToString)
            myCommand.Parameters.Add("?ReportDate", comment)
            ' The insert names these four too; the form holds no amounts for them, so they stay empty.
            myCommand.Parameters.Add("?Summka", DBNull.Value)
            myCommand.Parameters.Add("?Summka2", DBNull.Value)
            myCommand.Parameters.Add("?CashIN", DBNull.Value)
            myCommand.Parameters.Add("?CashOut", DBNull.Value)
            myCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Ошибка при записи расходной операции в сальдо : " & myerror.Message)
        Finally
            If myConnection.State = ConnectionState.Closed Then
            Else
                myConnection.Close()
            End If
        End Try

    End Sub
    Private Sub DataGridToTextBox()

        'Выводим ряды истории в таблицу 
        Dim time As String = DateTime.Now.ToShortTimeString
        Dim data As String = DateTime.Now.ToShortDateString
        Dim type As String = "Перемещение средств"

        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' The table is cleared first so it holds only the fetched row. If the query fails, it
        ' stays empty.
        MainForm.DataTable7.Clear()
        Dim id, str1 As String
        id = MainForm.StatusText
        ' Only the newest row for this Ttid is read, so calling this after the inserts picks up
        ' the row just added.
        str1 = "select * from TR_CashMoneyList where Ttid = ?Ttid order by Tid desc limit 1"

        myConnection.ConnectionString = "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Host=" & Dialer.LoginForm.SavedServerBox.Text & ";" _
              & "Protocol=TCP;Port=3306;database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Allow zero datetime=True;Character Set=utf8"

        Try
            myConnection.Open()
            Try
                myCommand.Connection = myConnection
                myCommand.CommandText = str1
                myCommand.Parameters.Add("?Ttid", id)
                da.SelectCommand = myCommand
                da.Fill(MainForm.DataTable7)
            Catch myerror As MySqlException
                MsgBox("Ошибка при заполнении НАД грида:" & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Ошибка при подключении к базе данных: " & myerror.Message)
        Finally
            If myConnection.State = ConnectionState.Closed Then
            Else
                myConnection.Close()
            End If
        End Try
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrefixBox.TextChanged
        ' The one exempt value leaves through Exit Sub, so it skips both the numeric check and the
        ' move to the next box.
        Select Case PrefixBox.Text
            Case Is = "сентябрь"
                Exit Sub
            Case Else
                ' Non-numeric text clears the box. The check runs on every keystroke, so it
                ' rejects each character as it is typed.
                If Not IsNumeric(PrefixBox.Text) Then
                    MessageBox.Show("Необходимо ввести номер", "Недопустимое значение!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    PrefixBox.Focus()
                    PrefixBox.Clear()
                End If
        End Select
        If Len(PrefixBox.Text) = 3 Then CheckDigitsBox.Focus()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDigitsBox.TextChanged
        Select Case CheckDigitsBox.Text
            Case Is = "ФевральАЛЯМ!"
                Exit Sub
            Case Else
                If Not IsNumeric(CheckDigitsBox.Text) Then
                    MessageBox.Show("Необходимо ввести номер", "Недопустимое значение!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    CheckDigitsBox.Focus()
                    CheckDigitsBox.Clear()
                End If
        End Select
        ' Three characters match this box's MaxLength, so focus moves on once it is full.
        If Len(CheckDigitsBox.Text) = 3 Then YearBox.Focus()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearBox.TextChanged
        Select Case YearBox.Text
            Case Is = "61выв"
                Exit Sub
            Case Else
                If Not IsNumeric(YearBox.Text) Then
                    MessageBox.Show("Необходимо ввести номер", "Недопустимое значение!", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    YearBox.Focus()
                    YearBox.Clear()
                End If
        End Select
        ' Four characters fill the year box, so focus jumps to SaveButton.
        If Len(YearBox.Text) = 4 Then SaveButton.Focus()
    End Sub

    Private Sub MooveCancel_Click() Handles CancelButton.Click
        ' The form is hidden, not closed, so the instance and the typed values remain.
        Me.Hide()

    End Sub

    ''' <summary>
    ''' Runs the rename first, then the optional cash-list entry, the balance entry, the reload, and
    ''' finally hands the number to the main window. Each step catches only MySqlException and shows
    ''' a message, so a failed step does not stop the later ones.
    ''' </summary>
    Private Sub OK_Click() Handles SaveButton.Click
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim slash As String = "/"
        Dim newstring As String
        ' With "12", "345" and "2011" in the boxes this gives "12/345/2011". The other methods
        ' build the same format.
        newstring = PrefixBox.Text & slash & CheckDigitsBox.Text & slash & YearBox.Text
        ' Only this exact combination of box values replaces the three-part number with the single
        ' word.
        If PrefixBox.Text.Trim = "####" And CheckDigitsBox.Text.Trim = "####" And YearBox.Text.Trim = "сентябрь" Then newstring = "сентябрь"
        myConnection.ConnectionString = "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";Host=" & Dialer.LoginForm.SavedServerBox.Text & "; Protocol=TCP;Port=3306;database=" & _
        Dialer.LoginForm.SavedUsernameBox.Text & ";Allow zero datetime=True;Character Set=utf8"

        myCommand.Connection = myConnection
        ' Every row whose Ttid equals MainForm.StatusText gets the new number, not just one row.
        myCommand.CommandText = "UPDATE TR_CashMoneyList SET DocNumber = (?DocNumber) WHERE Ttid = (?Ttid)"

        myCommand.Parameters.Add("?Ttid", MainForm.StatusText.ToString)
        myCommand.Parameters.Add("?DocNumber", newstring)
        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Ошибка при ИСПРАВЛЕНИИ расходной операции в таблицу кассовых поступлений: " & myerror.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try

        ' This adds a new TR_CashMoneyList row only when the box is ticked, and the designer
        ' leaves it ticked.
        If ActiveCheckBox.Checked Then MoovingMoney()

        MoovingCash()
        DataGridToTextBox()

        ' This must stay after MoovingCash, which builds its comment from MainForm.EmailBox2.Text.
        ' Writing the new number earlier would put it in place of the account in that comment.
        MainForm.EmailBox2.Text = newstring
        Me.Hide()
        MainForm.ContextBox.Text = "Да"
    End Sub

End Class
End Namespace
