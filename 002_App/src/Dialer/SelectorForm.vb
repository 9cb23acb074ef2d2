' Written from its one caller; no file held this class. MainForm2's Button1 opens it after
' pointing MainForm2.SavedLogBox and SavedStatusBox at its log and status boxes
' (MainForm2.vb:443-450); nothing in the files says what it does with them.
Namespace Dialer
Friend NotInheritable Class SelectorForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()
        Me.Name = "SelectorForm"
    End Sub
End Class
End Namespace
