' DateRangeStore: shared holders written for this project from their callers (DateRangeForm.vb:9-10,
' FORMPTPDATE.vb:123,144, PaymentEntryForm.vb:133); no file of the project defined them.
Namespace AddressLookup
Friend NotInheritable Class DateRangeStore
    ' The range DateRangeForm picks, as year/month/day text.
    Public Shared StartDate As String
    Public Shared EndDate As String
    ' The status box PaymentEntryForm reports to.
    Public Shared bwb As New System.Windows.Forms.TextBox
    ' The promise-to-pay rows FORMPTPDATE refills.
    Public Shared PERSONALDETAILSDATASOURCE7 As New DataTable
End Class
End Namespace
