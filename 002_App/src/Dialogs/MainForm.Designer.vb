Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
#End Region 
End Class
End Namespace
