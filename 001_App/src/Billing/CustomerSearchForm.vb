Namespace Billing
''' <summary>
''' Written from its callers (Billing.MainForm, Reporting.ReportForm, DataEntry.DataEntryForm): a
''' modal search box. _currentInput holds the typed text (an empty box until one is made);
''' _selectedValue is that text on OK and "Cancel" on cancel.
''' </summary>
Public NotInheritable Class CustomerSearchForm
    Inherits System.Windows.Forms.Form

    Public Shared _currentInput As New System.Windows.Forms.TextBox
    Public Shared _selectedValue As String

    Friend WithEvents InputBox As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton2 As System.Windows.Forms.Button

    Public Sub New()
        Me.InputBox = New System.Windows.Forms.TextBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.InputBox.Location = New System.Drawing.Point(16, 16)
        Me.InputBox.Size = New System.Drawing.Size(200, 20)
        Me.InputBox.Name = "InputBox"
        Me.OkButton.Location = New System.Drawing.Point(16, 48)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Text = "OK"
        Me.CancelButton2.Location = New System.Drawing.Point(120, 48)
        Me.CancelButton2.Name = "CancelButton2"
        Me.CancelButton2.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(240, 84)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.InputBox, Me.OkButton, Me.CancelButton2})
        Me.Name = "CustomerSearchForm"
        _currentInput = Me.InputBox
        _selectedValue = "Cancel"
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        _selectedValue = Me.InputBox.Text
        Me.Hide()
    End Sub

    Private Sub CancelButton2_Click() Handles CancelButton2.Click
        _selectedValue = "Cancel"
        Me.Hide()
    End Sub

End Class
End Namespace
