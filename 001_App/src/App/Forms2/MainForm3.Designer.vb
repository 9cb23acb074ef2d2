Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
End Class
End Namespace
