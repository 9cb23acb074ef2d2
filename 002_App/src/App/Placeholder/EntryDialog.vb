' Takes a phone number typed into three boxes, saves it for the current user in a MySQL database,
' and then hides the dialog. The save handler runs an update first. Only if that update succeeds
' does it optionally add a phone entry row, write a history note, and copy the number into
' Borrower2Dialog.PhoneTextBox. Each database method builds its own connection string from the
' server, username and password boxes on Dialer.LoginForm, and opens and closes its own
' connection. The history note must be written before Borrower2Dialog.PhoneTextBox is overwritten,
' because it reads the old number there.
Imports MySql.Data.MySqlClient
Imports App.Text

Namespace App.Placeholder
Friend NotInheritable Class EntryDialog
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' Hides without saving; the form instance and its box text stay for the next time it is
        ' shown.
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand, da As New MySqlDataAdapter
        Dim separator As String = StringDecryptor2.GetString(41961744)
        ' Joins the untrimmed box text with the same separator on both sides, so 555, 123 and 4567
        ' give 555, separator, 123, separator, 4567 in that order.
        Dim phone As String = TextBox1.Text + separator + TextBox2.Text + separator + TextBox3.Text
        ' When all three trimmed boxes equal fixed values, the joined number is replaced by a
        ' single fixed value; And evaluates every comparison rather than stopping at the first
        ' false one.
        If TextBox1.Text.Trim = LookupTables2.Decode(41961798) And TextBox2.Text.Trim = LookupTables2.Decode(41961798) And TextBox3.Text.Trim = LookupTables3.DecodeString(41961797) Then
            phone = LookupTables3.DecodeString(41961797)
        End If
        ' Box text from Dialer.LoginForm is placed between fixed pieces as is, so the connection
        ' uses whatever server, username and password were saved there.
        cn.ConnectionString = StringDecoder.GetString(41961792) + Dialer.LoginForm.SavedServerBox.Text + LookupTables.Decode(41961798) + Dialer.LoginForm.SavedUsernameBox.Text + _
                LookupTables.Decode(41961799) + Dialer.LoginForm.SavedPasswordBox.Text + LookupTables.Decode(41961792)
        cmd.Connection = cn
        cmd.CommandText = StringDecoder2.GetString(41962402)
        ' The update takes two named parameters: the current user id as text and the number chosen
        ' above.
        cmd.Parameters.Add(StringDecryptor.DecryptString(41961792), Dialer.MainForm.CurrentUserId.ToString)
        cmd.Parameters.Add(LookupTables2.Decode(41962478), phone)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            MsgBox(LookupTables.Decode(41961793) + ex.Message)
            Exit Sub
        Finally

            ' Finally also runs after Exit Sub or a failed Open, so the connection is closed only
            ' when it has left the Closed state.
            If (cn.State <> ConnectionState.Closed) Then
                cn.Close()
            End If
        End Try

        ' This and the history note run only after the update above has succeeded, because the
        ' Catch leaves the method.
        If CheckBox1.Checked Then
            ' Failures inside InsertPhoneEntry only show a message, so the history note below is
            ' still written.
            InsertPhoneEntry()
        End If
        InsertHistoryNote()
        ' Must follow InsertHistoryNote, which compares against the previous text of this box.
        Borrower2Dialog.PhoneTextBox.Text = phone
        Me.Hide()
    End Sub

    Private Sub EntryDialog_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub InsertPhoneEntry()
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand, da As New MySqlDataAdapter
        Dim expTime As String = Date.Now.ToShortTimeString
        Dim dateExp As String = Date.Now.ToShortDateString
        Dim desc As String = StringDecoder.GetString(41961748)
        Dim value1 As String = StringDecryptor2.GetString(41962458)
        Dim value2 As String = StringDecryptor.DecryptString(41962403)
        Dim value3 As String = LookupTables2.Decode(41961859)
        cn.ConnectionString = StringTable.Decode(41961814) + Dialer.LoginForm.SavedServerBox.Text + StringDecryptor.DecryptString(41961807) + Dialer.LoginForm.SavedUsernameBox.Text + _
                StringDecryptor.DecryptString(41961800) + Dialer.LoginForm.SavedPasswordBox.Text + StringDecryptor.DecryptString(41961801)
        cmd.Connection = cn
        Try
            cn.Open()
            cmd.CommandText = LookupTables4.Decode(41962467)
            cmd.Prepare()
            ' Rebuilt from the boxes, so the fixed-value substitution made in ImageButton1_Click
            ' does not apply to this row.
            Dim phone As String = TextBox1.Text + LookupTables.Decode(41961939) + TextBox2.Text + StringTable.Decode(41961730) + TextBox3.Text
            cmd.Parameters.Add(LookupTables.Decode(41961761), Dialer.MainForm.CurrentUserId.ToString)
            cmd.Parameters.Add(LookupTables3.DecodeString(41962051), phone)
            cmd.Parameters.Add(LookupTables2.Decode(41961980), Dialer.MainForm.NameBox.Text)
            cmd.Parameters.Add(StringDecoder2.GetString(41961887), value1)
            cmd.Parameters.Add(StringDecryptor2.GetString(41961887), value2)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961892), value3)
            cmd.Parameters.Add(LookupTables.Decode(41961886), Dialer.MainForm.CountryBox.Text)
            cmd.Parameters.Add(LookupTables3.DecodeString(41962060), Dialer.MainForm.QuantityBox.Text)
            cmd.Parameters.Add(StringTable.Decode(41962488), Dialer.MainForm.SharedTextBox30.Text)
            cmd.Parameters.Add(StringDecoder3.DecodeString(41961735), Dialer.MainForm.AddressBox2.Text)

            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The error is shown and the method returns normally, so the caller cannot tell the
            ' insert failed.
            MsgBox(LookupTables3.DecodeString(41961807) + ex.Message)
        Finally

            If (cn.State <> ConnectionState.Closed) Then
                cn.Close()
            End If
        End Try
    End Sub

    Private Sub InsertHistoryNote()
        Dim cn As New MySqlConnection
        Dim cmd As New MySqlCommand, da As New MySqlDataAdapter
        Dim expTime As String = Date.Now.ToShortTimeString
        Dim dateExp As String = Date.Now.ToShortDateString
        Dim desc As String = LookupTables2.Decode(41961835)
        cn.ConnectionString = StringTable.Decode(41961814) + Dialer.LoginForm.SavedServerBox.Text + StringDecryptor.DecryptString(41961807) + Dialer.LoginForm.SavedUsernameBox.Text + _
                StringDecryptor.DecryptString(41961800) + Dialer.LoginForm.SavedPasswordBox.Text + StringDecryptor.DecryptString(41961801)
        Dim separator As String = StringTable.Decode(41961730)
        Dim phone As String = TextBox1.Text + separator + TextBox2.Text + separator + TextBox3.Text
        cmd.Connection = cn
        Dim note As String
        ' Branches on the number still shown in Borrower2Dialog, which holds the old value at this
        ' point: if it equals a fixed value the note names only the new number, otherwise it names
        ' the old and the new.
        If Borrower2Dialog.PhoneTextBox.Text.Trim = LookupTables3.DecodeString(41961797) Then
            note = StringTable.Decode(41962489) + phone
        Else
            note = StringDecoder2.GetString(41962401) + Borrower2Dialog.PhoneTextBox.Text + LookupTables4.Decode(41961771) + phone
        End If
        ' When the boxes match fixed values, this replaces either note with one naming only the
        ' old number; only TextBox1 is trimmed for this test.
        If TextBox1.Text.Trim = LookupTables4.Decode(41961805) And TextBox2.Text = StringDecoder2.GetString(41961792) And TextBox3.Text = StringDecryptor.DecryptString(41961799) Then
            note = StringDecryptor.DecryptString(41962412) + Borrower2Dialog.PhoneTextBox.Text
        End If

        Try
            cn.Open()
            cmd.CommandText = LookupTables4.Decode(41961806)
            cmd.Prepare()
            cmd.Parameters.Add(LookupTables.Decode(41961794), Dialer.MainForm.CurrentUserId.ToString)
            cmd.Parameters.Add(LookupTables3.DecodeString(41961896), Dialer.LoginForm.SavedUsernameBox.Text)
            cmd.Parameters.Add(StringTable.Decode(41961869), Date.Now.ToShortTimeString)
            ' Combines the date, the fixed description and the time captured at the start of the
            ' method into one parameter.
            cmd.Parameters.Add(StringTable.Decode(41961870), dateExp + desc + expTime)
            cmd.Parameters.Add(StringDecryptor2.GetString(41961878), dateExp.ToString)
            cmd.Parameters.Add(LookupTables2.Decode(41961977), note)

            cmd.ExecuteNonQuery()
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' The error is shown and the method returns normally, so ImageButton1_Click still
            ' copies the number back and hides the dialog.
            MsgBox(StringTable.Decode(41961731) + ex.Message)
        Finally

            If (cn.State <> ConnectionState.Closed) Then
                cn.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Moves focus once the first box holds exactly 3 characters; a paste of 4 or more characters
    ''' does not advance.
    ''' </summary>
    Private Sub Validate1(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If Len(TextBox1.Text) = 3 Then
            TextBox2.Focus()
        End If
    End Sub

    Private Sub Validate2(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        If Len(TextBox2.Text) = 3 Then
            TextBox3.Focus()
        End If
    End Sub

    Private Sub Validate3(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        ' The last box takes 4 characters, so a 3-3-4 entry ends with focus on the save button.
        If Len(TextBox3.Text) = 4 Then
            ImageButton1.Focus()
        End If
    End Sub
End Class
End Namespace
