' Written from its caller (DataEntry/DataEntryForm.Handlers.vb:348-354, the secondary picker),
' which only creates it and shows it as a dialog; no file held it and what it shows is unclear.
Namespace App.Controls
Public Class LogViewerForm2
    Inherits System.Windows.Forms.Form
End Class
End Namespace
