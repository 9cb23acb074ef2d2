Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Hide only sets the form invisible and does not close it, so the instance and the values
    ''' typed into its boxes stay in place for the next Show.
    ''' </summary>
    Private Sub HideForm()
        Me.Hide()
    End Sub
    ''' <summary>
    ''' The sender is ignored, and the box tested is fixed in the body. The check uses "= 3", not
    ''' "&gt;= 3", so pasting a longer value never moves focus. Any edit that leaves the box at
    ''' exactly three characters moves focus again, even mid-correction.
    ''' </summary>
    Private Sub OnFirstFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirdTextBox.TextChanged
        ' Len returns 0 for Nothing, so an empty box never triggers the jump.
        If Len(ThirdTextBox.Text) = 3 Then
            SecondTextBox.Focus()
        End If
    End Sub
    Private Sub OnSecondFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SecondTextBox.TextChanged
        If Len(SecondTextBox.Text) = 3 Then
            FirstTextBox.Focus()
        End If
    End Sub
    Private Sub OnThirdFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FirstTextBox.TextChanged
        ' The last segment of each group needs four characters. Here ThirdTextBox, SecondTextBox
        ' and FirstTextBox form a 3-3-4 sequence before focus leaves for SixthTextBox.
        If Len(FirstTextBox.Text) = 4 Then
            SixthTextBox.Focus()
        End If
    End Sub
    Private Sub OnFourthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixthTextBox.TextChanged
        If Len(SixthTextBox.Text) = 3 Then
            FifthTextBox.Focus()
        End If
    End Sub
    Private Sub OnFifthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifthTextBox.TextChanged
        If Len(FifthTextBox.Text) = 3 Then
            FourthTextBox.Focus()
        End If
    End Sub
    Private Sub OnSixthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourthTextBox.TextChanged
        If Len(FourthTextBox.Text) = 4 Then
            TwelfthTextBox.Focus()
        End If
    End Sub
    Private Sub OnSeventhFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwelfthTextBox.TextChanged
        If Len(TwelfthTextBox.Text) = 3 Then
            EleventhTextBox.Focus()
        End If
    End Sub
    Private Sub OnEighthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EleventhTextBox.TextChanged
        If Len(EleventhTextBox.Text) = 3 Then
            TenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnNinthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TenthTextBox.TextChanged
        If Len(TenthTextBox.Text) = 4 Then
            NinthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NinthTextBox.TextChanged
        If Len(NinthTextBox.Text) = 3 Then
            EighthTextBox.Focus()
        End If
    End Sub
    Private Sub OnEleventhFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EighthTextBox.TextChanged
        If Len(EighthTextBox.Text) = 3 Then
            SeventhTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwelfthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventhTextBox.TextChanged
        ' At four characters SeventhTextBox ends the 3-3-4-3-3-4 run that starts at
        ' TwelfthTextBox.
        If Len(SeventhTextBox.Text) = 4 Then
            ThirteenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnThirteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirtyThirdTextBox.TextChanged
        If Len(ThirtyThirdTextBox.Text) = 3 Then
            ThirtySecondTextBox.Focus()
        End If
    End Sub
    Private Sub OnFourteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirtySecondTextBox.TextChanged
        If Len(ThirtySecondTextBox.Text) = 3 Then
            ThirtyFirstTextBox.Focus()
        End If
    End Sub
    Private Sub OnFifteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ThirtyFirstTextBox.TextChanged
        If Len(ThirtyFirstTextBox.Text) = 4 Then
            TwentyEighthTextBox.Focus()
        End If
    End Sub
    Private Sub OnSixteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentyEighthTextBox.TextChanged
        If Len(TwentyEighthTextBox.Text) = 3 Then
            TwentySeventhTextBox.Focus()
        End If
    End Sub
    Private Sub OnSeventeenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentySeventhTextBox.TextChanged
        If Len(TwentySeventhTextBox.Text) = 3 Then
            TwentySixthTextBox.Focus()
        End If
    End Sub
    Private Sub OnEighteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentySixthTextBox.TextChanged
        If Len(TwentySixthTextBox.Text) = 4 Then
            ' A full TwentySixthTextBox sends focus out of the segment boxes to InputBox122.
            InputBox122.Focus()
        End If
    End Sub
    Private Sub OnNineteenthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NineteenthTextBox.TextChanged
        ' This chain runs NineteenthTextBox, EighteenthTextBox, SeventeenthTextBox, then
        ' SixteenthTextBox, FifteenthTextBox, FourteenthTextBox, as two 3-3-4 groups.
        If Len(NineteenthTextBox.Text) = 3 Then
            EighteenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentiethFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EighteenthTextBox.TextChanged
        If Len(EighteenthTextBox.Text) = 3 Then
            SeventeenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentyFirstFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeventeenthTextBox.TextChanged
        If Len(SeventeenthTextBox.Text) = 4 Then
            SixteenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentySecondFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SixteenthTextBox.TextChanged
        If Len(SixteenthTextBox.Text) = 3 Then
            FifteenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentyThirdFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FifteenthTextBox.TextChanged
        If Len(FifteenthTextBox.Text) = 3 Then
            FourteenthTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentyFourthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourteenthTextBox.TextChanged
        If Len(FourteenthTextBox.Text) = 4 Then
            ' When the chain ends, focus moves to codebtor2SocialSecurityNumberBox.
            codebtor2SocialSecurityNumberBox.Focus()
        End If
    End Sub
    Private Sub OnTwentyFifthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentySecondTextBox.TextChanged
        If Len(TwentySecondTextBox.Text) = 3 Then
            TwentyFirstTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentySixthFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentyFirstTextBox.TextChanged
        If Len(TwentyFirstTextBox.Text) = 3 Then
            TwentiethTextBox.Focus()
        End If
    End Sub
    Private Sub OnTwentySeventhFieldChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TwentiethTextBox.TextChanged
        ' When the TwentySecondTextBox, TwentyFirstTextBox, TwentiethTextBox group is full, focus
        ' goes to TwentyThirdTextBox.
        If Len(TwentiethTextBox.Text) = 4 Then
            TwentyThirdTextBox.Focus()
        End If
    End Sub
End Class
End Namespace
