Namespace Reporting
Partial Public NotInheritable Class ReportForm
    Inherits System.Windows.Forms.Form


End Class
End Namespace
