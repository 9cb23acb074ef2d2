Imports System.IO.File
Imports System.Data.OleDb

Namespace Dialogs
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form
#Region "Variables declaration"

#End Region

    End Class
End Namespace
