Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Member TextBoxes"
#End Region


End Class
End Namespace
