' Copies a numeric amount from one of five labels into a matching text box when the label is
' clicked, but only while the amount stays below a limit. The limit is read from EntryTextBox78 on
' Global.Billing.MainForm. Each handler parses both texts with CDec at click time, so a changed
' limit takes effect on the next click. A rejected click shows an error box and moves focus to the
' target text box instead of copying. RefreshButton only hands off to RunCalculation.
Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Accepts the amount in Label16 only if it is strictly below the limit. The other
    ''' label Click handlers of this file apply the same rule to their own label and field.
    ''' </summary>
    Private Sub Label16_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label16.Click
        ' CDec parses with the current culture and throws InvalidCastException when the label text
        ' or the limit text is empty or not a number.
        Dim amount As Decimal = CDec(Label16.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        ' An amount equal to the limit is rejected. With a limit of 100, an amount of 99.99 is
        ' copied, but 100 shows the error.
        If amount >= limit Then
            MessageBox.Show(MessageTexts.FirstErrorTexts.GetText(393197277), MessageTexts.SecondErrorTexts.GetText(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' On rejection the target box keeps its old text and gets focus, so the user can type
            ' a value there.
            EmailTextBox.Focus()
        Else
            EmailTextBox.Text = Label16.Text
        End If
    End Sub

    Private Sub Label17_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label17.Click
        Dim amount As Decimal = CDec(Label17.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        ' Same rule as Label16, but the message and caption come from different text sources and
        ' the target is PhoneTextBox.
        If amount >= limit Then
            MessageBox.Show(MessageTexts.SharedErrorTexts.GetMessage(393197279), CaptionTexts.ErrorCaptions.GetText(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
            PhoneTextBox.Focus()
        Else
            PhoneTextBox.Text = Label17.Text
        End If
    End Sub

    Private Sub Label18_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label18.Click
        Dim amount As Decimal = CDec(Label18.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If amount >= limit Then
            MessageBox.Show(MessageTexts.ThirdErrorTexts.GetText(393197279), MessageTexts.FourthErrorTexts.GetText(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
            AddressTextBox.Focus()
        Else
            AddressTextBox.Text = Label18.Text
        End If
    End Sub

    Private Sub Label19_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Label19.Click
        Dim amount As Decimal = CDec(Label19.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If amount >= limit Then
            MessageBox.Show(MessageTexts.FifthErrorTexts.GetText(393197269), MessageTexts.SixthErrorTexts.GetText(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
            CityTextBox.Focus()
        Else
            CityTextBox.Text = Label19.Text
        End If
    End Sub

    ''' <summary>
    ''' TitleLabel follows the same rule and copies into ZipTextBox.
    ''' </summary>
    Private Sub TitleLabel_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TitleLabel.Click
        Dim amount As Decimal = CDec(TitleLabel.Text)
        Dim limit As Decimal = CDec(Global.Billing.MainForm.EntryTextBox78.Text)
        If amount >= limit Then
            MessageBox.Show(MessageTexts.SeventhErrorTexts.GetText(393197265), MessageTexts.EighthErrorTexts.GetText(393197365), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ZipTextBox.Focus()
        Else
            ZipTextBox.Text = TitleLabel.Text
        End If
    End Sub

    Private Sub RefreshButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshButton.Click
        ' No limit check applies here; the click only runs RunCalculation.
        RunCalculation()
    End Sub
End Class
End Namespace
