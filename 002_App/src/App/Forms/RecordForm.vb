Imports App.Text
Imports MySql.Data.MySqlClient

Namespace App.Forms
''' <summary>
''' Mirrors one record from MainForm's shared text boxes into editable controls. Save validates the
''' fields, inserts them with a parameterized command, then refills MainForm.CheckRecords and writes
''' an activity row. It hides rather than closes, so the instance and its control values stay alive
''' between uses.
''' </summary>
Friend NotInheritable Class RecordForm

#Region " Private Variables "

    ''' <summary>
    ''' Set to ResultBox just before DateEntryForm is shown modally. Nothing in this class clears
    ''' it, so it keeps pointing at the last form's ResultBox.
    ''' </summary>
    Public Shared SharedSelection As System.Windows.Forms.TextBox
    Private strunitstext As String = StringDecryptor.DecryptString(41961486)
    ''' <summary>
    ''' ConvertTens indexes this array by 0 through 19, and ConvertHundreds by the hundreds digit,
    ''' so the comma list must have at least 20 entries or lookups go out of range.
    ''' </summary>
    Private strunits() As String = strunitstext.Split(","c)
    Private strtenstext As String = LookupTables.Decode(41961483)
    ''' <summary>
    ''' Indexed only by the tens digit of values 20 to 99, that is 2 through 9, so at least 10
    ''' comma-separated entries are needed.
    ''' </summary>
    Private strtens() As String = strtenstext.Split(","c)

#End Region

#Region " Constructor "

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call.

    End Sub

