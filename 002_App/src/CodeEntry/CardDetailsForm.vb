' CardDetailsForm: phone dialog written for this project from its caller (CodeEntry/AttorneyDetailsForm.vb:72; sibling AttorneyDialer/CardDetailsForm2); no file held
' it. It fills the box its caller points with the three typed parts, as its sibling does (body: CodeEntry.PhonePartsForm).
Namespace CodeEntry
Friend NotInheritable Class CardDetailsForm
    Inherits PhonePartsForm

    Public Sub New()
        MyBase.New("Beeper")
    End Sub

    Protected Overrides Sub Fill()
        AttorneyDetailsForm.BeeperEditorTextBox.Text = FirstPartBox.Text & My.Resources.str41961939 & SecondPartBox.Text & My.Resources.str41961744 & ThirdPartBox.Text
    End Sub
End Class
End Namespace
