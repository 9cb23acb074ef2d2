' Collects a value typed in three parts, moves focus forward as each part fills, and on
' confirmation joins the parts with dashes into a text box on AttorneyInfoForm. Both buttons only
' hide the form, so the entered text stays for its next showing.
Namespace CodeEntry
Friend NotInheritable Class DateEntryForm2
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call.

    End Sub
    Private Sub expirydate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
    Private Sub FirstPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstPartBox.TextChanged
        ' Runs on every edit, so focus jumps only at exactly three characters; pasting longer text
        ' leaves focus here.
        If Len(FirstPartBox.Text) = 3 Then
            SecondPartBox.Focus()
        End If
    End Sub
    Private Sub SecondPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondPartBox.TextChanged

        If Len(SecondPartBox.Text) = 3 Then
            ThirdPartBox.Focus()
        End If
    End Sub
    Private Sub ThirdPartBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdPartBox.TextChanged
        If Len(ThirdPartBox.Text) = 4 Then
            ConfirmButton.Focus()
        End If
    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click

        ' Trim applies only to this blank test; the untrimmed text is joined, so "555", "123" and
        ' "4567" give "555-123-4567".
        If FirstPartBox.Text.Trim = "" Or SecondPartBox.Text.Trim = "" Or ThirdPartBox.Text.Trim = "" Then
            MessageBox.Show("Credit Card Expiry DATE Cannot Be Blank", "INCOMPLETE INFORMATION", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        AttorneyInfoForm.SelectedCourtPhoneBox.Text = FirstPartBox.Text & "-" & SecondPartBox.Text & "-" & ThirdPartBox.Text
        Me.Hide()
    End Sub
End Class
End Namespace
