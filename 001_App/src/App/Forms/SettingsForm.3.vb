Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

End Class
End Namespace
