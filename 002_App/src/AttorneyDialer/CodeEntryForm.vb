' Takes a code typed in three boxes and moves focus forward once they hold 3, 3 and 4 characters,
' then writes the hyphen-joined parts into the cell editor box of CodeEntry.AttorneyDetailsForm
' and hides the form.
Namespace AttorneyDialer
Friend NotInheritable Class CodeEntryForm
    Private Sub CodeEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' Focus moves only at exactly three characters, so a longer paste does not advance.
        If Len(TextBox1.Text) = 3 Then
            TextBox2.Focus()

        End If
    End Sub
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Len(TextBox2.Text) = 3 Then
            TextBox3.Focus()
        End If
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        If Len(TextBox3.Text) = 4 Then
            ImageButton1.Focus()
        End If
    End Sub
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()

    End Sub
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' A part that is empty or only whitespace shows the error; otherwise the untrimmed parts
        ' are joined, so 555, 123 and 4567 give 555-123-4567.
        If TextBox1.Text.Trim = "" Or TextBox2.Text.Trim = "" Or TextBox3.Text.Trim = "" Then
        Else
            CodeEntry.AttorneyDetailsForm.CellEditorTextBox.Text = TextBox1.Text & "-" & TextBox2.Text & "-" & TextBox3.Text
            Me.Hide()
            Exit Sub
        End If
        MessageBox.Show("Midle name is not required", "INVALID", MessageBoxButtons.OK, MessageBoxIcon.Error)

    End Sub
End Class
End Namespace
