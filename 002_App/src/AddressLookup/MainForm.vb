' Written from its callers; no file held this class. Dialer.MainForm opens it
' (Dialer/MainForm.RecordActions.vb:464); OrderForm and RegistrationForm read its record boxes and refill
' its two tables (OrderForm.vb:6-42,87,107,222; RegistrationForm.vb:19,47): it opens them, one
' button each captioned with their titles, and shows the two tables as they refill them.
Namespace AddressLookup
Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Public Shared editID As New System.Windows.Forms.TextBox
    Public Shared editPHONENUMBER As New System.Windows.Forms.TextBox
    Public Shared editSTATUS As New System.Windows.Forms.TextBox
    Public Shared editREMARK As New System.Windows.Forms.TextBox
    Public Shared HISTORIKK_kunder As New DataTable
    Public Shared DS6 As New DataTable
    Friend WithEvents OrderButton As New System.Windows.Forms.Button
    Friend WithEvents RegistrationButton As New System.Windows.Forms.Button
    Friend HistoryGrid As New System.Windows.Forms.DataGrid
    Friend VoucherGrid As New System.Windows.Forms.DataGrid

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
        OrderButton.Text = App.Text.StringDecryptor2.GetString(41961884)
        OrderButton.SetBounds(8, 120, 116, 24)
        RegistrationButton.Text = "Add a voucher card...."
        RegistrationButton.SetBounds(132, 120, 116, 24)
        HistoryGrid.DataSource = HISTORIKK_kunder
        HistoryGrid.SetBounds(8, 152, 240, 120)
        VoucherGrid.DataSource = DS6
        VoucherGrid.SetBounds(8, 280, 240, 120)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {OrderButton, RegistrationButton, HistoryGrid, VoucherGrid})
        Me.ClientSize = New System.Drawing.Size(256, 408)
        Me.Name = "MainForm"
    End Sub

    Private Sub OrderButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles OrderButton.Click
        Dim f As New OrderForm
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub

    Private Sub RegistrationButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RegistrationButton.Click
        Dim f As New RegistrationForm
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub
End Class
End Namespace
