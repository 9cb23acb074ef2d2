Imports System.IO

Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

    Public Shared CapturedText01 As String
    Public Shared CapturedText02 As String
    Public Shared CapturedText03 As String
    Public Shared CapturedText04 As String
    Public Shared CapturedText05 As String
    Public Shared CapturedText06 As String
    Public Shared CapturedText07 As String
    Public Shared CapturedText08 As String
    Public Shared CapturedText09 As String
    Public Shared CapturedText10 As String
    Public Shared CapturedText11 As String
    Public Shared CapturedText12 As String
    Public Shared CapturedText13 As String
    Public Shared CapturedText14 As String
    Public Shared CapturedText15 As String
    Public Shared CapturedText16 As String
    Public Shared CapturedText17 As String
    Public Shared CapturedText18 As String
    Public Shared CapturedText19 As String
    Public Shared CapturedText20 As String
    Public Shared CapturedText21 As String
    Public Shared CapturedText22 As String
    Public Shared CapturedText23 As String
    Public Shared CapturedText24 As String
    Public Shared CapturedText25 As String
    Public Shared CapturedText00 As String
    Public Shared InputBox01 As TextBox

    Public Shared StatusLabel01 As Label
    Public Shared StatusLabel02 As Label

    Public Shared InputBox02 As TextBox
    Public Shared InputBox03 As TextBox
    Public Shared InputBox04 As TextBox
    Public Shared InputBox05 As TextBox
    Public Shared InputBox06 As TextBox
    Public Shared InputBox07 As TextBox
    Public Shared InputBox08 As TextBox
    Public Shared InputBox09 As TextBox
    Public Shared InputBox10 As TextBox
    Public Shared InputBox11 As TextBox
    Public Shared InputBox12 As TextBox
    Public Shared InputBox13 As TextBox
    Public Shared InputBox14 As TextBox
    Public Shared InputBox15 As TextBox
    Public Shared InputBox16 As TextBox

    Private Sub OnSummaryButtonClick(sender As Object, e As EventArgs) Handles SecondButton.Click
        CapturedText00 = InputBox.Text
        CapturedText01 = CompanyNameBox.Text
        InputBox01 = SearchBox
        CapturedText02 = NameBox.Text
        CapturedText03 = PostalCodeBox.Text
        CapturedText04 = PhoneBox.Text
        CapturedText05 = ContactBox.Text
        CapturedText06 = EmailBox.Text
        CapturedText07 = UserCountBox.Text
        CapturedText08 = CategoryBox.Text
        CapturedText09 = LegalRepBox.Text
        CapturedText10 = StartDateBox.Text
        CapturedText11 = EndDateBox.Text
        CapturedText12 = CoDebtor1NameBox.Text
        CapturedText13 = CoDebtor1DocBox.Text
        CapturedText14 = CoDebtor1PhoneBox.Text
        CapturedText15 = CoDebtor1AddressBox.Text
        CapturedText16 = CoDebtor2NameBox.Text
        CapturedText17 = CoDebtor2DocBox.Text
        CapturedText18 = CoDebtor2PhoneBox.Text
        CapturedText19 = CoDebtor2AddressBox.Text
        CapturedText20 = TaxBox.Text
        CapturedText21 = LiabilitiesAreaBox.Text
        CapturedText22 = LawyerAreaBox.Text
        CapturedText23 = CoordinatorAreaBox.Text
        CapturedText24 = AdvisorBox.Text
        CapturedText25 = SalesAdvisorBox.Text
        Dim editor As New ProductEditorForm()
        editor.ShowInTaskbar = False
        editor.ShowDialog()
        editor.Dispose()
    End Sub

    Private Sub OnConfigButtonClick(sender As Object, e As EventArgs) Handles ThirdButton.Click
        Dim licensePath As String = Application.StartupPath & Global.ResourceStrings.LookupTables4.GetString(393197442)
        Dim licenseExists As Boolean = File.Exists(licensePath)
        If licenseExists Then
            CapturedText00 = InputBox.Text
            InputBox01 = SearchBox
            StatusLabel01 = LegendLabel
            StatusLabel02 = TipLabel
            InputBox02 = TotalToPayBox
            InputBox03 = PortfolioTotalBox
            Dim clientCode As New ClientCodeForm()
            clientCode.ShowInTaskbar = False
            clientCode.ShowDialog()
        Else
            Dim activation As New Global.Activation.ActivationForm()
            activation.ShowInTaskbar = False
            activation.ShowDialog()
        End If
    End Sub

    Private Sub OnReportButtonClick(sender As Object, e As EventArgs) Handles FourthButton.Click
        CapturedText00 = InputBox.Text
        InputBox01 = SearchBox
        InputBox04 = ValueBox
        InputBox05 = CodeBox
        InputBox06 = promisesBox
        InputBox07 = SendPromisesLettersBox
        InputBox08 = promisesLetterNameBox
        InputBox09 = paymentReminderBox
        InputBox10 = paymentReminderLetterNameBox
        InputBox11 = paymentReminderDaysBox
        InputBox12 = calculateInterestBox
        InputBox13 = calculateInterestDayBox
        InputBox14 = calculateInterestDayOfWeekBox
        InputBox15 = backupBox
        InputBox16 = backupLocationBox
        Dim reminder As New ReminderForm()
        reminder.ShowInTaskbar = False
        reminder.ShowDialog()
    End Sub

    Private Sub OnPromisesLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles PromisesLinkLabel.LinkClicked
        Process.Start(Global.ResourceStrings.LookupTables2.GetString(393197546))
    End Sub

    Private Sub OnInterestLinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles InterestLinkLabel.LinkClicked
        Process.Start(Global.ResourceStrings.StringTable.GetString(393197553))
    End Sub

    Private Sub OnLicenseButtonClick(sender As Object, e As EventArgs) Handles ActionButton.Click
        Dim licensePath As String = Application.StartupPath & Global.ResourceStrings.Lexicon.GetString(393197552)
        Dim licenseExists As Boolean = File.Exists(licensePath)
        If licenseExists Then
            Dim main As New Global.Billing.MainForm()
            main.ShowInTaskbar = False
            main.ShowDialog()
        Else
            Dim activation As New Global.Activation.ActivationForm2()
            activation.ShowInTaskbar = False
            activation.ShowDialog()
        End If
    End Sub
End Class
End Namespace
