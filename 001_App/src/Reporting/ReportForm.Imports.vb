Imports System.Math
Imports VB = Microsoft.VisualBasic

Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form

End Class
End Namespace
