Namespace App.Login
''' <summary>
''' The values windows share through it: the sales and client tables (SalesEntryForm,
''' ClientManagement) and the entries ExcelExportForm writes into the sheet.
''' </summary>
Public Class SessionState

    Public Shared CollectionsTable As New DataTable
    Public Shared ClientSelectDataSet As New DataSet
    Public Shared DialogBox1 As String = ""
    Public Shared CurrentPage As String = ""
    Public Shared StatusLabel As New Label
    Public Shared DateInput As New TextBox
    Public Shared ChoiceInput As New TextBox
    Public Shared TextInputK As New TextBox
    Public Shared TextInputP As New TextBox
    Public Shared TextInputQ As New TextBox
    Public Shared TextInputR As New TextBox
    Public Shared TextInputT As New TextBox
    Public Shared TextInputU As New TextBox
    Public Shared TextInputV As New TextBox
    Public Shared TextInputW As New TextBox
    Public Shared TextInputVA As New TextBox
    Public Shared TextInputVB As New TextBox
    Public Shared TextInputVC As New TextBox
    Public Shared TextInputVD As New TextBox
    Public Shared TextInputVE As New TextBox
    Public Shared TextInputVF As New TextBox
    Public Shared ValueX As String = ""
    Public Shared ValueY As String = ""

End Class
End Namespace
