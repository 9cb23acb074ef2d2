' Jobs of program 002 that rest on the stand-ins of issue 6 (stubs/).
<Collection("ui")>
Public Class Issue6Tests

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
End Class
