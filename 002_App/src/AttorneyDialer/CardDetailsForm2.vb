' Collects three text segments, advancing focus at lengths 3, 3 and 4; on submit it rejects any
' trimmed segment that matches a resource value, or joins the segments with two resource
' separators into the detail form's FaxEditorTextBox.
Namespace AttorneyDialer
Friend NotInheritable Class CardDetailsForm2

    Private Sub CardDetailsForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FirstTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstTextBox.TextChanged
        ' Focus jumps only at exactly 3 characters, so pasting longer text skips the jump.
        If Len(FirstTextBox.Text) = 3 Then
            SecondTextBox.Focus()
        End If
    End Sub

    Private Sub SecondTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondTextBox.TextChanged
        If Len(SecondTextBox.Text) = 3 Then
            ThirdTextBox.Focus()
        End If
    End Sub

    Private Sub ThirdTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdTextBox.TextChanged
        If Len(ThirdTextBox.Text) = 4 Then
            SubmitButton.Focus()
        End If
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click
        ' Hiding keeps the instance and its typed text for reuse.
        Me.Hide()
    End Sub

    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        ' Or evaluates every comparison without short-circuiting.
        If FirstTextBox.Text.Trim = My.Resources.str41961798 Or SecondTextBox.Text.Trim = My.Resources.str41961798 Or ThirdTextBox.Text.Trim = My.Resources.str41961797 Then
            MessageBox.Show(My.Resources.str41961517, My.Resources.str41961923, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Else
            ' Untrimmed text is joined, so surrounding spaces reach the result.
            Dim parts As String() = New String() {FirstTextBox.Text, My.Resources.str41961939, SecondTextBox.Text, My.Resources.str41961744, ThirdTextBox.Text}
            CodeEntry.AttorneyDetailsForm.FaxEditorTextBox.Text = String.Concat(parts)
            Me.Hide()
        End If
    End Sub
End Class
End Namespace
