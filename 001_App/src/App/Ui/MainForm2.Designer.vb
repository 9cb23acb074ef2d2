Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits Form

    Public Shared Remainder As Decimal

    Private Sub RecalculateBudget()
        CheckBox3.Checked = True
        Dim rate1 As Decimal = CDec(Label7.Text.Trim())
        Dim rate2 As Decimal = CDec(Label15.Text.Trim())
        Dim rate3 As Decimal = CDec(Label16.Text.Trim())
        Dim rate4 As Decimal = CDec(Label17.Text.Trim())
        Dim rate5 As Decimal = CDec(Label18.Text.Trim())
        Dim rate6 As Decimal = CDec(Label19.Text.Trim())
        Dim rate7 As Decimal = CDec(TitleLabel.Text.Trim())
        Dim rate8 As Decimal = CDec(StatusLabel2.Text.Trim())
        Dim rate9 As Decimal = CDec(FooterLabel.Text.Trim())
        Dim total As Decimal = rate1 + rate2 + rate3 + rate4 + rate5 + rate6 + rate7 + rate8 + rate9

        If CDbl(total) <> 0 Then
            If CDbl(rate1) > 0 Then
                Dim percent As Decimal = CDec(Label7.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    UserTextBox.Text = Format(shown, MessageTexts.EighthErrorTexts.GetText(393197276))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate2) > 0 Then
                Dim percent As Decimal = CDec(Label15.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    PasswordTextBox.Text = Format(shown, MessageTexts.SecondErrorTexts.GetText(393197278))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate3) > 0 Then
                Dim percent As Decimal = CDec(Label16.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    Me.EmailTextBox.Text = Format(shown, MessageTexts.SharedErrorTexts.LookupText(393197273))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate4) > 0 Then
                Dim percent As Decimal = CDec(Label17.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    Me.PhoneTextBox.Text = Format(shown, MessageTexts.FourthErrorTexts.GetText(393197256))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate5) > 0 Then
                Dim percent As Decimal = CDec(Label18.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    Me.AddressTextBox.Text = Format(shown, MessageTexts.SeventhErrorTexts.GetText(393197267))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate6) > 0 Then
                Dim percent As Decimal = CDec(Label19.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    Me.CityTextBox.Text = Format(shown, MessageTexts.SharedErrorTexts.LookupText(393197273))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate7) > 0 Then
                Dim percent As Decimal = CDec(TitleLabel.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    Me.ZipTextBox.Text = Format(shown, MessageTexts.SixthErrorTexts.GetText(393197267))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate8) > 0 Then
                Dim percent As Decimal = CDec(StatusLabel2.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    PasswordBox.Text = Format(shown, MessageTexts.SecondErrorTexts.GetText(393197278))
                    Remainder = Remainder - amount
                End If
            End If

            If CDbl(rate9) > 0 Then
                Dim percent As Decimal = CDec(FooterLabel.Text)
                Dim price As Double = CDbl(PriceBox.Text)
                Dim product As Double = percent * price
                Dim value As Double = product / 100
                Dim amount As Decimal = CDec(Math.Round(value, 2))
                Dim shown As Double = CDbl(amount.ToString())
                If Remainder > amount Then
                    CheckBox3.Checked = True
                    CityBox.Text = Format(shown, MessageTexts.ThirdErrorTexts.GetText(393197285))
                    Remainder = Remainder - amount
                End If
            End If
        End If

        CloseButton.PerformClick()
    End Sub

    Private Sub ValidateEntries()
        If MiddleNameBox.Text.Trim() = MessageTexts.SixthErrorTexts.GetText(393197401) Then
            If LastNameBox.Text.Trim() = MessageTexts.SharedErrorTexts.LookupText(393197564) Then
                CalculateTotals()
            End If
            If FirstNameBox.Text.Trim() = MessageTexts.FirstErrorTexts.GetText(393197560) Then
                RecalculateBudget()
            End If
            If LastNameBox.Text.Trim() = MessageTexts.EighthErrorTexts.GetText(393197496) Then
                RecalculateBudget()
            End If
            If FirstNameBox.Text.Trim() = MessageTexts.SixthErrorTexts.GetText(393197445) Then
                CalculateTotals()
            End If
        End If
    End Sub

    Private Sub OnToggleLockChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            NameTextBox.Enabled = True
            NameTextBox.ReadOnly = False
            OkButton.Enabled = True
        Else
            NameTextBox.Enabled = False
            NameTextBox.ReadOnly = True
            OkButton.Enabled = False
            NameTextBox.Clear()
            LogTextBox.Clear()
        End If
    End Sub

    Private Sub OnAmountChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Label5.Click
        Dim entered As Decimal = CDec(Label5.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If entered >= limit Then
            MessageBox.Show(MessageTexts.FourthErrorTexts.GetText(393197263), MessageTexts.ThirdErrorTexts.GetText(393197322), MessageBoxButtons.OK, MessageBoxIcon.Stop)
            NameTextBox.Focus()
        Else
            NameTextBox.Text = Label5.Text
        End If
    End Sub

    Private Sub NameTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles NameTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.FourthErrorTexts.GetText(393197287), MessageTexts.ThirdErrorTexts.GetText(393197303), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub UserTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles UserTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.SixthErrorTexts.GetText(393197306), MessageTexts.FifthErrorTexts.GetText(393197309), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub PasswordTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles PasswordTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.EighthErrorTexts.GetText(393197264), MessageTexts.SeventhErrorTexts.GetText(393197266), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub EmailTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles EmailTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197278), MessageTexts.SecondErrorTexts.GetText(393197267), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub PhoneTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles PhoneTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.SharedErrorTexts.LookupText(393197150), CaptionTexts.ErrorCaptions.GetText(1577520805), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub AddressTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles AddressTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.ThirdErrorTexts.GetText(393197272), MessageTexts.FourthErrorTexts.GetText(393197262), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub CityTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles CityTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.FifthErrorTexts.GetText(393197217), MessageTexts.SixthErrorTexts.GetText(393197216), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub ZipTextBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles ZipTextBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.SeventhErrorTexts.GetText(393197227), MessageTexts.EighthErrorTexts.GetText(393197237), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub CityBox_KeyPress(ByVal sender As Object, ByVal e As KeyPressEventArgs) Handles CityBox.KeyPress
        If (e.KeyChar > "/"c And e.KeyChar < ":"c) Or e.KeyChar = ChrW(8) Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(MessageTexts.SecondErrorTexts.GetText(393197303), MessageTexts.FirstErrorTexts.GetText(393197298), MessageBoxButtons.OK, MessageBoxIcon.Stop)
        End If
    End Sub

    Private Sub EnableInputFields(ByVal sender As Object, ByVal e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            UserTextBox.Enabled = True
            UserTextBox.ReadOnly = False
            CancelButton2.Enabled = True
            PasswordTextBox.Enabled = True
            PasswordTextBox.ReadOnly = False
            ApplyButton.Enabled = True
            Me.EmailTextBox.Enabled = True
            Me.EmailTextBox.ReadOnly = False
            HelpButton.Enabled = True
            Me.PhoneTextBox.Enabled = True
            Me.PhoneTextBox.ReadOnly = False
            ResetButton.Enabled = True
            Me.AddressTextBox.Enabled = True
            Me.AddressTextBox.ReadOnly = False
            BrowseButton.Enabled = True
            Me.CityTextBox.Enabled = True
            Me.CityTextBox.ReadOnly = False
            RefreshButton.Enabled = True
            Me.ZipTextBox.Enabled = True
            Me.ZipTextBox.ReadOnly = False
            SaveButton.Enabled = True
            PasswordBox.Enabled = True
            PasswordBox.ReadOnly = False
            SubmitButton.Enabled = True
            CityBox.Enabled = True
            CityBox.ReadOnly = False
            CancelButton.Enabled = True
        Else
            UserTextBox.Enabled = False
            UserTextBox.ReadOnly = True
            UserTextBox.Clear()
            ResultBox.Clear()
            CancelButton2.Enabled = False
            PasswordTextBox.Enabled = False
            PasswordTextBox.ReadOnly = True
            PasswordTextBox.Clear()
            InputBox.Clear()
            ApplyButton.Enabled = False
            Me.EmailTextBox.Enabled = False
            Me.EmailTextBox.ReadOnly = True
            Me.EmailTextBox.Clear()
            SearchBox.Clear()
            HelpButton.Enabled = False
            Me.PhoneTextBox.Enabled = False
            Me.PhoneTextBox.ReadOnly = True
            Me.PhoneTextBox.Clear()
            TitleBox.Clear()
            ResetButton.Enabled = False
            Me.AddressTextBox.Enabled = False
            Me.AddressTextBox.ReadOnly = True
            Me.AddressTextBox.Clear()
            NoteBox.Clear()
            BrowseButton.Enabled = False
            Me.CityTextBox.Enabled = False
            Me.CityTextBox.ReadOnly = True
            Me.CityTextBox.Clear()
            CommentBox.Clear()
            RefreshButton.Enabled = False
            Me.ZipTextBox.Enabled = False
            Me.ZipTextBox.ReadOnly = True
            Me.ZipTextBox.Clear()
            UserBox.Clear()
            SaveButton.Enabled = False
            PasswordBox.Enabled = False
            PasswordBox.ReadOnly = True
            PasswordBox.Clear()
            EmailBox.Clear()
            SubmitButton.Enabled = False
            CityBox.Enabled = False
            CityBox.ReadOnly = True
            CityBox.Clear()
            PhoneBox.Clear()
            CancelButton.Enabled = False
        End If
    End Sub

    Private Sub Label7_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label7.Click
        Dim entered As Decimal = CDec(Label7.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If entered >= limit Then
            MessageBox.Show(MessageTexts.SixthErrorTexts.GetText(393197266), MessageTexts.FifthErrorTexts.GetText(393197323), MessageBoxButtons.OK, MessageBoxIcon.Stop)
            UserTextBox.Focus()
        Else
            UserTextBox.Text = Label7.Text
        End If
    End Sub

    Private Sub Label15_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label15.Click
        Dim entered As Decimal = CDec(Label15.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If entered >= limit Then
            MessageBox.Show(MessageTexts.EighthErrorTexts.GetText(393197271), MessageTexts.SeventhErrorTexts.GetText(393197361), MessageBoxButtons.OK, MessageBoxIcon.Stop)
            PasswordTextBox.Focus()
        Else
            PasswordTextBox.Text = Label15.Text
        End If
    End Sub
End Class
End Namespace
