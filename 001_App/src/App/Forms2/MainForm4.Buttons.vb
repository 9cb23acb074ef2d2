' Handles the main form's buttons, timer and option events. One button shows a loading message,
' hides both action buttons and starts a timer, and the timer's tick loads the accounts. The other
' two buttons point shared fields at this form's text boxes and then open a modal dialog. A radio
' button switches which input boxes are visible.
Imports System.Text.RegularExpressions

Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    Private Sub BeginProgress() Handles Button2.Click
        NineteenthLabel.Visible = True
        NineteenthLabel.Text = "Loading Client Account Information, This could take a moment ..."
        SecondaryButton2.Visible = False
        PrimaryButton2.Visible = False
        ' The account load runs on the timer tick instead of here, so the label and hidden buttons
        ' are set before the load runs.
        UpdateTimer.Start()
    End Sub

    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles UpdateTimer.Tick
        ' Stopping the timer first makes it fire once, so each click loads the accounts a single
        ' time.
        UpdateTimer.Stop()
        Call LoadAccounts()

    End Sub

    Private Sub OpenDataSourceForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrimaryButton2.Click
        ' These shared fields are assigned before ShowDialog, so they already point at this form's
        ' boxes while the modal dialog is open.
        FirstInput = CLIENTBOX
        SecondInput = PORTFOLIOBOX
        'ShowDialog stops the program until the modal form is closed
        Dim dialog As New DataSourceForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()

    End Sub


    Private Sub OpenConnectionForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondaryButton2.Click
        SharedEntryBox8 = ThirteenthTextBox
        'ShowDialog stops the program until the modal form is closed
        Dim dialog As New ConnectionForm
        dialog.ShowInTaskbar = False
        dialog.ShowDialog()
        dialog.Dispose()

    End Sub

    Private Sub OnOptionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        ' When checked, the three slot boxes show and FULLNAMEBOX hides. When unchecked, this
        ' flips and the label text changes.
        If RadioButton1.Checked Then
            TextSlot08.Visible = True
            TextSlot07.Visible = True
            TextSlot06.Visible = True
            FULLNAMEBOX.Visible = False
            LabelSlot17.Text = "Specific"
        Else
            TextSlot08.Visible = False
            TextSlot07.Visible = False
            TextSlot06.Visible = False
            FULLNAMEBOX.Visible = True
            LabelSlot17.Text = "Local Computer"
        End If
    End Sub


    Public Function SanitizeText(ByVal text As String) As String
        If text = "" Then Return Regex.Replace(text, "[^\d\.]", "")

        Dim cleaned As String = Replace(text, "`", "")
        cleaned = Replace(cleaned, "[^a-zA-Z0-9#%])", "")
        cleaned = Replace(cleaned, "--", "")
        ' Only digits and periods survive this step, so "a1-2.3" becomes "12.3" and an empty input
        ' returns empty.
        Return Regex.Replace(cleaned, "[^\d\.]", "")

    End Function

End Class
End Namespace
