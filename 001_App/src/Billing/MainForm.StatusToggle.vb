' Each click on ReverseBox moves its caption to the next MIS charge state and updates
' NavigationPanel, StatusLabel3 and the status fields to match. Two of the branches set both
' statuses to "PDC" and trigger SubmitButton.PerformClick.
Namespace Billing
Partial Public NotInheritable Class MainForm

    Inherits System.Windows.Forms.Form

    Private Sub ToggleStatusClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReverseBox.Click

        If ReverseBox.Text = "Exclude MIS Charge" Then

            ReverseBox.Text = "Include MIS Charge"
            NavigationPanel.Visible = True
            NavigationPanel.BackColor = System.Drawing.Color.Red

            StatusLabel3.Text = "MIS CHARGE WILL BE SKIPPED AFTER DEDUCTION"
            ' Only this branch keeps the panel visible in red, and it calls UpdateEntryAfterToggle
            ' instead of submitting.
            UpdateEntryAfterToggle()
        ElseIf ReverseBox.Text = "Include MIS Charge" Then
            ReverseBox.Text = "Exclude MIS Charge"
            NavigationPanel.Visible = False
            StatusLabel3.Text = "*THIS WILL BE INCLUDED ON THE DEDUCTIONS IN END OF DAY PROCESS"
            NavigationPanel.BackColor = System.Drawing.Color.LightSteelBlue
            Activation.MainForm.LastStatus = "PDC"
            CurrentStatus = "PDC"
            SubmitButton.PerformClick()
            MessageBox.Show("MIS CHARGE WILL BE INCLUDED ON THE DEDUCTIONS", "MIS CHARGE INCLUDED", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End If
        ' This is a separate If, checked after the chain above; that chain only leaves an
        ' "Include" or "Exclude" caption, so this block runs only when the click began on "Skip
        ' MIS Charge".
        If ReverseBox.Text = "Skip MIS Charge" Then

            ReverseBox.Text = "Include MIS Charge"
            NavigationPanel.Visible = False
            StatusLabel3.Text = "MIS CHARGE WILL BE SKIPPED AFTER DEDUCTION"
            NavigationPanel.BackColor = System.Drawing.Color.LightSteelBlue
            Activation.MainForm.LastStatus = "PDC"
            CurrentStatus = "PDC"
            MessageBox.Show("MIS CHARGE WILL BE SKIPPED ON THE DEDUCTIONS", "MIS CHARGE SKIPPED", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            SubmitButton.PerformClick()
        End If
    End Sub

End Class
End Namespace
