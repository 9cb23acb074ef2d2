Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents _calculateInterestLabel As System.Windows.Forms.Label
End Class
End Namespace
