Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form


#Region "Windows Form Designer generated code "

#End Region 
End Class
End Namespace
