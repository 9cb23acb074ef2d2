' Extends a base date by a number of years chosen from a code typed in the form, then records a
' payment as one database command. SaveSubscription reads every input from controls on
' Global.Billing.MainForm and the login details from Global.App.Controls.LoginForm, so those
' controls must already hold valid text when it is called. The method first derives the new date
' text, then the balance and credited amounts, then builds the connection and binds six named
' parameters. Every SQL fragment, parameter name and comparison value comes from the MessageTexts
' and CaptionTexts lookups rather than literals. Only database errors are caught; conversion
' errors leave the method before any connection opens.
Imports MySql.Data.MySqlClient
Namespace App.Ui
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

#Region "Subroutines"

    ''' <summary>
    ''' Takes no arguments and returns nothing; its only effects are the executed command and, on a
    ''' database error, a message box. The date and amount conversions run outside the Try block, so
    ''' bad input in those boxes throws InvalidCastException to the caller and nothing is written.
    ''' </summary>
    Private Sub SaveSubscription()
        ' CDate parses with the current culture, so the accepted format in EntryTextBox43 follows
        ' the machine's regional settings. Text that is not a date throws here, before the year
        ' blocks and before any database work.
        Dim expiryDate As Date = CDate(Global.Billing.MainForm.EntryTextBox43.Text)
        ' Starts as Nothing and is set only inside a matching block below; if no comparison
        ' matches, Nothing is what gets bound as the last parameter.
        Dim expiryText As String = Nothing
        ' Each block compares the upper-cased DateBox text with one lookup value and, on a match,
        ' adds a fixed number of years to expiryDate. These are separate If statements, not
        ' ElseIf, so every check runs. Because expiryDate is reassigned in place, two matching
        ' blocks would add their years together, so a new entry needs a comparison value distinct
        ' from all the others. Upper-casing makes the typed case irrelevant on the box side.
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FifthErrorTexts.GetString(393197258) Then
            ' AddYears keeps the month and day but clamps to the last valid day: 29 February 2020
            ' plus 3 years gives 28 February 2023, not 1 March.
            expiryDate = expiryDate.AddYears(3)
            ' Builds the text from year, month and day joined by two lookup strings. Integer
            ' ToString gives no zero padding, so 5 March 2027 yields the pieces "2027", "3" and
            ' "5". Each block supplies its own pair of joining lookups; keep the pairs when
            ' editing a block.
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If

        ' Same pattern with a 6-year offset. Across the chain the offsets are 3, 4, 5, 6, 8 and 10
        ' years, and the only thing that selects one is which comparison value the DateBox text
        ' equals.
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FirstErrorTexts.GetString(393197266) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197261) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197271) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If
        ' A 4-year offset: a base date of 10 January 2021 becomes 10 January 2025, and the text is
        ' built from "2025", "1" and "10".
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SharedErrorTexts.GetText(393197276) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + _
            expiryDate.Month.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SixthErrorTexts.GetString(393197264) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + _
            expiryDate.Month.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SecondErrorTexts.GetString(393197266) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + _
            expiryDate.Month.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.ThirdErrorTexts.GetString(393197277) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.EighthErrorTexts.GetString(393197268) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + _
            expiryDate.Month.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + expiryDate.Day.ToString
        End If
        ' This block and the others keyed on CaptionTexts.ErrorCaptions use a different lookup
        ' source for the comparison value. They still take part in the same independent chain.
        If Global.Billing.MainForm.DateBox.Text.ToUpper = CaptionTexts.ErrorCaptions.GetString(1577520597) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + _
            expiryDate.Month.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FifthErrorTexts.GetString(393197257) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + _
            expiryDate.Month.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FirstErrorTexts.GetString(393197265) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197260) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197270) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SharedErrorTexts.GetText(393197267) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + _
            expiryDate.Month.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SixthErrorTexts.GetString(393197271) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + _
            expiryDate.Month.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SecondErrorTexts.GetString(393197265) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + _
            expiryDate.Month.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.ThirdErrorTexts.GetString(393197276) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.EighthErrorTexts.GetString(393197259) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + _
            expiryDate.Month.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = CaptionTexts.ErrorCaptions.GetString(1577520598) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + _
            expiryDate.Month.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FifthErrorTexts.GetString(393197256) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + _
            expiryDate.Month.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FirstErrorTexts.GetString(393197264) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197251) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197269) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SharedErrorTexts.GetText(393197266) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + _
            expiryDate.Month.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SixthErrorTexts.GetString(393197270) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + _
            expiryDate.Month.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SecondErrorTexts.GetString(393197264) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + _
            expiryDate.Month.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.ThirdErrorTexts.GetString(393197267) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.EighthErrorTexts.GetString(393197258) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + _
            expiryDate.Month.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = CaptionTexts.ErrorCaptions.GetString(1577520599) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + _
            expiryDate.Month.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FifthErrorTexts.GetString(393197263) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + _
            expiryDate.Month.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FirstErrorTexts.GetString(393197271) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197250) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197268) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SharedErrorTexts.GetText(393197265) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + _
            expiryDate.Month.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SixthErrorTexts.GetString(393197269) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + _
            expiryDate.Month.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SecondErrorTexts.GetString(393197271) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + _
            expiryDate.Month.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.ThirdErrorTexts.GetString(393197266) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If
        ' Adds 10 years, the largest offset in the chain. For example, 15 June 2021 becomes 15
        ' June 2031, and the text is built from "2031", "6" and "15".
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.EighthErrorTexts.GetString(393197257) Then
            expiryDate = expiryDate.AddYears(10)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197249) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197259) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SharedErrorTexts.GetText(393197264) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + _
            expiryDate.Month.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SixthErrorTexts.GetString(393197268) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + _
            expiryDate.Month.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SecondErrorTexts.GetString(393197270) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + _
            expiryDate.Month.ToString + MessageTexts.SecondErrorTexts.GetString(393197392) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.ThirdErrorTexts.GetString(393197265) Then
            expiryDate = expiryDate.AddYears(4)
            expiryText = expiryDate.Year.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + _
            expiryDate.Month.ToString + MessageTexts.ThirdErrorTexts.GetString(393197537) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.EighthErrorTexts.GetString(393197256) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + _
            expiryDate.Month.ToString + MessageTexts.EighthErrorTexts.GetString(393197544) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = CaptionTexts.ErrorCaptions.GetString(1577520592) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + _
            expiryDate.Month.ToString + CaptionTexts.ErrorCaptions.GetString(1577520711) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FifthErrorTexts.GetString(393197262) Then
            expiryDate = expiryDate.AddYears(3)
            expiryText = expiryDate.Year.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + _
            expiryDate.Month.ToString + MessageTexts.FifthErrorTexts.GetString(393197426) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FirstErrorTexts.GetString(393197270) Then
            expiryDate = expiryDate.AddYears(5)
            expiryText = expiryDate.Year.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + _
            expiryDate.Month.ToString + MessageTexts.FirstErrorTexts.GetString(393197424) + expiryDate.Day.ToString
        End If
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.FourthErrorTexts.GetString(393197248) Then
            expiryDate = expiryDate.AddYears(6)
            expiryText = expiryDate.Year.ToString + MessageTexts.SharedErrorTexts.GetText(393197095) + _
            expiryDate.Month.ToString + MessageTexts.FourthErrorTexts.GetString(393197150) + expiryDate.Day.ToString
        End If
        ' Last block in the chain, with an 8-year offset. Because it runs last, if it matches, its
        ' expiryDate and expiryText are the values bound below, including years added by any
        ' earlier block that also matched.
        If Global.Billing.MainForm.DateBox.Text.ToUpper = MessageTexts.SeventhErrorTexts.GetString(393197258) Then
            expiryDate = expiryDate.AddYears(8)
            expiryText = expiryDate.Year.ToString + MessageTexts.SixthErrorTexts.GetString(393197417) + _
            expiryDate.Month.ToString + MessageTexts.SeventhErrorTexts.GetString(393197264) + expiryDate.Day.ToString
        End If

        ' The command is attached to this connection below, and the connection is opened only
        ' inside the Try so that the Finally block can close it.
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        ' Both amounts are parsed with CDec under the current culture. Non-numeric or empty text
        ' throws InvalidCastException outside the Try, so the MySqlException handler never sees
        ' it.
        Dim paidAmount As Decimal = CDec(Global.Billing.MainForm.AmountBox.Text)
        Dim totalAmount As Decimal = CDec(Global.Billing.MainForm.ContactBox2.Text)
        ' The balance is the total minus the amount paid. A total of 500 with 200 paid gives 300;
        ' paying more than the total gives a negative balance, which is bound unchanged.
        Dim difference As Decimal = totalAmount - paidAmount
        Dim balance As Decimal = difference
        Dim extraAmount As Decimal
        ' Compares the trimmed text with a lookup value and treats a match as no extra amount. Any
        ' other text, including text made of spaces when it does not match, goes to CDec and must
        ' parse as a number.
        If Global.Billing.MainForm.EntryTextBox28.Text.Trim = MessageTexts.SharedErrorTexts.GetText(393197357) Then
            extraAmount = 0
        Else : extraAmount = CDec(Global.Billing.MainForm.EntryTextBox28.Text)
        End If
        ' The credited figure adds any extra to the amount paid. Paid 200 with extra 50 gives 250;
        ' with the extra box matching the lookup value, it stays 200.
        Dim creditedAmount As Decimal = paidAmount + extraAmount

        ' Assembled from lookup fragments around the server, user and password text currently in
        ' the login form's boxes. Those boxes are read at call time, so whatever they hold now
        ' decides which server and account are used.
        conn.ConnectionString = MessageTexts.FirstErrorTexts.GetString(393197360) _
        + Global.App.Controls.LoginForm._lastServerBox.Text + MessageTexts.SecondErrorTexts.GetString(393197366) + Global.App.Controls.LoginForm._lastUserBox.Text + MessageTexts.SecondErrorTexts.GetString(393197365) _
        + Global.App.Controls.LoginForm._lastPasswordBox.Text + MessageTexts.SecondErrorTexts.GetString(393197364)
        cmd.Connection = conn
        ' The statement text itself is a lookup value; the six parameters below are matched to it
        ' by name, so their names must agree with the placeholders in that text.
        cmd.CommandText = MessageTexts.SharedErrorTexts.GetText(393197271)

        ' Binds the CodeBox text as typed, then the computed credited amount as a Decimal.
        cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetString(393197464), Global.Billing.MainForm.CodeBox.Text)
        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetString(1577520593), creditedAmount)

        ' The balance is bound as the Decimal computed above, so it is the total minus the paid
        ' amount and does not include the extra amount.
        cmd.Parameters.Add(MessageTexts.SharedErrorTexts.GetText(393197270), balance)
        ' Binds the raw EntryTextBox43 text, which is the base date before any years were added,
        ' and the raw AmountBox string rather than the parsed paidAmount Decimal.
        cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetString(1577520594), Global.Billing.MainForm.EntryTextBox43.Text)
        cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetString(393197257), Global.Billing.MainForm.AmountBox.Text)
        ' Binds the composed date text, which is Nothing when no DateBox comparison matched.
        cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetString(393197264), expiryText)

        ' Opening and executing both sit inside the Try, so a failure in either one reaches the
        ' same handler and the same cleanup.
        Try
            conn.Open()
            cmd.ExecuteNonQuery()

        Catch ex As MySqlException
            ' Only MySqlException is handled. It shows a lookup prefix plus the driver message and
            ' then returns normally, so the caller cannot tell a failed write from a successful
            ' one.
            MsgBox(MessageTexts.SixthErrorTexts.GetString(393197557) + ex.Message)
        Finally
            ' Runs on success, on a handled MySqlException and on any other exception type. A
            ' connection that opened is therefore closed, while one that never opened is left
            ' alone.
            If conn.State <> ConnectionState.Closed Then conn.Close()
        End Try
    End Sub
#End Region
End Class
End Namespace
