Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents lets Handles clauses bind to this box; reassigning the field rebinds them.
	''' </summary>
	Friend WithEvents otherFeesBox As System.Windows.Forms.TextBox
End Class
End Namespace
