' Declares the form's close, save and print-image buttons as WithEvents fields, so Handles clauses
' can bind to their events.
Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form

#Region "Extensions"
    Friend WithEvents CloseButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents PrintImageButton As VbPowerPack.ImageButton
#End Region
End Class
End Namespace
