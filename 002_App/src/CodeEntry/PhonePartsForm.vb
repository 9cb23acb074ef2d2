' PhonePartsForm: the body of the phone dialogs written for this project (CodeEntry.CodeEntryForm,
' PhoneEntryForm, CardDetailsForm; CodeEntry2.CardEntryForm, DateEntryForm; App.Placeholder.CodebtorSelectForm),
' after their sibling DateEntryForm2. Three boxes take the parts of the number; OK fills the box the
' caller points (each dialog's Fill) once all three are typed; Cancel hides the dialog.
Namespace CodeEntry
Friend MustInherit Class PhonePartsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents FirstPartBox As New System.Windows.Forms.TextBox
    Friend WithEvents SecondPartBox As New System.Windows.Forms.TextBox
    Friend WithEvents ThirdPartBox As New System.Windows.Forms.TextBox
    Friend WithEvents ConfirmButton As New System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As New System.Windows.Forms.Button

    Protected Sub New(ByVal caption As String)
        MyBase.New()
        FirstPartBox.SetBounds(16, 24, 40, 20) : FirstPartBox.MaxLength = 3
        SecondPartBox.SetBounds(64, 24, 40, 20) : SecondPartBox.MaxLength = 3
        ThirdPartBox.SetBounds(112, 24, 48, 20) : ThirdPartBox.MaxLength = 4
        ConfirmButton.SetBounds(16, 64, 70, 26) : ConfirmButton.Text = "OK"
        CancelButton.SetBounds(96, 64, 70, 26) : CancelButton.Text = "Cancel"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {FirstPartBox, SecondPartBox, ThirdPartBox, ConfirmButton, CancelButton})
        Me.ClientSize = New System.Drawing.Size(184, 104)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = caption
    End Sub

    ' Writes the three parts into the box the caller points.
    Protected MustOverride Sub Fill()

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click
        If FirstPartBox.Text.Trim = "" Or SecondPartBox.Text.Trim = "" Or ThirdPartBox.Text.Trim = "" Then
            MessageBox.Show("Phone Number Cannot Be Blank", "INCOMPLETE INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Fill()
        Me.Hide()
    End Sub
End Class
End Namespace
