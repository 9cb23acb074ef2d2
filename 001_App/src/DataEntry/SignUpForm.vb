Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Dialogs

Namespace DataEntry
''' <summary>
''' Checks the form's text boxes, encrypts the entered password with TripleDesCipher, and writes it
''' to the user_account row for a fixed user name over a MySQL connection built from LoginForm's
''' stored fields. It then hides itself and shows MainMenuForm modally, whether or not the update
''' succeeded.
''' </summary>
Public NotInheritable Class SignUpForm

    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        Dim enc As String
        Dim plain As String
        Dim user As String

        ' Trim makes all-space input count as empty; the first empty box gets focus and the
        ' handler stops.
        If UserNameBox.Text.Trim = "" Then
            MessageBox.Show("ENTER OLD PASSWORD", "CHANGE PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            UserNameBox.Focus()
            Exit Sub
        ElseIf PasswordBox.Text.Trim = "" Then
            MessageBox.Show("ENTER NEW PASSWORD", "CHANGE PASSWORD", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PasswordBox.Focus()
            Exit Sub
        End If
        user = "collector"

        ' This comparison uses untrimmed text, so a trailing space in only one box counts as a
        ' mismatch.
        If PasswordBox.Text <> ConfirmPasswordBox.Text Then
            MessageBox.Show("Mismatch between NEW and RE-ENTER PASSWORD, Please Retype", "Change Password", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        Dim conn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        conn.ConnectionString = "SERVER=" & App.Controls.LoginForm._lastServerBox.Text & ";DATABASE=" & App.Controls.LoginForm._lastUserBox.Text & ";UID=" & App.Controls.LoginForm._lastUserBox.Text & ";PWD=" & App.Controls.LoginForm._lastPasswordBox.Text & ";"

        command.Connection = conn
        plain = PasswordBox.Text
        Dim key As Byte() = New Byte() {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
        Dim iv As Byte() = New Byte() {8, 7, 6, 5, 4, 3, 2, 1}
        ' Encrypt's output, not the plain text, is what gets stored.
        Dim sec As New TripleDesCipher(key, iv)
        enc = sec.Encrypt(plain)
        Try
            conn.Open()
            command.CommandText = "update user_account set userpasswd = ?pw where username=?user"
            command.Prepare()
            command.Parameters.Add("?pw", enc)
            command.Parameters.Add("?user", user)

            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("CAN'T CHANGE PASSWORD: " & ex.Message)
        Finally
            ' Closing in Finally releases the connection after both success and failure.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        Dim bxx As New Global.App.LinkEditor.MainMenuForm
        Me.Hide()
        bxx.ShowDialog()
    End Sub
End Class
End Namespace
