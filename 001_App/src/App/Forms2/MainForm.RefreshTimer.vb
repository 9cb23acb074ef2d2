' Declares the main form's designer-managed timer in its own partial-class part.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form
#Region "Windows Forms Designer"
    ''' <summary>
    ''' WithEvents lets methods elsewhere in MainForm handle Tick with Handles clauses.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
#End Region
End Class
End Namespace
