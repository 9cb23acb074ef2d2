' Adds one text box field to the partial main form class.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach methods to this box's events.
    ''' </summary>
    Friend WithEvents _jointExtraBox As System.Windows.Forms.TextBox
End Class
End Namespace
