' Written from its callers; no file held this class. Dialer.MainForm opens it
' (Dialer/MainForm.13.vb:464); OrderForm and RegistrationForm read its record boxes and refill
' its two tables (OrderForm.vb:6-42,87,107,222; RegistrationForm.vb:19,47). What it opens is not
' known, so it opens nothing.
Namespace AddressLookup
Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Public Shared editID As New System.Windows.Forms.TextBox
    Public Shared editPHONENUMBER As New System.Windows.Forms.TextBox
    Public Shared editSTATUS As New System.Windows.Forms.TextBox
    Public Shared editREMARK As New System.Windows.Forms.TextBox
    Public Shared HISTORIKK_kunder As New DataTable
    Public Shared DS6 As New DataTable

    Public Sub New()
        MyBase.New()
        Dim boxes() As System.Windows.Forms.TextBox = {editID, editPHONENUMBER, editSTATUS, editREMARK}
        Dim names() As String = {"editID", "editPHONENUMBER", "editSTATUS", "editREMARK"}
        For i As Integer = 0 To boxes.Length - 1
            boxes(i).Name = names(i)
            boxes(i).Location = New System.Drawing.Point(8, 8 + i * 28)
            boxes(i).Size = New System.Drawing.Size(240, 20)
            Me.Controls.Add(boxes(i))
        Next
        Me.ClientSize = New System.Drawing.Size(256, 124)
        Me.Name = "MainForm"
    End Sub
End Class
End Namespace
