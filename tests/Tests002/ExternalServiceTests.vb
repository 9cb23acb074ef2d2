' Jobs of program 002 that rest on the stand-ins in stubs/.
<Collection("ui")>
Public Class ExternalServiceTests

    ' The licence check (Dialer.ActivationForm) reads the drive serial through kernel32's
    ' GetVolumeInformationA, whose stand-in never gives one: the step shows its failure, no serial
    ' is kept, and the licence query that follows does not confirm the licence.
    <Fact>
    Public Sub DriveSerialIsNotGivenAndTheLicenceCheckRefuses()
        Dim form As New Dialer.ActivationForm
        Dim seen = Ui.Run(Sub() Ui.Invoke(form, "DriveNumber"), Function(s) s.Count > 0)
        Assert.Single(seen)
        Assert.Null(Dialer.ActivationForm.VolumeSerial)
        ' Its connection string is hidden, so the query fails before it can count a licence.
        Try
            Ui.Invoke(form, "UpdateTimeStartedToLicenseUsers")
        Catch ex As Reflection.TargetInvocationException
        End Try
        Assert.False(form.RefreshTimer.Enabled)
    End Sub

    ' A card payment (Dialogs.MainForm): the checked form starts the payment, the gateway declines
    ' (it never charges), and the form shows the decline in red with the gateway's reason; nothing
    ' is saved, so no window (such as a failed save's message) opens.
    <Fact>
    Public Sub CardPaymentIsDeclinedAndNothingIsSaved()
        Dim form As New Dialogs.MainForm
        form.TextBox1.Text = "4111111111111111"
        form.TextBox2.Text = "Card Holder"
        form.TextBox3.Text = "123"
        form.TextBox4.Text = "1 Main Street"
        form.TextBox5.Text = "12345"
        form.InputBox.Text = "10.00"
        form.InputTextBox.Text = "12"
        form.SecondaryTextBox.Text = "2030"
        Dialer.MainForm.CodeBox = New TextBox With {.Text = "1001"}
        ' The window's start tick (no key file: "No key file") would also turn the panel red.
        form.TertiaryTimer.Stop()
        Try
            Dim seen = Ui.Run(Sub() Ui.Invoke(form, "ValidateFormInputs"), Function(s) form.SecondaryPanel.BackColor = System.Drawing.Color.Red)
            Assert.Equal(System.Drawing.Color.Red, form.SecondaryPanel.BackColor)
            Assert.Contains("nothing was charged", form.QuinaryLabel.Text)
            Assert.Empty(seen)
        Finally
            Dialer.MainForm.CodeBox = Nothing
            form.Close()
        End Try
    End Sub

    ' The dialer's TAPI route (Mode "CasesWaiting"): tapi32's stand-in places no call and the
    ' route returns without falling through to Skype.
    <Fact>
    Public Sub TapiRouteReturnsWithoutACall()
        Dim form As New Dialer.MainForm
        form.NumberBox.Text = "5551234"
        Dialer.MainForm.Mode = "CasesWaiting"
        Try
            Dim seen = Ui.Run(Sub() Ui.Invoke(form, "OnPlaceCall", Nothing, EventArgs.Empty))
            Assert.Empty(seen)
        Finally
            Dialer.MainForm.Mode = Nothing
            form.Close()
        End Try
    End Sub
End Class
