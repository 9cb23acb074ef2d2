Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form
End Class
End Namespace
