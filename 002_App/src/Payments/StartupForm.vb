' Startup window: one button hides it and opens a reservation form modally, the other only hides
' it.
Namespace Payments
Friend Class StartupForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Me.Hide()
        Dim myForm = New ReservationForm
        myForm.ShowInTaskbar = False
        ' Blocks until the reservation form closes.
        myForm.ShowDialog()
    End Sub
End Class
End Namespace
