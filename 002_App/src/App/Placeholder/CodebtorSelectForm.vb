' CodebtorSelectForm: phone dialog written for this project from its caller (App/Placeholder/CodebtorForm.vb:42; sibling EntryForm fills the primary phone); no file held
' it. It fills the box its caller points with the three typed parts, as its sibling does (body: CodeEntry.PhonePartsForm).
Namespace App.Placeholder
Friend NotInheritable Class CodebtorSelectForm
    Inherits CodeEntry.PhonePartsForm

    Public Sub New()
        MyBase.New("Secondary Phone")
    End Sub

    Protected Overrides Sub Fill()
        CodebtorForm.SharedSecondaryPhone.Text = FirstPartBox.Text & "-" & SecondPartBox.Text & "-" & ThirdPartBox.Text
    End Sub
End Class
End Namespace