#End Region

    ''' <summary>
    ''' Splits the amount into a whole part padded to nine digits and a fraction part, converts each
    ''' three-digit group and the fraction with ConvertHundreds, then stitches in group suffixes.
    ''' For example "1234567.5" becomes whole "001234567", giving groups 1, 234 and 567, and
    ''' fraction "50".
    ''' </summary>
    Public Function ToBahtText(ByVal amount As String) As String
        Dim wholePart As String
        Dim fractionPart As String
        Dim millions As Integer
        Dim millionsText As String
        Dim thousands As Integer

        ' Both replacements run before the length test, so the 12-character cap applies to the
        ' cleaned text, not to what the user typed.
        amount = amount.Replace(StringTable.Decode(41961541), StringDecryptor.DecryptString(41961799)).Replace(StringDecryptor.DecryptString(41961559), StringTable.Decode(41961797))
        If amount.Length > 12 Then
            Return StringDecryptor.DecryptString(41961552)
        End If
        ' The split path is taken only when the separator appears after the first character.
        ' Otherwise the whole text is treated as the integer part.
        If amount.IndexOf(LookupTables2.Decode(41961547)) > 0 Then
            wholePart = amount.Substring(0, amount.IndexOf(StringDecoder.GetString(41961560))).PadLeft(9, "0"c)
            ' PadRight makes ".5" read as 50, not 5. It only lengthens, so three or more fraction
            ' digits reach CInt unchanged.
            fractionPart = amount.Substring(amount.IndexOf(StringDecryptor2.GetString(41961581)) + 1).PadRight(2, "0"c)
            If fractionPart = StringDecryptor.DecryptString(41961553) Then
                fractionPart = LookupTables2.Decode(41961556)
            End If
        Else
            ' Without a separator the fraction comes from a fixed looked-up value rather than from
            ' the input.
            wholePart = amount.PadLeft(9, "0"c)
            fractionPart = LookupTables4.Decode(41961567)
        End If
        ' Characters 0-2, 3-5 and 6-8 of the padded whole part form the three groups, so
        ' "001234567" yields 1, 234 and 567 here and below.
        millions = CInt(wholePart.Substring(0, 3))
        millionsText = ConvertHundreds(millions)
        thousands = CInt(wholePart.Substring(3, 3))
        Dim thousandsText As String = ConvertHundreds(thousands)
        Dim hundreds As Integer = CInt(wholePart.Substring(6, 3))
        Dim hundredsText As String = ConvertHundreds(hundreds)
        ' The fraction is rendered with the same hundreds routine as the whole groups, so its
        ' words follow the same rules.
        Dim fraction As Integer = CInt(fractionPart)
        fractionPart = ConvertHundreds(fraction)
        ' IIf evaluates both branches before choosing, so every lookup call runs on each
        ' conversion. A group whose trimmed words equal the marker contributes its empty branch;
        ' otherwise its words get a group suffix. The lowest group gets no suffix.
        Dim result As String = IIf(millionsText.Trim() = StringDecryptor.DecryptString(41961799), StringDecoder2.GetString(41961792), millionsText + StringDecryptor.DecryptString(41961554))
        result += IIf(thousandsText.Trim() = LookupTables.Decode(41961839), StringTable.Decode(41961797), thousandsText + StringDecoder3.DecodeString(41961571))
        result += IIf(hundredsText.Trim() = LookupTables3.DecodeString(41961797), StringDecoder3.DecodeString(41961823), hundredsText)
        ' An empty accumulation becomes a fixed placeholder; otherwise the whole-unit suffix is
        ' appended once, after all three groups.
        result = IIf(result.Length = 0, StringDecoder.GetString(41961561), result + StringDecryptor2.GetString(41961582))
        result = IIf(result = LookupTables2.Decode(41961557), LookupTables.Decode(41961560), result)
        ' The fraction words, or an alternative when they match the marker, are appended, followed
        ' by a closing suffix in either case.
        result += IIf(fractionPart = StringDecryptor2.GetString(41961846), LookupTables2.Decode(41961558), fractionPart) + LookupTables3.DecodeString(41961593)
        Return result
    End Function

    ''' <summary>
    ''' Uses / (floating division) with Math.Floor to get the hundreds digit. For 234: Floor(2.34) =
    ''' 2 picks strunits(2), the hundred word is added, and the remainder 234 - 200 = 34 goes to
    ''' ConvertTens after a joiner. An exact hundred such as 300 gets a fixed ending instead. Values
    ''' under 100 go straight to ConvertTens.
    ''' </summary>
    Private Function ConvertHundreds(ByVal number As Integer) As String
        Dim result As String
        If number > 99 Then
            result = strunits(CInt(Math.Floor(number / 100)))
            result += LookupTables3.DecodeString(41961594)
            If number - Math.Floor(number / 100) * 100 <> 0 Then
                result = result & LookupTables.Decode(41961839) & ConvertTens(CInt(number - Math.Floor(number / 100) * 100))
            Else
                result += StringDecoder2.GetString(41961792)
            End If
        Else
            result = ConvertTens(number)
        End If
        Return result
    End Function

    ''' <summary>
    ''' For 20 to 99 the tens word comes from strtens and number is reduced to its units digit. For
    ''' example 34 gives strtens(3) and then units 4. Below 20 the whole value is a single strunits
    ''' entry, and number is reset to 0, so the trailing lookup always reads entry 0.
    ''' </summary>
    Private Function ConvertTens(ByVal number As Integer) As String
        Dim result As String
        If number >= 20 Then
            result = strtens(CInt(Math.Floor(number / 10)))
            number = CInt(number - Math.Floor(number / 10) * 10)
        Else
            result = strunits(number)
            number = 0
        End If
        ' The units word is appended with a separator only when its trimmed text differs from the
        ' marker. For inputs under 20, entry 0 therefore decides whether anything is added.
        result += IIf(strunits(number).Trim() = StringDecoder2.GetString(41961792), LookupTables3.DecodeString(41961797), StringDecryptor2.GetString(41961744) + strunits(number))
        Return result
    End Function

    ''' <summary>
    ''' Copies MainForm's shared text boxes into the matching controls. The stored reason text picks
    ''' one of four radios when it matches a looked-up value; any other text selects FifthRadio and
    ''' goes into CustomBox. Save reverses this mapping, so the two stay in step.
    ''' </summary>
    Private Sub RecordForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DatePicker.Text = MainForm.SharedTextBox2.Text
        NumberBox.Text = MainForm.SharedTextBox3.Text
        CodeBox.Text = MainForm.SharedTextBox4.Text
        AmountBoxUnused.Text = MainForm.SharedTextBox5.Text
        AmountBox.Text = MainForm.SharedTextBox6.Text
        RemarkBox.Text = MainForm.SharedTextBox7.Text
        QuantityBox.Text = MainForm.SharedTextBox8.Text
        DescriptionBox.Text = MainForm.SharedTextBox9.Text
        ItemBox.Text = MainForm.SharedTextBox10.Text
        TypeBox.Text = MainForm.SharedTextBox11.Text
        DateBox.Text = MainForm.SharedTextBox12.Text
        NoteBox.Text = MainForm.SharedTextBox14.Text
        StatusBox.Text = MainForm.SharedTextBox15.Text
        ResultBox.Text = MainForm.SharedTextBox17.Text
        If MainForm.SharedTextBox18.Text = LookupTables4.Decode(41961554) Then
            FirstRadio.Checked = True
        ElseIf MainForm.SharedTextBox18.Text = LookupTables4.Decode(41961484) Then
            SecondRadio.Checked = True
        ElseIf MainForm.SharedTextBox18.Text = LookupTables4.Decode(41961575) Then
            ThirdRadio.Checked = True
        ElseIf MainForm.SharedTextBox18.Text = LookupTables4.Decode(41961485) Then
            FourthRadio.Checked = True
        Else
            FifthRadio.Checked = True
            CustomBox.Text = MainForm.SharedTextBox18.Text
        End If
    End Sub

    ''' <summary>
    ''' Clears MainForm.CheckRecords before connecting, so a failure leaves the table empty rather
    ''' than stale. The connection string is rebuilt from LoginForm's saved server, user and
    ''' password boxes on each call. The inner Catch reports query errors and the outer one reports
    ''' open errors. Finally closes the connection in both cases.
    ''' </summary>
    Private Sub LoadRecords()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        MainForm.CheckRecords.Clear()
        Dim sqlTail As String = StringTable.Decode(41961833)
        Dim sqlEnd As String = LookupTables.Decode(41961486)
        Dim sql As String = LookupTables3.DecodeString(41961515)
        ' This query is built as text rather than with parameters, so StatusText goes through
        ' MySqlHelper.EscapeString before concatenation.
        sql = sql & MySqlHelper.EscapeString(Dialer.MainForm.StatusText.ToString()) & sqlTail & sqlEnd
        conn.ConnectionString = LookupTables3.DecodeString(41961792) & Dialer.LoginForm.SavedServerBox.Text & StringDecryptor2.GetString(41961793) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecryptor2.GetString(41961794) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)
        Try
            conn.Open()
            Try
                cmd.Connection = conn
                cmd.CommandText = sql
                adapter.SelectCommand = cmd
                adapter.Fill(MainForm.CheckRecords)
            Catch ex As MySqlException
                MsgBox(StringDecoder.GetString(41961838) + ex.Message)
            End Try
        Catch ex As MySqlException
            MessageBox.Show(LookupTables4.Decode(41961835) + ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' And binds tighter than Or in VB, so the test reads (character between "/" and ":", i.e. 0-9)
    ''' Or backspace Or ".". Every other typed key is swallowed and a message shown. Repeated "."
    ''' characters each pass.
    ''' </summary>
    Private Sub AmountBox_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles AmountBox.KeyPress
        If e.KeyChar > "/"c And e.KeyChar < ":"c Or e.KeyChar = ControlChars.Back Or e.KeyChar = "."c Then
            e.Handled = False
        Else
            e.Handled = True
            MessageBox.Show(LookupTables4.Decode(41961486), StringDecoder2.GetString(41961474), MessageBoxButtons.OK, MessageBoxIcon.Hand)
        End If
    End Sub

    ''' <summary>
    ''' Publishes ResultBox through the shared field before opening the dialog. ShowDialog blocks
    ''' this handler until DateEntryForm closes.
    ''' </summary>
    Private Sub SearchButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        SharedSelection = ResultBox
        Dim dateForm As New DateEntryForm
        dateForm.ShowInTaskbar = False
        dateForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Keeps WordsLabel current on every edit. Save sends WordsLabel.Text as a parameter, so it
    ''' must reflect the latest amount.
    ''' </summary>
    Private Sub AmountBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AmountBox.TextChanged
        If AmountBox.Text <> StringDecryptor.DecryptString(41961799) Then
            WordsLabel.Text = ToBahtText(AmountBox.Text)
        End If
    End Sub

    ''' <summary>
    ''' CustomBox is editable only with FifthRadio, matching Save, which validates and uses
    ''' CustomBox only in that case.
    ''' </summary>
    Private Sub FifthRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FifthRadio.CheckedChanged
        If FifthRadio.Checked Then
            CustomBox.Enabled = True
        Else
            CustomBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Hide keeps the instance and its values, so a later Show reuses this form.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Fields are checked in a fixed order; the first blank one gets a message and focus, and the
    ''' handler returns, so one click shows at most one message. Reloading, logging and hiding
    ''' happen only after a successful insert.
    ''' </summary>
    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim reason As String
        If NumberBox.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961480), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            NumberBox.Focus()
            Return
        End If
        If CodeBox.Text.Trim() = StringDecryptor2.GetString(41961846) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961477), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CodeBox.Focus()
            Return
        End If
        If AmountBoxUnused.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961481), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            AmountBoxUnused.Focus()
            Return
        End If
        If AmountBox.Text.Trim() = StringDecryptor2.GetString(41961846) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961478), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            AmountBox.Focus()
            Return
        End If
        If RemarkBox.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961482), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            RemarkBox.Focus()
            Return
        End If
        If QuantityBox.Text.Trim() = StringDecryptor2.GetString(41961846) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961479), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            QuantityBox.Focus()
            Return
        End If
        If DescriptionBox.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961483), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            DescriptionBox.Focus()
            Return
        End If
        If ItemBox.Text.Trim() = StringDecryptor2.GetString(41961846) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961472), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            ItemBox.Focus()
            Return
        End If
        If TypeBox.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961492), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            TypeBox.Focus()
            Return
        End If
        If DateBox.Text.Trim() = StringDecryptor2.GetString(41961846) Then
            MessageBox.Show(StringDecryptor.DecryptString(41961473), StringTable.Decode(41961927), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            DateBox.Focus()
            Return
        End If
        If StatusBox.Text.Trim() = LookupTables3.DecodeString(41961797) Then
            MessageBox.Show(StringTable.Decode(41961493), StringDecryptor.DecryptString(41961744), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            StatusBox.Focus()
            Return
        End If
        ' The custom reason is required only when FifthRadio is checked.
        If FifthRadio.Checked And CustomBox.Text.Trim() = StringDecoder2.GetString(41961792) Then
            MessageBox.Show(StringDecoder2.GetString(41961475), LookupTables4.Decode(41961853), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            CustomBox.Focus()
            Return
        End If

        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        ' DBNull.Value.ToString() returns an empty string, so the parameters bound to this send
        ' empty text, not a database NULL.
        Dim emptyValue As String = System.DBNull.Value.ToString()
        Dim yearText As String = CStr(DatePicker.Value.Year)
        Dim monthText As String = CStr(DatePicker.Value.Month)
        Dim dayText As String = CStr(DatePicker.Value.Day)
        Dim separator As String = StringDecryptor2.GetString(41961744)
        ' Month and day are not zero-padded, so single-digit values contribute one character each.
        Dim entryDate As String = yearText & separator & monthText & separator & dayText
        Dim defaultValue1 As String = LookupTables2.Decode(41961477)
        Dim defaultValue2 As String = StringDecoder2.GetString(41961484)
        Dim defaultValue3 As String = LookupTables.Decode(41961487)
        ' Validation only checks that AmountBox is non-blank; this conversion depends on the text
        ' parsing as a Double. LogActivity repeats it.
        Dim amount As Double = CDbl(AmountBox.Text)
        Dim formattedAmount As String = Format(amount, StringDecryptor2.GetString(41961786))
        ' These are separate Ifs rather than ElseIf, so if several radios were checked the later
        ' one would win. Load always checks exactly one.
        If FirstRadio.Checked Then
            reason = LookupTables.Decode(41961480)
        End If
        If SecondRadio.Checked Then
            reason = StringDecoder2.GetString(41961485)
        End If
        If ThirdRadio.Checked Then
            reason = LookupTables2.Decode(41961478)
        End If
        If FourthRadio.Checked Then
            reason = StringDecryptor.DecryptString(41961474)
        End If
        If FifthRadio.Checked Then
            reason = CustomBox.Text
        End If
        conn.ConnectionString = LookupTables2.Decode(41961806) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder3.DecodeString(41961805) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder3.DecodeString(41961806) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder3.DecodeString(41961807)
        cmd.Connection = conn
        Try
            conn.Open()
            ' Parameters are added by name after Prepare and are bound when ExecuteNonQuery runs.
            cmd.CommandText = LookupTables.Decode(41961481)
            cmd.Prepare()
            cmd.Parameters.Add(StringDecryptor2.GetString(41961483), MainForm.SharedTextBox1.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961475), entryDate)
            cmd.Parameters.Add(LookupTables4.Decode(41961487), DatePicker.Text)
            cmd.Parameters.Add(LookupTables2.Decode(41961479), monthText)
            cmd.Parameters.Add(StringDecoder.GetString(41961485), yearText)
            cmd.Parameters.Add(StringTable.Decode(41961494), RemarkBox.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41961586), defaultValue2)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961578), defaultValue3)
            cmd.Parameters.Add(LookupTables.Decode(41961599), defaultValue1)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961584), QuantityBox.Text)
            cmd.Parameters.Add(LookupTables3.DecodeString(41961524), DescriptionBox.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41961486), ItemBox.Text)
            cmd.Parameters.Add(StringDecoder2.GetString(41961486), TypeBox.Text)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961492), DateBox.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961484), emptyValue)
            cmd.Parameters.Add(LookupTables4.Decode(41961480), NoteBox.Text)
            cmd.Parameters.Add(LookupTables2.Decode(41961472), StatusBox.Text)
            cmd.Parameters.Add(StringTable.Decode(41961495), emptyValue)
            cmd.Parameters.Add(StringDecoder2.GetString(41961487), ResultBox.Text)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961493), NumberBox.Text)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961575), CodeBox.Text)
            cmd.Parameters.Add(LookupTables3.DecodeString(41961510), AmountBoxUnused.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41961487), formattedAmount)
            ' AmountBox.Text is bound under two different parameter names, so both receive the raw
            ' typed text while another name gets the formatted value.
            cmd.Parameters.Add(StringTable.Decode(41961488), AmountBox.Text)
            cmd.Parameters.Add(StringDecryptor2.GetString(41961492), AmountBox.Text)
            cmd.Parameters.Add(LookupTables.Decode(41961482), reason)
            cmd.Parameters.Add(StringDecryptor.DecryptString(41961485), WordsLabel.Text)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            ' Returning here still runs Finally, and it skips LoadRecords, LogActivity and Hide,
            ' so the form stays open after a failed insert.
            MsgBox(LookupTables2.Decode(41961851) + ex.Message)
            Return
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        LoadRecords()
        LogActivity()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Writes one activity row containing the logged-in user, StatusText, time and date strings,
    ''' and a description built from NumberBox, the formatted amount and DatePicker. Errors are
    ''' shown but not passed back, so SaveButton hides the form regardless.
    ''' </summary>
    Private Sub LogActivity()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim currentTime As DateTime = DateTime.Now
        Dim timeText As String = currentTime.ToShortTimeString()
        ' Now is read again for the date, and again for one time parameter, so the stored time
        ' values can differ if a minute boundary passes between reads.
        currentTime = DateTime.Now
        Dim dateText As String = currentTime.ToShortDateString()
        Dim separator As String = LookupTables.Decode(41961742)
        Dim amount As Double = CDbl(AmountBox.Text)
        Dim formattedAmount As String = Format(amount, StringDecryptor2.GetString(41961786))
        conn.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)
        cmd.Connection = conn
        Dim description As String = StringDecoder2.GetString(41961480) & NumberBox.Text & LookupTables3.DecodeString(41961525) & formattedAmount & StringDecryptor2.GetString(41961493) & DatePicker.Text
        Try
            conn.Open()
            cmd.CommandText = StringDecryptor.DecryptString(41961849)
            cmd.Prepare()
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961849), Dialer.MainForm.StatusText.ToString())
            cmd.Parameters.Add(LookupTables4.Decode(41961807), Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add(StringDecoder.GetString(41961793), DateTime.Now.ToShortTimeString())
            ' Combines the date and time read earlier, joined by a looked-up separator, into one
            ' text value.
            cmd.Parameters.Add(StringDecoder.GetString(41961794), dateText & separator & timeText)
            cmd.Parameters.Add(StringDecoder2.GetString(41961801), dateText.ToString())
            cmd.Parameters.Add(LookupTables3.DecodeString(41961793), description)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecoder.GetString(41961795) + ex.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

End Class
End Namespace
