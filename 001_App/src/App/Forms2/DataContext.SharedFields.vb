Namespace App.Forms2
Partial Public NotInheritable Class DataContext

    ' Values other windows read and write through the class while client settings are open
    ' (MainForm2's saves and checks, App.Login.SalesEntryForm, ClientManagement.ClientEntryForm2/DebtEntryForm2).
    Public Shared SharedBox1 As New TextBox
    Public Shared SharedBox2 As New TextBox
    Public Shared SharedBox3 As New TextBox
    Public Shared SharedBox4 As New TextBox
    Public Shared SharedBox5 As New TextBox
    Public Shared SharedBox6 As New TextBox
    Public Shared SharedBox7 As New TextBox
    Public Shared SharedBox8 As New TextBox
    Public Shared SharedBox9 As New TextBox
    Public Shared SharedBox10 As New TextBox
    Public Shared SharedBox11 As New TextBox
    Public Shared SharedBox12 As New TextBox
    Public Shared SharedBox13 As New TextBox
    Public Shared SharedBox14 As New TextBox
    Public Shared SharedBox15 As New TextBox
    Public Shared SharedText1 As String
    Public Shared SharedText2 As String
    Public Shared SharedText3 As String
    Public Shared SharedText4 As String
    Public Shared SharedText5 As String
    Public Shared MemberNumber As String
    Public Shared hcs As String
    Public Shared hcw As New TextBox
    Public Shared SessionCode As String
    Public Shared SessionStatus As String
    Public Shared YearlyCheck As New CheckBox
    Public Shared SearchStatus As String
    Public Shared CollectionsTable As New DataTable
    Public Shared DialogBox1 As String
    Public Shared TimeReportDataSet As New DataSet
    Public Shared AgentName As String
    Public Shared StatusLabel As New Label

End Class
End Namespace
