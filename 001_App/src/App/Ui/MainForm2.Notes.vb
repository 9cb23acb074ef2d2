' Two form methods each insert one row into a MySQL database with a single parameterized non-query
' command. Each builds its connection string from the server, user and password currently in the
' login form's fields, and takes its parameter values from text boxes on the billing main form.
' Both open the connection inside Try, show any MySqlException message in a message box, and close
' the connection in Finally. The timed entry also stamps the row with the current date and time
' and a remark built from a formatted amount.
Imports MySql.Data.MySqlClient

Namespace App.Ui
    Partial Public NotInheritable Class MainForm2
        Inherits Form

        ''' <summary>
        ''' The command text comes from the caption table, and the two parameters are the
        ''' EntryTextBox30 text and a fixed looked-up text.
        ''' </summary>
        Private Sub InsertNote()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim noteValue As String = MessageTexts.SharedErrorTexts.Lookup(393197269)
            ' Server, user and password are read when the method runs, so the login form fields
            ' must already hold values.
            conn.ConnectionString = MessageTexts.SixthErrorTexts.GetString(393197360) + Global.App.Controls.LoginForm._lastServerBox.Text + MessageTexts.FifthErrorTexts.GetString(393197360) + Global.App.Controls.LoginForm._lastUserBox.Text + MessageTexts.FifthErrorTexts.GetString(393197367) + Global.App.Controls.LoginForm._lastPasswordBox.Text + MessageTexts.FifthErrorTexts.GetString(393197366)
            cmd.Connection = conn
            cmd.CommandText = CaptionTexts.ErrorCaptions.GetString(1577520806)
            cmd.Parameters.Add(MessageTexts.ThirdErrorTexts.GetString(393197384), Global.Billing.MainForm.EntryTextBox30.Text)
            cmd.Parameters.Add(MessageTexts.EighthErrorTexts.GetString(393197056), noteValue)
            Try
                conn.Open()
                cmd.ExecuteNonQuery()
            Catch ex As MySqlException
                MsgBox(MessageTexts.ThirdErrorTexts.GetString(393197426) & ex.Message, , Nothing)
            Finally
                ' Close runs only when Open got past the Closed state, whether or not the insert
                ' succeeded.
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
        End Sub

        Private Sub InsertTimedEntry()
            Dim conn As New MySqlConnection
            Dim cmd As New MySqlCommand
            Dim adapter As New MySqlDataAdapter
            Dim timeText, dateText, separator, entryType, remark As String
            ' Both strings use the current culture's short formats, so the stored text follows the
            ' machine's regional settings.
            timeText = Date.Now.ToShortTimeString
            dateText = Date.Now.ToShortDateString
            separator = MessageTexts.ThirdErrorTexts.GetString(393197246)
            entryType = MessageTexts.EighthErrorTexts.GetString(393197151)
            ' The trimmed amount is compared with a stored text, and a match shows an error box
            ' and stops before any database work.
            If Global.Billing.MainForm.AmountBox.Text.Trim = MessageTexts.SharedErrorTexts.Lookup(393197357) Then
                MessageBox.Show(MessageTexts.SixthErrorTexts.GetString(393197259), MessageTexts.FifthErrorTexts.GetString(393197261), MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If
            ' The implicit String-to-Decimal conversion runs outside the Try, so text that is not
            ' numeric raises an exception that the MySqlException handler does not catch.
            Dim amount As Decimal = Global.Billing.MainForm.AmountBox.Text
            Dim amountText As String = Format(amount, MessageTexts.ThirdErrorTexts.GetString(393197226))
            remark = MessageTexts.SeventhErrorTexts.GetString(393197256) & amountText & MessageTexts.SharedErrorTexts.Lookup(393197171)
            conn.ConnectionString = MessageTexts.SeventhErrorTexts.GetString(393197369) + Global.App.Controls.LoginForm._lastServerBox.Text + MessageTexts.EighthErrorTexts.GetString(393197368) + Global.App.Controls.LoginForm._lastUserBox.Text + MessageTexts.EighthErrorTexts.GetString(393197375) + Global.App.Controls.LoginForm._lastPasswordBox.Text + MessageTexts.EighthErrorTexts.GetString(393197374)
            cmd.Connection = conn
            Try
                conn.Open()
                cmd.CommandText = MessageTexts.SixthErrorTexts.GetString(393197258)
                cmd.Prepare()
                cmd.Parameters.Add(MessageTexts.FirstErrorTexts.GetString(393197269), Global.Billing.MainForm.CodeBox.Text)
                cmd.Parameters.Add(MessageTexts.FourthErrorTexts.GetString(393197255), entryType)
                ' This value takes a fresh Date.Now reading instead of reusing timeText.
                cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetString(1577520595), Date.Now.ToShortTimeString)
                ' The combined value is the date text, then the separator, then the time text.
                cmd.Parameters.Add(CaptionTexts.ErrorCaptions.GetString(1577520604), dateText + separator + timeText)
                cmd.Parameters.Add(MessageTexts.SeventhErrorTexts.GetString(393197263), dateText.ToString)
                cmd.Parameters.Add(MessageTexts.SixthErrorTexts.GetString(393197257), remark)
                cmd.ExecuteNonQuery()
            Catch ex As MySqlException
                MsgBox(CaptionTexts.ErrorCaptions.GetString(1577521119) & ex.Message, , Nothing)
            Finally
                If conn.State <> ConnectionState.Closed Then
                    conn.Close()
                End If
            End Try
        End Sub
    End Class
End Namespace
