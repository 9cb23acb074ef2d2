' Written from its caller (DataEntryApp/LoanCalculatorForm.vb:427,443): the data set
' that holds the reloaded UserAccessProfile rows. No file held it.
Namespace DataEntryApp
Public NotInheritable Class SourceControls

    Public Shared DataSet1 As New DataSet

End Class
End Namespace
