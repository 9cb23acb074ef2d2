' Written from its caller (DataEntry/DataEntryForm.Handlers.vb:338-347, the primary
' picker), which only creates it and shows it as a dialog; no Reporting form matches it and what it
' shows is unclear.
Namespace Reporting
Public Class DataEntryForm
    Inherits System.Windows.Forms.Form
End Class
End Namespace
