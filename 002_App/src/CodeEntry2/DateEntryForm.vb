' DateEntryForm: phone dialog written for this project from its caller (CodeEntry2/PatientIntakeForm.vb:90; sibling CodeEntryForm); no file held
' it. It fills the box its caller points with the three typed parts, as its sibling does (body: CodeEntry.PhonePartsForm).
Namespace CodeEntry2
Friend NotInheritable Class DateEntryForm
    Inherits CodeEntry.PhonePartsForm

    Public Sub New()
        MyBase.New("Secondary Phone")
    End Sub

    Protected Overrides Sub Fill()
        PatientIntakeForm.SelectedSecondaryPhone.Text = FirstPartBox.Text & App.Text.LookupTables.Decode(41961939) & SecondPartBox.Text & App.Text.StringDecryptor2.GetString(41961744) & ThirdPartBox.Text
    End Sub
End Class
End Namespace
