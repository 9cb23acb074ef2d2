' Counts down once per timer tick; when the count runs out it hides the form, kills every process
' named iexplore and ends the application.
Namespace App.Records
Friend Class CountdownForm

    ''' <summary>
    ''' Shared, so the remaining count carries over between form instances.
    ''' </summary>
    Public Shared CountdownSeconds As Integer = 60
    Private Sub CountdownForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.CountdownTimer.Start()
    End Sub

    Private Sub CountdownTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CountdownTimer.Tick
        ' The decrement passes through the label: with 60 left, it shows 59, and the last step
        ' reads 59 back.
        CountdownLabel.Text = CountdownSeconds - 1
        ' Tested before the readback, so shutdown comes one tick after the count reaches zero.
        If CountdownSeconds <= 0 Then
            CountdownTimer.Stop()
            Me.Hide()
            Dim processes() As System.Diagnostics.Process = Process.GetProcessesByName("iexplore")
            For Each item As Process In processes
                item.Kill()
            Next
            End
        End If
        CountdownSeconds = CountdownLabel.Text
    End Sub

    Private Sub HelpLink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles HelpLink.LinkClicked
        Process.Start("http:\\www.billing-vendor.example")
    End Sub
End Class
End Namespace
