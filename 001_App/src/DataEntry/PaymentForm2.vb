' Written for issue 8 from its caller (Billing/FeeSummaryForm.vb:152, the attorney-fee Edit button),
' which only creates it and shows it as a dialog; no file held it and what it shows is unclear.
Namespace DataEntry
Public Class PaymentForm2
    Inherits System.Windows.Forms.Form
End Class
End Namespace
