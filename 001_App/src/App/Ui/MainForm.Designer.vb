Imports MySql.Data.MySqlClient
Imports System.Data.OleDb
Imports C1.Win.C1FlexGrid

Namespace App.Ui
    Partial Public NotInheritable Class MainForm
        Inherits Form

        Private Sub SaveRegistration()
            Dim AccountType As String
            If OtherNameBox.Text.Trim = MessageTexts.ThirdErrorTexts.GetText(393197363) Then
                MessageBox.Show(MessageTexts.EighthErrorTexts.GetText(393197240), MessageTexts.SeventhErrorTexts.GetText(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
                OtherNameBox.Focus()
                Exit Sub
            End If

            If FilterTextBox2.Text.Trim = MessageTexts.FourthErrorTexts.GetText(393197369) Then
                MessageBox.Show(MessageTexts.SeventhErrorTexts.GetText(393197238), MessageTexts.EighthErrorTexts.GetText(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
                FilterTextBox2.Focus()
                Exit Sub
            End If

            If RadioButton6.Checked = True And PhoneTextBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
                MessageBox.Show(MessageTexts.FifthErrorTexts.GetText(393197224), MessageTexts.SixthErrorTexts.GetText(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
                PhoneTextBox.Focus()
                Exit Sub

            End If
            Dim oCon As New MySqlConnection
            Dim oCmd As New MySqlCommand
            Dim oDa As New MySqlDataAdapter
            Dim Time As String = Date.Now.ToShortTimeString
            Dim RunDate As String = Date.Now.ToShortDateString
            '/////Common Variables to Every Payment, the remaining fields will be 
            '/////completed.
            Dim PaymentStatus As String = MessageTexts.FifthErrorTexts.GetText(393197062)
            Dim UserName As String = Global.Billing.MainForm.EntryTextBox04.Text & MessageTexts.FirstErrorTexts.GetText(393197070) & Global.Billing.MainForm.EntryTextBox06.Text
            Dim nullValue As String = DBNull.Value.ToString
            Dim Year As String = CStr(EndDatePicker.Value.Year)
            Dim Month As String = CStr(EndDatePicker.Value.Month)
            Dim Day As String = CStr(EndDatePicker.Value.Day)
            Dim Separator As String = MessageTexts.ThirdErrorTexts.GetText(393197537)
            Dim DueDate As String = Year & Separator & Month & Separator & Day
            Dim Remarks As String = CaptionTexts.ErrorCaptions.GetText(1577520708)
            Dim TypeOfPayment As String
            If RadioButton3.Checked = True Then
                TypeOfPayment = MessageTexts.EighthErrorTexts.GetText(393197247)
            End If
            If RadioButton4.Checked = True Then
                TypeOfPayment = MessageTexts.ThirdErrorTexts.GetText(393197238)
            End If
            If RadioButton5.Checked = True Then
                TypeOfPayment = MessageTexts.SecondErrorTexts.GetText(393197232)
            End If
            If RadioButton6.Checked = True Then
                TypeOfPayment = PhoneTextBox.Text
            End If
            If RadioButton22.Checked = True Then
                TypeOfPayment = MessageTexts.FourthErrorTexts.GetText(393197222)
            End If
            If Not IsNumeric(FilterTextBox2.Text) Then
                MessageBox.Show(MessageTexts.SeventhErrorTexts.GetText(393197238), MessageTexts.EighthErrorTexts.GetText(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
                FilterTextBox2.Focus()
                Exit Sub
            End If
            Dim temp = CDbl(FilterTextBox2.Text)
            Dim AmountPaid As String = Format(temp, MessageTexts.EighthErrorTexts.GetText(393197147))
            '//Adding the Account Type//
            If OtherOption.Checked = True Then
                AccountType = MessageTexts.FourthErrorTexts.GetText(393197221)
            End If
            If FemaleOption.Checked = True Then
                AccountType = MessageTexts.FirstErrorTexts.GetText(393197225)
            End If
            If MaleOption.Checked = True Then
                AccountType = MessageTexts.FifthErrorTexts.GetText(393197231)
            End If
            If YesOption.Checked = True Then
                AccountType = CaptionTexts.ErrorCaptions.GetText(1577520709)
            End If
            If NoOption.Checked Then
                AccountType = NameTextBox.Text
            End If

            oCon.ConnectionString = MessageTexts.FifthErrorTexts.GetText(393197375) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.SixthErrorTexts.GetText(393197369) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.SixthErrorTexts.GetText(393197368) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.SixthErrorTexts.GetText(393197375)
            oCmd.Connection = oCon

            Try
                oCon.Open()
                oCmd.CommandText = MessageTexts.FourthErrorTexts.GetText(393197220)
                oCmd.Prepare()
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197372), Global.Billing.MainForm.EntryTextBox30.Text)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520710), DueDate)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197239), EndDatePicker.Text)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197230), Month)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197236), Year)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197126), OtherNameBox.Text)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197246), TypeOfPayment)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197219), Global.Billing.MainForm.EntryTextBox48.Text)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197140), Remarks)
                oCmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197142), nullValue)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197141), nullValue)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197127), nullValue)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197092), nullValue)
                oCmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197121), nullValue)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197154), nullValue)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197126), nullValue)
                oCmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197124), nullValue)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520829), nullValue)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197131), nullValue)
                oCmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197141), nullValue)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197100), nullValue)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197126), nullValue)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197144), AmountPaid)
                If RadioButton22.Checked = True Then
                    Dim ref = CDbl(FilterTextBox2.Text) * -1
                    oCmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197120), ref.ToString)
                Else
                    oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197245), FilterTextBox2.Text)
                End If
                oCmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197211), FilterTextBox2.Text)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197238), AccountType)
                oCmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197237), Label10.Text)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197227), nullValue)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197060), nullValue)
                oCmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197127), nullValue)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197163), nullValue)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197167), nullValue)
                oCmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197210), nullValue)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520845), nullValue)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197237), nullValue)
                oCmd.ExecuteNonQuery()


            Catch mySQLEx As MySqlException
                MsgBox(MessageTexts.FifthErrorTexts.GetText(393197373) & mySQLEx.Message)
            Finally
                If oCon.State <> ConnectionState.Closed Then oCon.Close()
            End Try

            Me.Hide()
        End Sub

        Private Sub UpdateRegistration()

            Dim ExpirationDate As String
            If CardNumberBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
                MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197151), MessageTexts.SecondErrorTexts.GetText(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardNumberBox.Focus()
                Exit Sub
            End If

            If CardNameBox.Text.Trim = MessageTexts.SixthErrorTexts.GetText(393197374) Then
                MessageBox.Show(MessageTexts.SecondErrorTexts.GetText(393197149), MessageTexts.FirstErrorTexts.GetText(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardNameBox.Focus()
                Exit Sub
            End If

            If CardAddressBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
                MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197150), MessageTexts.SecondErrorTexts.GetText(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardAddressBox.Focus()
                Exit Sub
            End If

            If CardZipCodeBox.Text.Trim = MessageTexts.SixthErrorTexts.GetText(393197374) Then
                MessageBox.Show(MessageTexts.SecondErrorTexts.GetText(393197236), MessageTexts.FirstErrorTexts.GetText(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardZipCodeBox.Focus()
                Exit Sub
            End If

            If CardExpirationMonthBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
                MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197224), MessageTexts.SecondErrorTexts.GetText(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardExpirationMonthBox.Focus()
                Exit Sub
            End If

            If CardExpirationYearBox.Text.Trim = MessageTexts.SixthErrorTexts.GetText(393197374) Then
                MessageBox.Show(MessageTexts.SecondErrorTexts.GetText(393197227), MessageTexts.FirstErrorTexts.GetText(393197373), MessageBoxButtons.OK, MessageBoxIcon.Error)
                CardExpirationYearBox.Focus()
                Exit Sub
            End If

            If ThreeDigitNumberBox.Text.Trim = MessageTexts.FifthErrorTexts.GetText(393197341) Then
                MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197231), MessageTexts.SecondErrorTexts.GetText(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
                ThreeDigitNumberBox.Focus()
                Exit Sub
            End If



            If RadioButton6.Checked = True And PhoneTextBox.Text.Trim = MessageTexts.EighthErrorTexts.GetText(393197354) Then
                MessageBox.Show(MessageTexts.EighthErrorTexts.GetText(393197244), MessageTexts.SeventhErrorTexts.GetText(393197361), MessageBoxButtons.OK, MessageBoxIcon.Error)
                PhoneTextBox.Focus()
                Exit Sub

            End If

            ExpirationDate = CardExpirationMonthBox.Text & MessageTexts.ThirdErrorTexts.GetText(393197174) & CardExpirationYearBox.Text


            Dim oCon As New MySqlConnection
            Dim oCmd As New MySqlCommand
            Dim oDa As New MySqlDataAdapter
            Dim Time As String = Date.Now.ToShortTimeString
            Dim RunDate As String = Date.Now.ToShortDateString
            '/////Common Variables to Every Payment, the remaining fields will be 
            '/////completed.
            Dim PaymentStatus As String = MessageTexts.SeventhErrorTexts.GetText(393197392)
            Dim UserName As String = Global.Billing.MainForm.EntryTextBox04.Text & MessageTexts.SharedErrorTexts.GetText(393197074) & Global.Billing.MainForm.EntryTextBox06.Text
            Dim nullValue As String = DBNull.Value.ToString
            Dim Year As String = CStr(StartDatePicker.Value.Year)
            Dim Month As String = CStr(StartDatePicker.Value.Month)
            Dim Day As String = CStr(StartDatePicker.Value.Day)
            Dim Separator As String = CaptionTexts.ErrorCaptions.GetText(1577520711)
            Dim DueDate As String = Year & Separator & Month & Separator & Day
            Dim MonthsWorthPaid As String = MessageTexts.FirstErrorTexts.GetText(393197230)
            Dim Remarks As String = MessageTexts.FourthErrorTexts.GetText(393197209)

            Dim TypeOfPayment As String
            ''//Checking the Payment Type
            If Not IsNumeric(SearchTextBox.Text) Then
                MessageBox.Show(MessageTexts.SeventhErrorTexts.GetText(393197238), MessageTexts.EighthErrorTexts.GetText(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
                SearchTextBox.Focus()
                Exit Sub
            End If
            Dim amt = CDbl(SearchTextBox.Text)
            Dim AmountPaid As String = Format(amt, MessageTexts.EighthErrorTexts.GetText(393197147))
            If Me.OptionMixedRadio.Checked = True Then
                TypeOfPayment = MessageTexts.FourthErrorTexts.GetText(393197221)
            End If
            If Me.OptionOldestRadio.Checked = True Then
                TypeOfPayment = MessageTexts.FirstErrorTexts.GetText(393197225)
            End If
            If Me.OptionLatestRadio.Checked = True Then
                TypeOfPayment = MessageTexts.FifthErrorTexts.GetText(393197231)
            End If
            If Me.OptionFixedRadio.Checked = True Then
                TypeOfPayment = CaptionTexts.ErrorCaptions.GetText(1577520709)
            End If
            If Me.OptionCustomRadio.Checked Then
                TypeOfPayment = Me.FilterTextBox.Text
            End If
            oCon.ConnectionString = MessageTexts.FifthErrorTexts.GetText(393197375) & Global.App.Controls.LoginForm._lastServerBox.Text & MessageTexts.SixthErrorTexts.GetText(393197369) & Global.App.Controls.LoginForm._lastUserBox.Text & MessageTexts.SixthErrorTexts.GetText(393197368) & Global.App.Controls.LoginForm._lastPasswordBox.Text & MessageTexts.SixthErrorTexts.GetText(393197375)
            oCmd.Connection = oCon
            Try
                oCon.Open()
                oCmd.CommandText = MessageTexts.FourthErrorTexts.GetText(393197220)
                oCmd.Prepare()
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197372), Global.Billing.MainForm.EntryTextBox30.Text)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520710), DueDate)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197239), StartDatePicker.Text)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197230), Month)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197236), Year)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197126), CardNameBox.Text)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197246), Remarks)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197219), Global.Billing.MainForm.EntryTextBox48.Text)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197140), MonthsWorthPaid)
                oCmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197142), nullValue)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197141), nullValue)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197127), nullValue)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197092), nullValue)
                oCmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197121), nullValue)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197154), nullValue)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197126), nullValue)
                oCmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197124), nullValue)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520829), nullValue)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197131), nullValue)
                oCmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetText(393197141), nullValue)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197100), nullValue)
                oCmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetText(393197126), nullValue)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197144), AmountPaid)
                oCmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetText(393197120), SearchTextBox.Text)
                oCmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetText(393197125), SearchTextBox.Text)
                oCmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetText(1577520830), TypeOfPayment)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197130), Label7.Text)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197229), CategoryCombo.Text)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197060), CardNumberBox.Text)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197235), ThreeDigitNumberBox.Text)
                oCmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetText(393197208), CardAddressBox.Text)
                oCmd.Parameters.Add(MessageTexts.SecondErrorTexts.GetText(393197226), CardZipCodeBox.Text)
                oCmd.Parameters.Add(MessageTexts.FifthErrorTexts.GetText(393197228), CardExpirationMonthBox.Text)
                oCmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197179), CardExpirationYearBox.Text)
                oCmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetText(393197234), ExpirationDate)
                oCmd.ExecuteNonQuery()

            Catch mySQLEx As MySqlException
                MsgBox(CaptionTexts.ErrorCaptions.GetText(1577521119) & mySQLEx.Message)
            Finally
                If oCon.State <> ConnectionState.Closed Then oCon.Close()
            End Try

            Me.Hide()

        End Sub
    End Class
End Namespace
