Namespace App.Export
Public NotInheritable Class NumberInputForm

    Private Sub ImageButton1_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton4_Click() Handles SubmitButton.Click
        ' Only the literal 0.00 is refused; the text is not parsed, so 0 or any other input passes
        ' unchanged.
        If NumberBox.Text.Trim = "0.00" Then
            MessageBox.Show("This amount is not valid.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ExportForm.PrimaryTextBox.Text = Me.NumberBox.Text
            Me.Hide()
        End If
    End Sub
End Class
End Namespace
