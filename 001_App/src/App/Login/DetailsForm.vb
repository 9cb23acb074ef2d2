' Either button hides this form. The first button then opens a modal follow-up dialog chosen from
' the text of App.Forms2.MainForm.SelectedCombo, so that combo's text must already be set when the
' click arrives.
Namespace App.Login
Public NotInheritable Class DetailsForm


#Region "Form Load"


#End Region

#Region "Form Close"

#End Region

#Region "Button Actions"

#Region "Protected Methods"

   
#End Region

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondButton.Click
        Me.Hide()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstButton.Click
        Me.Hide()

        ' The follow-up depends on the combo's current text. Any text other than this constant
        ' opens the Excel export.
        If App.Forms2.MainForm.SelectedCombo.Text = gsZZUpdateBillingStatusEventsOnCurrentPage Then
            Dim pp As New FileNumberForm()
            pp.ShowInTaskbar = False
            ' ShowDialog blocks this handler until the dialog closes, and ShowInTaskbar False
            ' keeps the dialog off the taskbar.
            pp.ShowDialog()
        Else
            Dim pp As New ExcelExportForm()
            pp.ShowInTaskbar = False
            pp.ShowDialog()
        End If

    End Sub
#End Region

End Class
End Namespace
