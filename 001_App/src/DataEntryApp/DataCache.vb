' Written from its callers (ClientManagement/ClientEntryForm.vb, ClientEntryForm2.vb,
' DebtEntryForm.vb, DebtEntryForm2.vb): the tables and boxes those forms share. No file held it.
' The two boxes are the Portfolios window's (PortfolioApp.PortfolioForm: ClientBox, PortfolioBox of
' the chosen portfolio row), pointed there as it opens the client and debt edit windows.
Namespace DataEntryApp
Public NotInheritable Class DataCache

    Public Shared ClientDataSet As New DataTable
    Public Shared UsersTable As New DataTable
    Public Shared DebtTable As New DataTable
    Public Shared NextIdTable As New DataTable

    Public Shared PortfolioInput As New TextBox
    Public Shared SelectedClientBox As New TextBox

End Class
End Namespace
