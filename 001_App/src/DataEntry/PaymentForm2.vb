Namespace DataEntry
''' <summary>
''' Written from its caller (Billing.FeeSummaryForm's attorney-fee button), like its siblings
''' PaymentForm3 and PaymentForm: shows the attorney fee, takes a new one, works out the new
''' balance (balance - old fee + new fee) and writes both back to the open billing screens. No
''' table is named for the attorney fee, so nothing is saved to the database.
''' </summary>
Public NotInheritable Class PaymentForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton2 As System.Windows.Forms.Button

    Public Sub New()
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.OkButton = New System.Windows.Forms.Button
        Me.CancelButton2 = New System.Windows.Forms.Button
        Me.Label2.Location = New System.Drawing.Point(16, 16)
        Me.Label2.Size = New System.Drawing.Size(200, 20)
        Me.Label2.Name = "Label2"
        Me.TextBox1.Location = New System.Drawing.Point(16, 44)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.OkButton.Location = New System.Drawing.Point(16, 76)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Text = "OK"
        Me.CancelButton2.Location = New System.Drawing.Point(120, 76)
        Me.CancelButton2.Name = "CancelButton2"
        Me.CancelButton2.Text = "Cancel"
        Me.ClientSize = New System.Drawing.Size(240, 112)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.TextBox1, Me.OkButton, Me.CancelButton2})
        Me.Name = "PaymentForm2"
    End Sub

    Private Sub PaymentForm2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Billing.MainForm.EntryTextBox32.Text.Trim = "" Then
            Me.Label2.Text = "0.00"
        Else
            Me.Label2.Text = Format(CDbl(Billing.MainForm.EntryTextBox32.Text), "0.00")
        End If
        TextBox1.Focus()
    End Sub

    Private Sub CancelButton2_Click() Handles CancelButton2.Click
        Me.Hide()
    End Sub

    Private Sub OkButton_Click() Handles OkButton.Click
        If Me.TextBox1.Text.Trim = "" Then Exit Sub
        If Billing.MainForm.EntryTextBox32.Text.Trim = "" Then Billing.MainForm.EntryTextBox32.Text = "0"
        Dim oldFee As Double = CDbl(Billing.MainForm.EntryTextBox32.Text)
        Dim balance As Double = CDbl(Billing.MainForm.ContactBox2.Text)
        Dim newFee As Double = CDbl(Me.TextBox1.Text)
        Dim total As Double = Math.Round(balance - oldFee + newFee, 2)
        Billing.FeeSummaryForm.SharedAttorneyFees.Text = Format(newFee, "#,##0.00")
        Billing.FeeSummaryForm.SharedCurrentBalance.Text = Format(total, "0.00")
        Billing.MainForm.EntryTextBox32.Text = Me.TextBox1.Text
        Billing.MainForm.ContactBox2.Text = total
        Me.Hide()
    End Sub

End Class
End Namespace
