' PhoneEntryForm: phone dialog written for this project from its caller (CodeEntry/AttorneyInfoForm.vb:54; sibling DateEntryForm2); no file held
' it. It fills the box its caller points with the three typed parts, as its sibling does (body: CodeEntry.PhonePartsForm).
Namespace CodeEntry
Friend NotInheritable Class PhoneEntryForm
    Inherits PhonePartsForm

    Public Sub New()
        MyBase.New("Phone")
    End Sub

    Protected Overrides Sub Fill()
        AttorneyInfoForm.SelectedPhoneBox.Text = FirstPartBox.Text & "-" & SecondPartBox.Text & "-" & ThirdPartBox.Text
    End Sub
End Class
End Namespace
