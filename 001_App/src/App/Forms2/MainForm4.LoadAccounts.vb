Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs from UpdateTimer after BeginProgress: reloads the settings the form shows, then puts
    ''' back the notice and the buttons BeginProgress changed.
    ''' </summary>
    Private Sub LoadAccounts()
        LoadData(Me, EventArgs.Empty)
        NineteenthLabel.Visible = False
        SecondaryButton2.Visible = True
        PrimaryButton2.Visible = True
    End Sub

End Class
End Namespace
