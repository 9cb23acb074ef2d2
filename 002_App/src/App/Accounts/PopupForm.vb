Namespace App.Accounts
Friend Class PopupForm

    Private Sub PopupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim workArea As Rectangle = SystemInformation.WorkingArea
        ' The working area leaves out the taskbar, so the form's bottom-right corner stays fully
        ' visible.
        Dim x As Integer = workArea.Left + workArea.Width - Width
        Dim y As Integer = workArea.Top + workArea.Height - Height
        Location = New Point(x, y)


        Value1.Text = Dialer.MainForm.CountryBox.Text & App.Text.LookupTables3.DecodeString(41961783) & Dialer.MainForm.QuantityBox.Text
        Value2.Text = Dialer.MainForm.CompanyBox.Text
        Value3.Text = Dialer.MainForm.EmailBox.Text
        Value4.Text = Dialer.MainForm.AddressBox.Text
        Value5.Text = Dialer.MainForm.FaxBox.Text
        Value7.Text = Dialer.MainForm.SharedTextBox26.Text
        Value8.Text = Dialer.MainForm.SharedTextBox19.Text
        Value9.Text = Dialer.MainForm.SharedTextBox28.Text
        Value10.Text = Dialer.MainForm.SharedTextBox31.Text

    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        ' Hides rather than closes. Load runs only before the first display, so a reshown form
        ' keeps its old values.
        Me.Hide()
    End Sub

End Class
End Namespace
