Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

#End Region

End Class
End Namespace
