' Blinks the title and status labels between red and black by handing control back and forth
' between two timers that are started from the form's load event, and hides the form when the
' confirm button is clicked.
Namespace CodeEntry
Friend NotInheritable Class SplashForm

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BlinkOnTimer.Start()
    End Sub

    Private Sub BlinkOnTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlinkOnTimer.Tick
        ' Each timer stops itself before starting the other, so only one runs at a time and the
        ' colours swap once per timer interval.
        Me.BlinkOnTimer.Stop()
        Me.TitleLabel.ForeColor = Color.Red
        Me.StatusLabel.ForeColor = Color.Red
        Me.BlinkOffTimer.Start()
    End Sub

    Private Sub BlinkOffTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlinkOffTimer.Tick
        Me.BlinkOffTimer.Stop()
        Me.TitleLabel.ForeColor = Color.Black
        Me.StatusLabel.ForeColor = Color.Black
        Me.BlinkOnTimer.Start()
    End Sub

    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click
        ' Hides rather than closes; the blink timers are not stopped here.
        Me.Hide()
    End Sub
End Class
End Namespace
