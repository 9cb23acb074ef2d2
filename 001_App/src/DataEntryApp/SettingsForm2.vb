' Written from its caller (PortfolioApp/PortfolioForm.vb:510, the Export button), which
' only creates it and shows it as a dialog; no file held it and what it shows is unclear.
Namespace DataEntryApp
Public Class SettingsForm2
    Inherits System.Windows.Forms.Form
End Class
End Namespace
