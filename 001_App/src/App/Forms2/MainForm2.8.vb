Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits Form

End Class
End Namespace
