Namespace App.Export
Public NotInheritable Class NumberInputForm

    Private Sub ImageButton1_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton4_Click() Handles SubmitButton.Click
        ' The text is parsed as a number; anything that is not an amount greater than zero is
        ' refused.
        Dim amount As Decimal
        If Not Decimal.TryParse(NumberBox.Text.Trim, amount) OrElse amount <= 0D Then
            MessageBox.Show("This amount is not valid.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ExportForm.PrimaryTextBox.Text = Me.NumberBox.Text
            Me.Hide()
        End If
    End Sub
End Class
End Namespace
