Namespace App.Forms2
''' <summary>
''' The report list App.Login.MainMenuForm opens. Its New opens MainForm4, whose SaveRecord returns
''' to it (last row selected); ClientManagement.ClientEntryForm2 refills its ReportDataSet.
''' </summary>
Public Class ReportDialog
    Inherits Form

    Public Shared btnLast As New Button
    Public Shared DataGrid1 As New DataGrid
    Public Shared gint As Integer
    Public Shared CurrentUserName As String = ""
    Public Shared ReportDataSet As New DataSet
    ' A new record of the list: MainForm4 saves it and returns to the list's last row.
    Friend WithEvents NewButton As New Button

    Public Sub New()
        MyBase.New()
        btnLast.Text = ">|"
        btnLast.Location = New Point(10, 10)
        DataGrid1.Location = New Point(10, 40)
        DataGrid1.Size = New Size(600, 400)
        DataGrid1.DataSource = ReportDataSet
        NewButton.Text = "New"
        NewButton.Location = New Point(100, 10)
        Me.Controls.Add(btnLast)
        Me.Controls.Add(NewButton)
        Me.Controls.Add(DataGrid1)
        Me.ClientSize = New Size(620, 450)
    End Sub

    Private Sub OnNewClick(ByVal sender As Object, ByVal e As EventArgs) Handles NewButton.Click
        Dim entry As New MainForm4
        entry.ShowInTaskbar = False
        entry.ShowDialog()
    End Sub

End Class
End Namespace
