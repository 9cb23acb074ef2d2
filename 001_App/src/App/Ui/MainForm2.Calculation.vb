' Splits an amount from the billing main form's EntryTextBox78 across this form's fields and
' checks that the parts fit within it. RunCalculation may first fill some fields with default
' texts when CheckBox3 is checked. It then runs one of four branches, chosen by CheckBox2 and
' CheckBox3, that write remainders to PathTextBox, SearchTextBox and DescriptionLabel and, in the
' CheckBox3 branches, per-field balances to the result boxes. An error shows a message box and
' leaves the Sub at once, so fields written earlier in that run keep their new values. The timer
' tick and the StatusLabel2 click handler run on their own.
Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits Form

#Region " Windows Form Designer generated code "

#End Region
    ''' <summary>
    ''' Runs one of four mutually exclusive branches chosen by CheckBox2 and CheckBox3. Every
    ''' later check repeats that test, so falling through a label never runs a second branch. Text
    ''' fields are converted implicitly to Decimal or Double, so text that is not a number in the
    ''' current culture throws.
    ''' </summary>
    Private Sub RunCalculation()

        ' When CheckBox2 is checked, a matching NameTextBox value stops the whole calculation
        ' before any field is changed.
        Select Case True
            ' Select Case True takes the first Case whose expression is True. VB's And evaluates
            ' both sides, so the trimmed text is compared even when CheckBox2 is unchecked, and
            ' only the combined Boolean picks the jump.
            Case CheckBox2.Checked And NameTextBox.Text.Trim = MessageTexts.FirstErrorTexts.GetString(393197369)
                GoTo NameError
            Case Else
                GoTo CheckNameDefault
        End Select
