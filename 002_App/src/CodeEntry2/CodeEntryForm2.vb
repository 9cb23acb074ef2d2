Namespace CodeEntry2
Friend NotInheritable Class CodeEntryForm2

    Private Sub CodeEntryForm2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    ''' <summary>
    ''' Focus moves to the second box only when the length is exactly three, so typing a fourth
    ''' character or pasting longer text does not advance it.
    ''' </summary>
    Private Sub FirstCodeBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstCodeBox.TextChanged
        If Len(FirstCodeBox.Text) = 3 Then
            SecondCodeBox.Focus()
        End If


    End Sub

    Private Sub SecondCodeBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondCodeBox.TextChanged

        If Len(SecondCodeBox.Text) <> 3 Then
        Else
            ' The same three-character rule hands focus on to the third box.
            ThirdCodeBox.Focus()

        End If

    End Sub

    Private Sub ThirdCodeBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdCodeBox.TextChanged

        ' The third box advances to the submit button only at exactly four characters.
        If Len(ThirdCodeBox.Text) <> 4 Then
        Else
            SubmitButton.Focus()
        End If

    End Sub


    Private Sub CancelButton_Click() Handles CancelButton.Click

        ' Hides rather than closes, so this instance and its typed text stay available.
        Me.Hide()

    End Sub
    Private Sub SubmitButton_Click() Handles SubmitButton.Click

        ' Submission is refused if any box, once trimmed, still holds the literal MMYYYY, MM or
        ' YYYY text. Any other content, including empty boxes, gets through.
        If FirstCodeBox.Text.Trim = "MMYYYY" Or SecondCodeBox.Text.Trim = "MM" Or ThirdCodeBox.Text.Trim = "YYYY" Then

            MessageBox.Show("Fill in the validation details(Input month, year)", "COLLECTIONS MAX", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        Else

            Dim expdate As String

            ' Untrimmed texts are joined with slashes, so 123, 456 and 7890 give 123/456/7890.
            expdate = FirstCodeBox.Text & "/" & SecondCodeBox.Text & "/" & ThirdCodeBox.Text

            IntakeForm._selectedSpouseWorkPhone.Text = expdate

            Me.Hide()


        End If


    End Sub
End Class
End Namespace
