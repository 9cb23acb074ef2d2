Namespace App.Forms2
''' <summary>
''' The report list App.Login.MainMenuForm opens. MainForm4.SaveRecord returns to it (last row
''' selected) and ClientManagement.ClientEntryForm2 refills its ReportDataSet.
''' </summary>
Public Class ReportDialog
    Inherits Form

    Public Shared btnLast As New Button
    Public Shared DataGrid1 As New DataGrid
    Public Shared gint As Integer
    Public Shared CurrentUserName As String = ""
    Public Shared ReportDataSet As New DataSet

    Public Sub New()
        MyBase.New()
        btnLast.Text = ">|"
        btnLast.Location = New Point(10, 10)
        DataGrid1.Location = New Point(10, 40)
        DataGrid1.Size = New Size(600, 400)
        DataGrid1.DataSource = ReportDataSet
        Me.Controls.Add(btnLast)
        Me.Controls.Add(DataGrid1)
        Me.ClientSize = New Size(620, 450)
    End Sub

End Class
End Namespace