' Every Case above ends in a GoTo, so this label is entered only by its jump. Each later Set label
' is reached the same way and then falls through into the next Check label.
NameError:
        ' This exit skips Finish, so CurrentUser keeps its previous value.
        MessageBox.Show(MessageTexts.FirstErrorTexts.GetString(393197276), MessageTexts.SecondErrorTexts.GetString(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
CheckNameDefault:
        ' The default fills below run only when CheckBox3 is checked. Each field is tested on
        ' its own and replaced only when it matches its own text. They run before CalculateTotals
        ' so that the sums read the filled values.
        Select Case True

            Case CheckBox3.Checked And NameTextBox.Text.Trim = MessageTexts.FourthErrorTexts.GetString(393197369)

                GoTo SetNameDefault

            Case Else

                GoTo CheckUserDefault

        End Select
SetNameDefault:
        ' From here control falls through to CheckUserDefault, so the remaining default checks
        ' still run after a fill.
        NameTextBox.Text = MessageTexts.FifthErrorTexts.GetString(393197268)
CheckUserDefault:
        Select Case True

            Case CheckBox3.Checked And UserTextBox.Text.Trim = MessageTexts.FirstErrorTexts.GetString(393197369)

                GoTo SetUserDefault

            Case Else

                GoTo CheckPasswordDefault

        End Select
SetUserDefault:
        UserTextBox.Text = CaptionTexts.ErrorCaptions.GetString(1577520686)
CheckPasswordDefault:
        Select Case True

            Case CheckBox3.Checked And PasswordTextBox.Text.Trim = MessageTexts.FifthErrorTexts.GetString(393197341)

                GoTo SetPasswordDefault

            Case Else

                GoTo CheckEmailDefault

        End Select
SetPasswordDefault:
        PasswordTextBox.Text = MessageTexts.EighthErrorTexts.GetString(393197528)
CheckEmailDefault:
        Select Case True

            Case CheckBox3.Checked And EmailTextBox.Text.Trim = CaptionTexts.ErrorCaptions.GetString(1577521140)

                GoTo SetEmailDefault

            Case Else

                GoTo CheckPhoneDefault
        End Select
SetEmailDefault:
        EmailTextBox.Text = MessageTexts.ThirdErrorTexts.GetString(393197307)
CheckPhoneDefault:
        Select Case True

            Case CheckBox3.Checked And PhoneTextBox.Text.Trim = MessageTexts.EighthErrorTexts.GetString(393197354)

                GoTo SetPhoneDefault

            Case Else

                GoTo CheckAddressDefault
        End Select
SetPhoneDefault:
        PhoneTextBox.Text = MessageTexts.SecondErrorTexts.GetString(393197100)
CheckAddressDefault:
        Select Case True

            Case CheckBox3.Checked And AddressTextBox.Text.Trim = MessageTexts.ThirdErrorTexts.GetString(393197363)

                GoTo SetAddressDefault

            Case Else

                GoTo CheckCityDefault
        End Select
SetAddressDefault:
        AddressTextBox.Text = MessageTexts.SixthErrorTexts.GetString(393197196)
CheckCityDefault:
        Select Case True

            Case CheckBox3.Checked And CityTextBox.Text.Trim = MessageTexts.SecondErrorTexts.GetString(393197369)
                GoTo SetCityDefault
            Case Else
                GoTo CheckZipDefault
        End Select
SetCityDefault:
        CityTextBox.Text = MessageTexts.SharedErrorTexts.GetString(393197278)
CheckZipDefault:
        Select Case True

            Case CheckBox3.Checked And ZipTextBox.Text.Trim = MessageTexts.SixthErrorTexts.GetString(393197374)
                GoTo SetZipDefault
            Case Else
                GoTo CheckPasswordBoxDefault
        End Select
SetZipDefault:
        ZipTextBox.Text = MessageTexts.SeventhErrorTexts.GetString(393197102)
CheckPasswordBoxDefault:
        Select Case True

            Case CheckBox3.Checked And PasswordBox.Text.Trim = MessageTexts.SharedErrorTexts.GetString(393197357)
                GoTo SetPasswordBoxDefault
            Case Else
                GoTo CheckCityBoxDefault
        End Select
SetPasswordBoxDefault:
        PasswordBox.Text = MessageTexts.FourthErrorTexts.GetString(393197088)
CheckCityBoxDefault:
        Select Case True

            Case CheckBox3.Checked And CityBox.Text.Trim = MessageTexts.SeventhErrorTexts.GetString(393197363)
                GoTo SetCityBoxDefault
            Case Else
                GoTo CalculateTotals
        End Select
SetCityBoxDefault:
        CityBox.Text = MessageTexts.FirstErrorTexts.GetString(393197112)
CalculateTotals:
        ' The defaults above are already written when this conversion runs, so if the text is not
        ' a number they stay filled when it throws. formattedEntry is computed once and reused by
        ' every branch for DescriptionLabel.
        Dim entryValue As Double = Global.Billing.MainForm.EntryTextBox78.Text
        Dim formattedEntry As String = Format(entryValue, MessageTexts.ThirdErrorTexts.GetString(393197226))

        ' Not binds tighter than And, so this reads (Not CheckBox2) And (Not CheckBox3), which is
        ' True only when both boxes are unchecked.
        Select Case Not CheckBox2.Checked And Not CheckBox3.Checked
            Case True

                GoTo NoOptions

            Case Else

                GoTo CheckSecondOnly
        End Select
NoOptions:
        Dim labelAmount, entryAmount, difference As Decimal

        labelAmount = Label4.Text
        entryAmount = Global.Billing.MainForm.EntryTextBox78.Text

        ' For example, Label4 at 500 and an entry of 200 give a difference of 300, which
        ' SearchTextBox shows. An entry of 600 is larger than 500 and fails the check below unless
        ' SelectedKind matches.
        difference = labelAmount - entryAmount

        ' A SelectedKind match skips the balance check. An entry equal to Label4 passes; only a
        ' larger entry is rejected.
        If Global.Billing.MainForm.SelectedKind = MessageTexts.SeventhErrorTexts.GetString(393197418) Then
            GoTo ShowNoOptionsResult
        Else
            GoTo CheckNoOptionsAmount
        End If
' This path and ShowNoOptionsAmount write the same three values. This one jumps past
' CheckNoOptionsAmount.
ShowNoOptionsResult:
        PathTextBox.Text = Global.Billing.MainForm.EntryTextBox78.Text
        SearchTextBox.Text = difference.ToString
        DescriptionLabel.Text = formattedEntry
        GoTo CheckSecondOnly
CheckNoOptionsAmount:
        Select Case entryAmount
            Case Is > labelAmount
                GoTo NoOptionsError
            Case Else
                GoTo ShowNoOptionsAmount
        End Select
NoOptionsError:
        ' This error exit comes before the display writes, so PathTextBox, SearchTextBox and
        ' DescriptionLabel keep their previous text.
        MessageBox.Show(MessageTexts.FirstErrorTexts.GetString(393197267), MessageTexts.SecondErrorTexts.GetString(393197379), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
ShowNoOptionsAmount:
        PathTextBox.Text = Global.Billing.MainForm.EntryTextBox78.Text
        SearchTextBox.Text = difference.ToString
        DescriptionLabel.Text = formattedEntry
' Both no-options display paths reach this label. With CheckBox2 unchecked its test is False, so
' control goes on to the later checks.
CheckSecondOnly:
        Select Case CheckBox2.Checked And Not CheckBox3.Checked

            Case True
                GoTo SecondOnly
            Case Else

                GoTo CheckThirdOnly
        End Select
SecondOnly:

        Dim nameAmount, entryTotal, labelTotal, entryLessName As Decimal

        nameAmount = NameTextBox.Text
        entryTotal = Global.Billing.MainForm.EntryTextBox78.Text
        labelTotal = Label4.Text

        ' PathTextBox is written here, before any check, and pathAmount is read back from it
        ' below. For example, an entry of 1000 and a name amount of 150 give 850 in both
        ' pathAmount and remaining.
        entryLessName = entryTotal - nameAmount
        PathTextBox.Text = entryLessName.ToString
        Dim label5Amount, label5LessName As Decimal
        Dim label5Value As Double
        label5Amount = Label5.Text
        label5LessName = label5Amount - nameAmount
        ' The Decimal result goes through its string form into a Double, so Format can apply the
        ' resource format string for LogTextBox.
        label5Value = label5LessName.ToString

        ' LogTextBox and PathTextBox are already written at this point. If either amount check
        ' below fails, they keep these values.
        LogTextBox.Text = Format(label5Value, MessageTexts.FirstErrorTexts.GetString(393197279))
        Dim pathAmount, remaining As Decimal

        pathAmount = PathTextBox.Text

        remaining = entryTotal - nameAmount
        ' A SelectedKind match jumps past the check that the name amount does not exceed the
        ' entry.
        If Global.Billing.MainForm.SelectedKind = MessageTexts.EighthErrorTexts.GetString(393197430) Then
            GoTo CheckSecondKind
        Else
            GoTo CheckSecondAmount
        End If
CheckSecondAmount:

        ' A name amount equal to the entry passes. Only a larger one shows the error.
        Select Case nameAmount
            Case Is > entryTotal
                GoTo SecondAmountError
            Case Else
                GoTo CheckSecondKind
        End Select
SecondAmountError:
        MessageBox.Show(MessageTexts.SharedErrorTexts.GetString(393197277), CaptionTexts.ErrorCaptions.GetString(1577521116), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
CheckSecondKind:
        ' Matching this SelectedKind skips the check that pathAmount does not exceed Label4.
        ' Both display paths write the same values.
        If Global.Billing.MainForm.SelectedKind = CaptionTexts.ErrorCaptions.GetString(1577521144) Then
            GoTo ShowSecondResult
        Else
            GoTo CheckSecondPath
        End If
ShowSecondResult:
        ' remaining holds the same value that was written to PathTextBox at entryLessName. With
        ' Label4 at 900 and pathAmount at 850, SearchTextBox shows 50.
        PathTextBox.Text = remaining.ToString
        DescriptionLabel.Text = formattedEntry
        Dim labelLessPath As Decimal
        labelLessPath = labelTotal - pathAmount

        SearchTextBox.Text = labelLessPath.ToString
        GoTo CheckThirdOnly
CheckSecondPath:
        ' A pathAmount equal to Label4 passes. Only a larger one is rejected.
        Select Case pathAmount
            Case Is > labelTotal
                GoTo SecondPathError
            Case Else
                GoTo ShowSecondAmount
        End Select
SecondPathError:
        MessageBox.Show(MessageTexts.ThirdErrorTexts.GetString(393197278), MessageTexts.FourthErrorTexts.GetString(393197363), MessageBoxButtons.OK, MessageBoxIcon.Error)
        Exit Sub
ShowSecondAmount:

        PathTextBox.Text = remaining.ToString

        DescriptionLabel.Text = formattedEntry
        Dim labelLessPath2 As Decimal
        labelLessPath2 = labelTotal - pathAmount

        SearchTextBox.Text = labelLessPath2.ToString
' The second-only display paths fall through to here. When CheckBox2 is checked this test is False
' and skips the third-only branch.
CheckThirdOnly:
        Select Case Not CheckBox2.Checked And CheckBox3.Checked
            Case True
                GoTo ThirdOnly
            Case Else

                GoTo CheckBothOptions
        End Select
ThirdOnly:

        ' These Dim statements sit at procedure level, so the variables stay in scope for
        ' BothOptions below, which reassigns each one before use. labelTotal comes from the
        ' second-only block in the same way.
        Dim balance, userAmount, passwordAmount, emailAmount, phoneAmount, addressAmount, cityAmount, zipAmount, passwordBoxAmount, cityBoxAmount, total As Decimal


        balance = Global.Billing.MainForm.EntryTextBox78.Text
        labelTotal = Label4.Text
        userAmount = UserTextBox.Text
        passwordAmount = PasswordTextBox.Text
        emailAmount = EmailTextBox.Text
        phoneAmount = PhoneTextBox.Text
        addressAmount = AddressTextBox.Text
        cityAmount = CityTextBox.Text
        zipAmount = ZipTextBox.Text
        passwordBoxAmount = PasswordBox.Text
        cityBoxAmount = CityBox.Text


        ' The sum covers the nine CheckBox3 fields but not NameTextBox. For example, fields
        ' totalling 300 against a balance of 1000 pass the check below.
        total = userAmount + passwordAmount + emailAmount + phoneAmount + addressAmount + cityAmount + zipAmount + passwordBoxAmount + cityBoxAmount


        ' A SelectedKind match skips the check that the nine-field total stays within the entry
        ' balance.
        If Global.Billing.MainForm.SelectedKind = MessageTexts.SeventhErrorTexts.GetString(393197418) Then
            GoTo AdjustThirdOnly
        Else
            GoTo CheckThirdTotal
        End If
CheckThirdTotal:
        ' A total equal to the balance passes. Only a larger total is rejected.
        Select Case total
            Case Is > balance
                GoTo ThirdTotalError
            Case Else
                GoTo AdjustThirdOnly
        End Select
ThirdTotalError:
        MessageBox.Show(CaptionTexts.ErrorCaptions.GetString(1577520683), MessageTexts.SharedErrorTexts.GetString(393197366), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' This error exit sets CurrentUser to a text of its own and skips Finish, so CurrentUser
        ' does not get the value Finish assigns.
        CurrentUser = MessageTexts.SecondErrorTexts.GetString(393197323)


        Exit Sub
' Each of the nine pairs below takes a source label's amount, subtracts the matching field, and
' formats the result into an output box. For example, Label7 at 500 and UserTextBox at 120 put
' 380, formatted, in ResultBox.
AdjustThirdOnly:
        Dim sourceAmount, adjustedAmount As Decimal
        Dim adjustedValue As Double
        sourceAmount = Label7.Text
        adjustedAmount = sourceAmount - userAmount
        adjustedValue = adjustedAmount.ToString
        ResultBox.Text = Format(adjustedValue, MessageTexts.ThirdErrorTexts.GetString(393197285))

        sourceAmount = Label15.Text
        adjustedAmount = sourceAmount - passwordAmount
        adjustedValue = adjustedAmount.ToString
        InputBox.Text = Format(adjustedValue, MessageTexts.FifthErrorTexts.GetString(393197271))

        sourceAmount = Label16.Text
        adjustedAmount = sourceAmount - emailAmount
        adjustedValue = adjustedAmount.ToString
        SearchBox.Text = Format(adjustedValue, MessageTexts.SeventhErrorTexts.GetString(393197267))

        sourceAmount = Label17.Text
        adjustedAmount = sourceAmount - phoneAmount
        adjustedValue = adjustedAmount.ToString
        TitleBox.Text = Format(adjustedValue, MessageTexts.SecondErrorTexts.GetString(393197278))

        sourceAmount = Label18.Text
        adjustedAmount = sourceAmount - addressAmount
        adjustedValue = adjustedAmount.ToString
        NoteBox.Text = Format(adjustedValue, CaptionTexts.ErrorCaptions.GetString(1577520596))

        sourceAmount = Label19.Text
        adjustedAmount = sourceAmount - cityAmount
        adjustedValue = adjustedAmount.ToString
        CommentBox.Text = Format(adjustedValue, MessageTexts.FourthErrorTexts.GetString(393197256))

        sourceAmount = TitleLabel.Text
        adjustedAmount = sourceAmount - zipAmount
        adjustedValue = adjustedAmount.ToString
        UserBox.Text = Format(adjustedValue, MessageTexts.SixthErrorTexts.GetString(393197267))

        sourceAmount = StatusLabel2.Text
        adjustedAmount = sourceAmount - passwordBoxAmount
        adjustedValue = adjustedAmount.ToString
        EmailBox.Text = Format(adjustedValue, MessageTexts.EighthErrorTexts.GetString(393197276))

        sourceAmount = FooterLabel.Text
        adjustedAmount = sourceAmount - cityBoxAmount
        adjustedValue = adjustedAmount.ToString
        PhoneBox.Text = Format(adjustedValue, MessageTexts.FirstErrorTexts.GetString(393197279))

        ' Unlike the pairs above, this one adds cityBoxAmount, which FooterLabel's pair has
        ' already subtracted.
        sourceAmount = DetailLabel.Text
        adjustedAmount = sourceAmount + cityBoxAmount
        adjustedValue = adjustedAmount.ToString
        StreetBox.Text = Format(adjustedValue, MessageTexts.SharedErrorTexts.GetString(393197273))
        ' ZipBox gets CityBox's text unchanged, with no conversion or formatting.
        ZipBox.Text = CityBox.Text

        Dim remainingBalance, labelAmount4, labelRemaining As Decimal
        ' For example, balance 1000 and total 300 give 700. With Label4 at 900, SearchTextBox
        ' then shows 200.
        remainingBalance = balance - total
        PathTextBox.Text = remainingBalance.ToString
        DescriptionLabel.Text = formattedEntry
        labelAmount4 = Label4.Text
        labelRemaining = labelAmount4 - remainingBalance
        SearchTextBox.Text = labelRemaining.ToString
' Every third-only path that does not exit with an error ends up here. When CheckBox2 is unchecked
' this test is False and control goes to Finish.
CheckBothOptions:

        Select Case CheckBox2.Checked And CheckBox3.Checked
            Case True
                GoTo BothOptions
            Case Else

                GoTo Finish
        End Select
BothOptions:

        ' All values are read from the controls again, including any defaults filled at the start,
        ' so nothing computed in earlier branches carries over.
        balance = Global.Billing.MainForm.EntryTextBox78.Text
        labelTotal = Label4.Text
        userAmount = UserTextBox.Text
        passwordAmount = PasswordTextBox.Text
        emailAmount = EmailTextBox.Text
        phoneAmount = PhoneTextBox.Text
        addressAmount = AddressTextBox.Text
        cityAmount = CityTextBox.Text
        zipAmount = ZipTextBox.Text
        passwordBoxAmount = PasswordBox.Text
        cityBoxAmount = CityBox.Text
        nameAmount = NameTextBox.Text

        ' Here NameTextBox is the tenth term. For example, nine fields totalling 300 plus a name
        ' amount of 150 give 450, and 1000 minus 450 leaves 550 in PathTextBox.
        total = userAmount + passwordAmount + emailAmount + phoneAmount + addressAmount + cityAmount + zipAmount + passwordBoxAmount + cityBoxAmount + nameAmount


        ' A SelectedKind match skips the check that the ten-field total stays within the balance.
        If Global.Billing.MainForm.SelectedKind = MessageTexts.SharedErrorTexts.GetString(393197337) Then
            GoTo AdjustBothOptions
        Else
            GoTo CheckBothTotal
        End If
CheckBothTotal:
        Select Case total

            Case Is > balance

                GoTo BothTotalError

            Case Else

                GoTo AdjustBothOptions
        End Select
BothTotalError:
        ' Like the third-only error, this path sets CurrentUser to its own text and leaves before
        ' Finish.
        MessageBox.Show(MessageTexts.FifthErrorTexts.GetString(393197259), MessageTexts.SixthErrorTexts.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
        CurrentUser = MessageTexts.ThirdErrorTexts.GetString(393197321)

        Exit Sub
AdjustBothOptions:
        ' These nine adjustments repeat AdjustThirdOnly with the same source labels and target
        ' boxes. Only the resource format strings differ per box.
        sourceAmount = Label7.Text
        adjustedAmount = sourceAmount - userAmount
        adjustedValue = adjustedAmount.ToString
        ResultBox.Text = Format(adjustedValue, MessageTexts.EighthErrorTexts.GetString(393197276))

        sourceAmount = Label15.Text
        adjustedAmount = sourceAmount - passwordAmount
        adjustedValue = adjustedAmount.ToString
        InputBox.Text = Format(adjustedValue, MessageTexts.FirstErrorTexts.GetString(393197279))

        sourceAmount = Label16.Text
        adjustedAmount = sourceAmount - emailAmount
        adjustedValue = adjustedAmount.ToString
        SearchBox.Text = Format(adjustedValue, MessageTexts.SharedErrorTexts.GetString(393197273))

        sourceAmount = Label17.Text
        adjustedAmount = sourceAmount - phoneAmount
        adjustedValue = adjustedAmount.ToString
        TitleBox.Text = Format(adjustedValue, MessageTexts.ThirdErrorTexts.GetString(393197285))

        sourceAmount = Label18.Text
        adjustedAmount = sourceAmount - addressAmount
        adjustedValue = adjustedAmount.ToString
        NoteBox.Text = Format(adjustedValue, MessageTexts.FifthErrorTexts.GetString(393197271))

        sourceAmount = Label19.Text
        adjustedAmount = sourceAmount - cityAmount
        adjustedValue = adjustedAmount.ToString
        CommentBox.Text = Format(adjustedValue, MessageTexts.SeventhErrorTexts.GetString(393197267))

        sourceAmount = TitleLabel.Text
        adjustedAmount = sourceAmount - zipAmount
        adjustedValue = adjustedAmount.ToString
        UserBox.Text = Format(adjustedValue, MessageTexts.SecondErrorTexts.GetString(393197278))

        sourceAmount = StatusLabel2.Text
        adjustedAmount = sourceAmount - passwordBoxAmount
        adjustedValue = adjustedAmount.ToString
        EmailBox.Text = Format(adjustedValue, CaptionTexts.ErrorCaptions.GetString(1577520596))

        sourceAmount = FooterLabel.Text
        adjustedAmount = sourceAmount - cityBoxAmount
        adjustedValue = adjustedAmount.ToString
        PhoneBox.Text = Format(adjustedValue, MessageTexts.FourthErrorTexts.GetString(393197256))

        sourceAmount = DetailLabel.Text
        adjustedAmount = sourceAmount + cityBoxAmount
        adjustedValue = adjustedAmount.ToString
        StreetBox.Text = Format(adjustedValue, MessageTexts.SixthErrorTexts.GetString(393197267))
        ZipBox.Text = CityBox.Text

        ' Because total now includes nameAmount, the remaining balance and the Label4 difference
        ' below both reflect the name amount as well.
        remainingBalance = balance - total
        PathTextBox.Text = remainingBalance.ToString
        DescriptionLabel.Text = formattedEntry
        labelAmount4 = Label4.Text
        labelRemaining = labelAmount4 - remainingBalance
        SearchTextBox.Text = labelRemaining.ToString

        ' The name amount also reduces Label5, as in the second-only branch.
        label5Amount = Label5.Text
        label5LessName = label5Amount - nameAmount
        label5Value = label5LessName.ToString
        LogTextBox.Text = Format(label5Value, MessageTexts.EighthErrorTexts.GetString(393197276))

Finish:
        ' Every run that does not leave through an error exit ends here. It sets CurrentUser with
        ' the same resource call the no-options and third-only branches use to compare
        ' SelectedKind.
        CurrentUser = MessageTexts.SeventhErrorTexts.GetString(393197418)

    End Sub

    ''' <summary>
    ''' The timer is stopped before saving, so each Start of RefreshTimer leads to one
    ''' RunSaveSequence call.
    ''' </summary>
    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        RunSaveSequence()
    End Sub

    ''' <summary>
    ''' This handler runs on a click of StatusLabel2. It copies the label's amount into PasswordBox
    ''' only when that amount is below the billing main form's entry.
    ''' </summary>
    Private Sub OnValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles StatusLabel2.Click

        Dim labelAmount, entryAmount As Decimal

        labelAmount = StatusLabel2.Text
        entryAmount = Global.Billing.MainForm.EntryTextBox78.Text

        Select Case labelAmount
            ' Equality also counts as an error. For example, a label amount of 200 against an
            ' entry of 200 shows the message, while 150 is copied.
            Case Is >= entryAmount
                GoTo ShowError
            Case Else
                GoTo CopyAmount
        End Select

CopyAmount:

        PasswordBox.Text = StatusLabel2.Text
        GoTo EndProcess
ShowError:
        MessageBox.Show(MessageTexts.SixthErrorTexts.GetString(393197265), MessageTexts.FifthErrorTexts.GetString(393197323), MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' After the error, focus moves to PasswordBox and control falls through to EndProcess
        ' without copying.
        PasswordBox.Focus()
EndProcess:
    End Sub

End Class
End Namespace
