Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

End Class
End Namespace
