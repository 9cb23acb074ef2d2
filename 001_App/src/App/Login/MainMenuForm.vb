' The menu hides itself and may open a modal screen: the primary button opens the grid MainForm,
' the secondary button opens ReportDialog, and the image button only hides.
Namespace App.Login
Public NotInheritable Class MainMenuForm


#Region "Form Load"


#End Region

#Region "Form Close"

#End Region

#Region "Button Actions"

#Region "Protected Methods"

   

#End Region

    Private Sub Close_Window() Handles ImageActionButton.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrimaryButton.Click
        Me.Hide()
        Dim updt As New App.Grids.MainForm()
        updt.ShowInTaskbar = False
        updt.ShowDialog()
        ' Runs only after the grid form closes, because ShowDialog blocks until then.
        updt.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondaryButton.Click
        Me.Hide()
        Dim nexty As New App.Forms2.ReportDialog()
        nexty.ShowInTaskbar = False
        nexty.ShowDialog()
    End Sub
#End Region

End Class
End Namespace
