' Splash form whose second button only hides it.
Namespace App.Login
Friend NotInheritable Class SplashForm

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub
End Class
End Namespace
