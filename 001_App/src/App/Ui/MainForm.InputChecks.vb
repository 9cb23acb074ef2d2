Imports MySql.Data.MySqlClient
Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

	Private Sub SaveRecord() 'nuevo pago

		If CountryTextBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197125), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CountryTextBox.Focus()
		ElseIf NotesTextBox.Text.Trim = "" Then
			MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520704), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
			NotesTextBox.Focus()
		ElseIf CodeTextBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197124), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CodeTextBox.Focus()
		ElseIf ZipTextBox.Text.Trim = "" Then
			MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520705), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
			ZipTextBox.Focus()
		ElseIf CheckNameBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197243), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CheckNameBox.Focus()
		ElseIf CheckAddressBox.Text.Trim = "" Then
			MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520706), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CheckAddressBox.Focus()

		ElseIf CheckCityBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197242), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CheckCityBox.Focus()
		ElseIf CheckStateBox.Text.Trim = "" Then
			MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520707), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CheckStateBox.Focus()
		ElseIf CheckZipBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197241), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CheckZipBox.Focus()
		ElseIf BankNameBox.Text.Trim = "" Then
			MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520716), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
			BankNameBox.Focus()
		ElseIf BankStateBox.Text.Trim = ".00" Then
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197240), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
			BankStateBox.Focus()
		ElseIf RadioButton6.Checked = True And PhoneTextBox.Text.Trim = "" Then
			MessageBox.Show(MessageTexts.FirstErrorTexts.GetString(393197229), MessageTexts.SecondErrorTexts.GetString(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
			PhoneTextBox.Focus()
		Else
			Dim sqCon As New MySqlConnection
			Dim sqCom As New MySqlCommand
			Dim sqAdapt As New MySqlDataAdapter

			Dim Tiempo, Fecha, campo1 As String
			Dim leftPaBEN, day As String
			Dim TotalCargo As String

			Tiempo = DateTime.Now.ToShortTimeString
			Fecha = DateTime.Now.ToShortDateString
			campo1 = "1"
			leftPaBEN = Global.Billing.MainForm.EntryTextBox04.Text + "," + Global.Billing.MainForm.EntryTextBox06.Text
			Dim ds As String = DBNull.Value.ToString

			' actualiza leftMes, leftDia, leftAño con datos de StartDatePicker2.Value
			Dim leftAño As String
			leftAño = StartDatePicker2.Value.Year
			Dim leftMes As String
			leftMes = StartDatePicker2.Value.Month
			Dim leftDia As String
			leftDia = StartDatePicker2.Value.Day
			Dim fechaCHT As String = "-"
			Dim QKN As String = leftAño & fechaCHT & leftMes & fechaCHT & leftDia

			' valores x default
			Dim Campo36DIGIT4 As String
			Dim Campo37DIGIT2 As String
			Dim Valor As Double
			Campo36DIGIT4 = "."
			Campo37DIGIT2 = "."
			If Not Double.TryParse(ZipTextBox.Text, Valor) Then
				MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520705), MessageTexts.SharedErrorTexts.GetText(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
				ZipTextBox.Focus()
				Exit Sub
			End If
			day = Format(Valor, "0.00")

			If OptionDefaultRadio.Checked = True Then
				TotalCargo = "."
			End If
			If OptionNoneRadio.Checked = True Then
				TotalCargo = "."
			End If
			If OptionSelectedRadio.Checked = True Then
				TotalCargo = "70"
			End If
			If OptionAllRadio.Checked = True Then
				TotalCargo = "0.00"
			End If
			If OptionPagesRadio.Checked = True Then
				TotalCargo = SearchTextBox2.Text
			End If

			sqCon.ConnectionString = "server=" + Global.App.Controls.LoginForm._lastServerBox.Text + ";userid=" + Global.App.Controls.LoginForm._lastUserBox.Text + ";password=" + Global.App.Controls.LoginForm._lastPasswordBox.Text + ";database=COLLECTIONSMAXADMIN"

			sqCom.Connection = sqCon

			Try
				sqCon.Open()

				sqCom.CommandText = "insert into NUEVOPAGO values(@5,@6,@4,@9,@8,@7,@10,@11,@12,@13,@14,@15,@16,@17,@18,@19,@20,@21,@22,@23,@24,@25,@26,@27,@28,@29,@30,@31,@32,@33,@34,@35,@36,@37,@38,@39, @40, @41, @42, @43, @44, @45, @46, @47, @48)"

				sqCom.Prepare()
				sqCom.Parameters.Add("@4", Global.Billing.MainForm.EntryTextBox30.Text)

				sqCom.Parameters.Add("@5", QKN)
				sqCom.Parameters.Add("@6", StartDatePicker2.Text)
				sqCom.Parameters.Add("@7", leftMes)
				sqCom.Parameters.Add("@8", leftAño)
				sqCom.Parameters.Add("@10", CheckNameBox.Text)
				sqCom.Parameters.Add("@9", Campo37DIGIT2)
				sqCom.Parameters.Add("@11", Global.Billing.MainForm.EntryTextBox48.Text)
				sqCom.Parameters.Add("@12", Campo36DIGIT4)
				sqCom.Parameters.Add("@13", CheckAddressBox.Text)
				sqCom.Parameters.Add("@14", CheckCityBox.Text)
				sqCom.Parameters.Add("@15", CheckStateBox.Text)
				sqCom.Parameters.Add("@16", CheckZipBox.Text)
				sqCom.Parameters.Add("@17", BankNameBox.Text)
				sqCom.Parameters.Add("@18", BankAddressBox.Text)
				sqCom.Parameters.Add("@19", BankCityBox.Text)
				sqCom.Parameters.Add("@20", BankStateBox.Text)
				sqCom.Parameters.Add("@21", BankZipBox.Text)
				sqCom.Parameters.Add("@22", BankPhoneBox.Text)
				sqCom.Parameters.Add("@23", CountryTextBox.Text)
				sqCom.Parameters.Add("@24", NotesTextBox.Text)
				sqCom.Parameters.Add("@25", CodeTextBox.Text)
				sqCom.Parameters.Add("@26", day)
				sqCom.Parameters.Add("@27", ZipTextBox.Text)
				sqCom.Parameters.Add("@28", ZipTextBox.Text)
				sqCom.Parameters.Add("@29", TotalCargo)
				sqCom.Parameters.Add("@30", Label6.Text)
				sqCom.Parameters.Add("@31", ds)
				sqCom.Parameters.Add("@32", ds)
				sqCom.Parameters.Add("@33", ds)
				sqCom.Parameters.Add("@34", ds)
				sqCom.Parameters.Add("@38", ds)
				sqCom.Parameters.Add("@36", ds)
				sqCom.Parameters.Add("@37", ds)
				sqCom.Parameters.Add("@35", ds)
				sqCom.Parameters.Add("@39", ds)
				sqCom.Parameters.Add("@40", ds)
				sqCom.Parameters.Add("@41", ds)
				sqCom.Parameters.Add("@42", ds)
				sqCom.Parameters.Add("@43", ds)
				sqCom.Parameters.Add("@44", ds)
				sqCom.Parameters.Add("@45", ds)
				sqCom.Parameters.Add("@46", ds)
				sqCom.Parameters.Add("@47", ds)
				sqCom.Parameters.Add("@48", ds)


				sqCom.ExecuteNonQuery()

			Catch ex As MySqlException
				MsgBox(MessageTexts.SeventhErrorTexts.GetString(393197312) & ex.Message)
			Finally
				If sqCon.State <> ConnectionState.Closed Then
					sqCon.Close()
				End If
			End Try

			Me.Hide()
		End If
	End Sub

	Private Sub RestrictToDigits(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles ZipTextBox.KeyPress
		If Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58 Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
			e.Handled = False
		Else
			e.Handled = True
			MessageBox.Show(MessageTexts.SharedErrorTexts.GetText(393197150), CaptionTexts.ErrorCaptions.GetString(1577520805), MessageBoxButtons.OK, MessageBoxIcon.Error)
		End If
	End Sub

	Private Sub FormatTextOnChange(sender As Object, e As System.EventArgs) Handles ZipTextBox.TextChanged
		If ZipTextBox.Text <> MessageTexts.SharedErrorTexts.GetText(393197357) Then
			Label6.Text = ConvertAmount(ZipTextBox.Text)
		End If
	End Sub

	Private Sub AcceptDigitsOnly(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles SearchTextBox.KeyPress
		Dim val As Integer
		val = 1

		Do While val = 1
			If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
				e.Handled = False
				Exit Sub
			Else
				e.Handled = True
				MessageBox.Show(MessageTexts.FifthErrorTexts.GetString(393197217), MessageTexts.SixthErrorTexts.GetString(393197216), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If
		Loop
	End Sub

	Private Sub ValidateKeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles PaymentAmountPositiveBox.KeyPress
		Dim val As Integer
		val = 1

		Do While val = 1
			If (Asc(e.KeyChar) > 47 And Asc(e.KeyChar) < 58) Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 46 Then
				val = 2
			Else
				e.Handled = True
				MessageBox.Show(MessageTexts.SeventhErrorTexts.GetString(393197227), MessageTexts.EighthErrorTexts.GetString(393197237), MessageBoxButtons.OK, MessageBoxIcon.Error)
				Exit Sub
			End If

			Do While val = 2
				e.Handled = False
				Exit Sub
			Loop
		Loop
	End Sub

	Private Sub FormatTextLoop(sender As Object, e As System.EventArgs) Handles SearchTextBox.TextChanged
		If SearchTextBox.Text <> MessageTexts.SeventhErrorTexts.GetString(393197363) Then
			Label7.Text = ConvertAmount(SearchTextBox.Text)
		End If
	End Sub

	Private Sub UpdateFormattedText(sender As Object, e As System.EventArgs) Handles FilterTextBox2.TextChanged
		Dim val As Integer
		val = 0

		Do While val = 0
			If FilterTextBox2.Text = "" & MessageTexts.SecondErrorTexts.GetString(393197369) & "" Then
				val = 1
			Else
				val = 2
			End If

			Do While val = 1
				Exit Sub
			Loop
			Label10.Text = ConvertAmount(FilterTextBox2.Text)
			Exit Do
		Loop
	End Sub

	Private Sub HandleEmptyEvent(sender As Object, e As System.EventArgs)

	End Sub

	Private Sub LoadDefaultValues(sender As Object, e As System.EventArgs) Handles CheckNameBox.DoubleClick
		CheckNameBox.Text = Global.Billing.MainForm.EntryTextBox07.Text
		CheckAddressBox.Text = Global.Billing.MainForm.DescriptionBox.Text
		CheckCityBox.Text = Global.Billing.MainForm.CategoryBox.Text
		CheckStateBox.Text = Global.Billing.MainForm.DateBox.Text
		CheckZipBox.Text = Global.Billing.MainForm.AddressBox.Text
	End Sub

	Private Sub ValidateLuhnNumber(sender As Object, e As System.EventArgs) Handles CardNumberBox.Leave

		If CardNumberBox.Text.Trim = "" Then
			MessageBox.Show(MessageTexts.FirstErrorTexts.GetString(393197151), MessageTexts.SecondErrorTexts.GetString(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
			CardNumberBox.Focus()
			Exit Sub
		End If

		Dim cadena As Integer
		Dim nro As Integer
		Dim suma As Integer
		Dim y As Integer
		Dim i As Integer

		Dim digitos As String = CardNumberBox.Text.Replace(" ", "").Replace("-", "")
		cadena = digitos.Length
		y = cadena Mod 2
		suma = 0

		For i = 0 To cadena - 1

			Dim num As Char = digitos.Chars(i)
			nro = Char.GetNumericValue(num)

			If i Mod 2 = y Then
				nro = nro * 2
			End If

			If nro > 9 Then
				nro = nro - 9
			End If

			suma = suma + nro
		Next

		If suma Mod 10 = 0 Then
			MessageBox.Show(MessageTexts.SecondErrorTexts.GetString(393197231), MessageTexts.FirstErrorTexts.GetString(393197223), MessageBoxButtons.OK, MessageBoxIcon.None)
			Exit Sub
		Else
			MessageBox.Show(MessageTexts.SixthErrorTexts.GetString(393197223), MessageTexts.FifthErrorTexts.GetString(393197216), MessageBoxButtons.OK, MessageBoxIcon.Error)
			Exit Sub
		End If
	End Sub

	Private Sub ResetFirstField(sender As Object, e As System.EventArgs) Handles OtherNameBox.DoubleClick
		OtherNameBox.Text = Global.Billing.MainForm.EntryTextBox07.Text
	End Sub

	Private Sub CloseForm() Handles ImageButton2.Click
		Me.Hide()
	End Sub

	Private Sub RunAllChecks() Handles SaveButton.Click
		Dim varSelect As Integer
		varSelect = 0

		Do While varSelect = 0
			If RadioButton1.Checked = True Then
				varSelect = 3
			Else
				varSelect = 4
			End If

			Do While varSelect = 3
				SaveRecord()
				varSelect = 2
			Loop

			Do While varSelect = 4
				If RadioButton2.Checked = True Then
					varSelect = 5
				Else
					varSelect = 1
				End If

				Do While varSelect = 5
					UpdateRegistration()
					varSelect = 2
					Exit Do
				Loop

				Do While varSelect = 1
					SaveRegistration()
					varSelect = 2
				Loop
			Loop
		Loop


	End Sub

End Class
End Namespace
