' Collects three numeric parts in separate text boxes, rejecting non-numeric input as it is typed
' and moving focus to the next box once a part reaches its length. On submit it joins the parts
' with slashes and writes the result into SearchForm's shared name box. It also sets SearchForm's
' shared search box text, keeps this form's first box in a shared field, and hides the form.
Namespace App.Records
Friend NotInheritable Class SerialKeyForm
    ''' <summary>
    ''' Assigned only by a successful submit, so it stays Nothing until then; it holds the box
    ''' itself, not its text.
    ''' </summary>
    Public Shared SubmittedFirstPartBox As System.Windows.Forms.TextBox

    Private Sub SerialKeyForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FirstPartBox.Focus()
    End Sub

    Private Sub FirstPartBox_TextChanged(sender As Object, e As EventArgs) Handles FirstPartBox.TextChanged
        ' An exact match on this literal ends the handler, skipping both the numeric check and the
        ' focus advance.
        If FirstPartBox.Text = "0410" Then
            Exit Sub
        End If
        If Len(FirstPartBox.Text) > 0 And Not IsNumeric(FirstPartBox.Text) Then
            MessageBox.Show("Expiration month cannot be invalid, Please enter Expiration date. ", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            FirstPartBox.Focus()
            ' Clearing raises TextChanged again with empty text, which passes the numeric check.
            FirstPartBox.Clear()

        End If
        ' Typing "123" moves focus to SecondPartBox.
        Select Case Len(Me.FirstPartBox.Text)
            Case Is = 3
                SecondPartBox.Focus()
        End Select
    End Sub

    Private Sub SecondPartBox_TextChanged(sender As Object, e As EventArgs) Handles SecondPartBox.TextChanged
        If SecondPartBox.Text = "010" Then
            Exit Sub
        End If
        If Len(SecondPartBox.Text) > 0 And Not IsNumeric(SecondPartBox.Text) Then
            MessageBox.Show("Expiration day cannot be invalid, Please enter Expiration date.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            SecondPartBox.Focus()
            SecondPartBox.Clear()

        End If
        If Len(SecondPartBox.Text) = 3 Then
            ThirdPartBox.Focus()
        End If

    End Sub

    Private Sub ThirdPartBox_TextChanged(sender As Object, e As EventArgs) Handles ThirdPartBox.TextChanged

        If ThirdPartBox.Text = "MM" Then
            Exit Sub
        End If
        If Len(ThirdPartBox.Text) > 0 And Not IsNumeric(ThirdPartBox.Text) Then
            MessageBox.Show("Expiration year cannot be invalid, Please enter Expiration date.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            ThirdPartBox.Focus()
            ThirdPartBox.Clear()

        End If


        ' Unlike the first two parts, this one advances at four characters, e.g. "1234".
        If Len(ThirdPartBox.Text) = 4 Then
            SubmitButton.Focus()
        End If


    End Sub

    Private Sub CancelButton_Click() Handles CancelButton.Click
        ' Hiding keeps the instance and its typed text for the next showing.
        Me.Hide()
    End Sub

    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        ' Only a trimmed exact "MM" blocks submit; empty boxes pass and yield "//".
        If (FirstPartBox.Text.Trim = "MM") Or (SecondPartBox.Text.Trim = "MM") Or (ThirdPartBox.Text.Trim = "MM") Then
            MessageBox.Show("Expiration date order cannot be empty, Please order MM/DD/YY.", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Stop)
        Else
            Dim xop As String
            ' For example, "12", "31" and "1234" give "12/31/1234".
            xop = FirstPartBox.Text + "/" + SecondPartBox.Text + "/" + ThirdPartBox.Text
            SearchForm._sharedNameBox.Text = xop
            SearchForm._sharedSearchBox.Text = "MM/DD/YY"
            SubmittedFirstPartBox = FirstPartBox
            Me.Hide()
        End If


    End Sub
End Class
End Namespace
