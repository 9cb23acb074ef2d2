' Computes an expiry date by adding a number of years, chosen from the text in EmailBox3, to a
' start date typed into PhoneTextBox. It then derives two money figures from three text boxes and
' writes them, with other form values, through one parameterized MySQL command. SaveWarranty does
' this in a single pass: the date first, then the amounts, then the connection and the command.
' The connection string is built from the server, user and password boxes held as shared fields on
' LoginForm, so those boxes must already hold values before this runs. The command text, parameter
' names, comparison keys and separators all come from lookup tables rather than literals.
Imports MySql.Data.MySqlClient

Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the form's text boxes, converts them implicitly to Date and Decimal, and executes one
    ''' non-query. Nothing is returned, and the only feedback is a message box when the database
    ''' raises a MySqlException. The date and amount conversions run before the Try block, so their
    ''' exceptions are not caught here and pass to the caller.
    ''' </summary>
    Private Sub SaveWarranty()
        ' The implicit string-to-Date conversion uses the current culture, and text it cannot
        ' parse raises InvalidCastException. The same box text is bound unchanged as a parameter
        ' further down, so the stored start value is the raw text and not this Date.
        Dim added As Date = PhoneTextBox.Text
        ' Assigned only inside a matching If block below. If no lookup value matches the entered
        ' text, it stays Nothing and is bound that way as the last command parameter.
        Dim expires As String

        ' Each block compares the uppercased text with a different lookup value. On a match, it
        ' adds that block's year count to added and rebuilds expires. These are separate If
        ' statements, not an ElseIf chain, so every comparison runs whatever matched earlier. Six
        ' years is the most common offset; other blocks add three, four, five, eight, ten or
        ' fifteen. Each test uppercases the box text again, so a key is matched against the
        ' uppercased form of what was typed.
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196842) Then
            ' AddYears keeps the month and day and clamps the day only when the target year lacks
            ' it. For example, 29 February 2020 plus 6 years gives 28 February 2026, while 15
            ' March 2020 gives 15 March 2026.
            added = added.AddYears(6)
            ' The expiry text is year, separator, month, separator, day, each number produced by
            ' ToString. Month and day therefore carry no leading zero: 5 March 2026 yields "2026",
            ' a separator, "3", a separator, "5". Each block fetches its two separators from its
            ' own pair of lookup tables.
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196838) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Month.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables2.Lookup(393196826) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Month.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables6.GetString(393196832) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Month.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables7.GetString(393196831) Then
            added = added.AddYears(4)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196841) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Month.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196837) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Month.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables2.Lookup(393196825) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Month.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables6.GetString(393197268) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Month.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables7.GetString(393196830) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196840) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Month.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196836) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Month.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Day.ToString
        End If
        ' A ten-year offset. A start of 1 January 2021 gives year 2031, month 1 and day 1 in
        ' expires.
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables2.Lookup(393196824) Then
            added = added.AddYears(10)
            ' The separators here come from MessageStrings.StringTables and
            ' ResourceStrings.StringTable instead of the LookupTables group. The year, month and
            ' day parts are built the same way.
            expires = added.Year.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Month.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables.GetString(393196833) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Month.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables6.GetString(393196839) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Month.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.Lexicon.GetString(393197271) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Month.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Day.ToString
        End If
        ' One of the two fifteen-year offsets. Its key comes from MessageStrings rather than
        ' ResourceStrings.
        If EmailBox3.Text.ToUpper = MessageStrings.StringTables.GetString(1577520623) Then
            added = added.AddYears(15)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196847) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Month.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables4.GetString(393196829) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.StringTable.GetString(393196841) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Month.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables.GetString(393196832) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Month.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.Lexicon.GetString(393196826) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Month.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = MessageStrings.StringTables.GetString(1577520616) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Month.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables4.GetString(393197269) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.StringTable.GetString(393196840) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Month.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Day.ToString
        End If
        ' The only eight-year offset in the chain. A start of 10 June 2020 gives 10 June 2028.
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables2.Lookup(393196831) Then
            added = added.AddYears(8)
            expires = added.Year.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Month.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables6.GetString(393196838) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Month.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables7.GetString(393196829) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196846) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Month.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196827) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Month.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables2.Lookup(393196830) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Month.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables6.GetString(393196837) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables5.GetString(393197426) & added.Month.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables7.GetString(393197250) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196845) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Month.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196826) Then
            added = added.AddYears(15)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.StringTable.GetString(393196847) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Month.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables.GetString(393196839) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Month.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.Lexicon.GetString(393196825) Then
            added = added.AddYears(4)
            expires = added.Year.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Month.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = MessageStrings.StringTables.GetString(1577520617) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Month.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables4.GetString(393196828) Then
            added = added.AddYears(3)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.StringTable.GetString(393196846) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Month.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables.GetString(393196838) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Month.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.Lexicon.GetString(393197268) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Month.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = MessageStrings.StringTables.GetString(1577520618) Then
            added = added.AddYears(4)
            expires = added.Year.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Month.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables4.GetString(393196819) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.StringTable.GetString(393196845) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & MessageStrings.StringTables.GetString(1577520711) & added.Month.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables.GetString(393196837) Then
            added = added.AddYears(5)
            expires = added.Year.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Month.ToString & ResourceStrings.LookupTables.GetString(393197424) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.Lexicon.GetString(393196824) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.StringTable.GetString(393197537) & added.Month.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = MessageStrings.StringTables.GetString(1577520619) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.LookupTables2.Lookup(393197095) & added.Month.ToString & ResourceStrings.LookupTables7.GetString(393197150) & added.Day.ToString
        End If
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables3.GetString(393196844) Then
            added = added.AddYears(6)
            expires = added.Year.ToString & ResourceStrings.LookupTables6.GetString(393197544) & added.Month.ToString & ResourceStrings.LookupTables3.GetString(393197392) & added.Day.ToString
        End If
        ' Last block of the chain. After it, expires holds the value set by the last block whose
        ' key matched, or Nothing if none did.
        If EmailBox3.Text.ToUpper = ResourceStrings.LookupTables5.GetString(393196825) Then
            added = added.AddYears(10)
            expires = added.Year.ToString & ResourceStrings.Lexicon.GetString(393197417) & added.Month.ToString & ResourceStrings.LookupTables4.GetString(393197264) & added.Day.ToString
        End If


        ' The connection and command are created on every call. The connection is closed in the
        ' Finally block below whether or not the command succeeds.
        Dim myconn As New MySqlConnection
        Dim mycomm As New MySqlCommand
        Dim myadapt As New MySqlDataAdapter



        ' Implicit Decimal conversion. Non-numeric text raises InvalidCastException before any
        ' database work starts.
        Dim ino As Decimal = CodeTextBox.Text
        Dim orig As Decimal = SearchTextBox.Text
        ' The remainder is the original figure minus the entered amount. An original of 1000 and
        ' an entered 400 give 600. A negative result is kept as it is.
        Dim [rem] As Decimal = orig - ino
        Dim pc As Decimal
        ' When the trimmed text equals this lookup value, pc is set to zero without any
        ' conversion. Any other text goes through the implicit Decimal conversion, which throws on
        ' non-numeric input.
        If AmountTextBox.Text.Trim = ResourceStrings.LookupTables4.GetString(393197363) Then
            pc = 0
        Else
            pc = AmountTextBox.Text
        End If
        ' tot adds pc to the entered amount. An entered 400 with pc 50 gives 450, while rem stays
        ' 600 because pc is never subtracted from it.
        Dim tot As Decimal = ino + pc

        ' Built by joining lookup fragments with the text of LoginForm's shared server, user and
        ' password boxes, in that order. Each value is preceded by its own fragment, and a closing
        ' fragment is appended at the end. The box text is inserted as typed.
        myconn.ConnectionString = ResourceStrings.LookupTables4.GetString(393197369) & Global.App.Controls.LoginForm._lastServerBox.Text & ResourceStrings.LookupTables6.GetString(393197368) & Global.App.Controls.LoginForm._lastUserBox.Text & ResourceStrings.LookupTables6.GetString(393197375) & Global.App.Controls.LoginForm._lastPasswordBox.Text & ResourceStrings.LookupTables6.GetString(393197374)
        mycomm.Connection = myconn
        ' The command text comes from a lookup. The six parameters added below are bound to it by
        ' name, so their lookup names and this text have to agree.
        mycomm.CommandText = ResourceStrings.LookupTables3.GetString(393196835)

        ' Uses the Add(name, value) overload, which takes its type from the value, so the name box
        ' text is sent as a string.
        mycomm.Parameters.Add(ResourceStrings.StringTable.GetString(393197384), NameTextBox.Text)
        ' tot and rem are bound as Decimal values computed above, not as text from the boxes.
        mycomm.Parameters.Add(ResourceStrings.LookupTables2.Lookup(393196829), tot)
        mycomm.Parameters.Add(MessageStrings.StringTables.GetString(1577520620), [rem])
        ' Binds the raw start date text, not added, which by this point holds the shifted date.
        mycomm.Parameters.Add(ResourceStrings.LookupTables2.Lookup(393196828), PhoneTextBox.Text)
        ' CodeTextBox text is sent again here as a string, alongside tot, which was derived from
        ' its Decimal conversion.
        mycomm.Parameters.Add(ResourceStrings.LookupTables.GetString(393196843), CodeTextBox.Text)
        ' The computed expiry string, or Nothing when no key matched.
        mycomm.Parameters.Add(ResourceStrings.LookupTables6.GetString(393196836), expires)

        Try

            ' Open sits inside the Try block, so a connection failure raised as MySqlException
            ' gets the same message box as a command failure.
            myconn.Open()
            mycomm.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' Only MySqlException is caught. The message is a lookup prefix followed by the
            ' exception text, and the method then returns normally with nothing written.
            MsgBox(ResourceStrings.LookupTables3.GetString(393197368) & myerror.Message)
        Finally
            ' Runs on success and failure alike. The state check skips Close when Open never
            ' succeeded.
            If myconn.State <> ConnectionState.Closed Then
                myconn.Close()
            End If

        End Try

    End Sub

End Class
End Namespace
