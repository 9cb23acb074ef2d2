' RecordEntryForm: written for this project from its callers (App/Placeholder/CoBorrowerForm.vb:415,
' 450) and readers (Payments/LoanCalculatorForm.vb:97-99,153-154,281, Dialer/SettlementForm.vb:
' 72-74); no file of the project held it. On ReservationForm's pattern it sets the shared start date
' and text, then opens the reader the user picks: automatic payments or the settlement.
Namespace Payments
Friend NotInheritable Class RecordEntryForm
    Inherits System.Windows.Forms.Form

    Public Shared SelectedStartPicker As System.Windows.Forms.DateTimePicker
    Public Shared SelectedText As String

    Friend WithEvents StartPicker As New System.Windows.Forms.DateTimePicker
    Friend WithEvents NoteBox As New System.Windows.Forms.TextBox
    Friend WithEvents AutomaticButton As New System.Windows.Forms.Button
    Friend WithEvents SettlementButton As New System.Windows.Forms.Button
    Friend Shadows WithEvents CancelButton As New System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        StartPicker.SetBounds(16, 16, 200, 20)
        NoteBox.SetBounds(16, 48, 200, 20)
        AutomaticButton.SetBounds(16, 84, 100, 28) : AutomaticButton.Text = "Automatic"
        SettlementButton.SetBounds(124, 84, 100, 28) : SettlementButton.Text = "Settlement"
        CancelButton.SetBounds(232, 84, 80, 28) : CancelButton.Text = "Cancel"
        Me.Controls.AddRange(New System.Windows.Forms.Control() {StartPicker, NoteBox, AutomaticButton, SettlementButton, CancelButton})
        Me.ClientSize = New System.Drawing.Size(328, 128)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = App.Placeholder.CoBorrowerForm.DialogTitle
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub AutomaticButton_Click() Handles AutomaticButton.Click
        SelectedStartPicker = StartPicker
        SelectedText = NoteBox.Text
        Me.Hide()
        Dim frm As New LoanCalculatorForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    Private Sub SettlementButton_Click() Handles SettlementButton.Click
        SelectedStartPicker = StartPicker
        SelectedText = NoteBox.Text
        Me.Hide()
        Dim frm As New Dialer.SettlementForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub
End Class
End Namespace
