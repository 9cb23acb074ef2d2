Imports MySql.Data.MySqlClient
Imports System.IO

Namespace App.LinkEditor
Public Class LoginForm
    ''' <summary>
    ''' Shared by every call to NextSecure, so all three generators draw from one cryptographic
    ''' source rather than from a seeded pseudo-random one.
    ''' </summary>
    Private Shared ReadOnly SecureRandom As New System.Security.Cryptography.RNGCryptoServiceProvider

    Private Sub addUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    ''' <summary>
    ''' Returns a uniform integer from minValue to maxValue inclusive by drawing four random bytes
    ''' and rejecting biased draws. maxValue must not be below minValue.
    ''' </summary>
    Private Shared Function NextSecure(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim bytes(3) As Byte
        Dim range As UInteger = CUInt(maxValue - minValue + 1)
        ' limit is the largest multiple of range that fits in a UInteger, so values below it
        ' spread evenly over each remainder. For 48 to 90 the range is 43 and UInteger.MaxValue
        ' mod 43 is 15, giving a limit of 4294967280. The 16 values from there to the maximum are
        ' redrawn, so small remainders are not favoured.
        Dim limit As UInteger = UInteger.MaxValue - (UInteger.MaxValue Mod range)
        Dim r As UInteger
        Do
            SecureRandom.GetBytes(bytes)
            r = BitConverter.ToUInt32(bytes, 0)
        Loop While r >= limit
        Return minValue + CInt(r Mod range)
    End Function

    ''' <summary>
    ''' Builds a string of VCHARS characters, each a digit or an uppercase letter. A count of zero
    ''' or less returns an empty string.
    ''' </summary>
    Public Shared Function GenerateRandomHead(ByVal VCHARS As Integer) As String
        Dim validchars As Integer
        Dim LOWCHARB As Integer = 48
        Dim HIGHCHARB As Integer = 57
        Dim LOWCHARC As Integer = 65
        Dim HIGHCHARC As Integer = 90
        Dim randomText As String = ""
        Dim extrachar As Integer
        Do While extrachar < VCHARS
            ' Draws from 48 to 90, a span that also covers the seven codes 58 to 64 lying between
            ' '9' and 'A'.
            validchars = NextSecure(LOWCHARB, HIGHCHARC)
            ' And binds tighter than Or, so a code is kept if it is in 48 to 57 or in 65 to 90.
            ' Rejected codes do not advance the counter, so the loop ends with exactly VCHARS
            ' accepted characters, each one of 36 possibilities.
            If (validchars >= LOWCHARB And validchars <= HIGHCHARB Or validchars >= LOWCHARC And validchars <= HIGHCHARC) Then
                randomText += Chr(validchars)
                extrachar = extrachar + 1
            End If
        Loop
        Return randomText
    End Function

    ''' <summary>
    ''' Applies the same rule as GenerateRandomHead: VCHARS characters, each a digit or an uppercase
    ''' letter.
    ''' </summary>
    Public Shared Function GenerateRandomMiddle(ByVal VCHARS As Integer) As String
        Dim validchars As Integer
        Dim LOWCHARB As Integer = 48
        Dim HIGHCHARB As Integer = 57
        Dim LOWCHARC As Integer = 65
        Dim HIGHCHARC As Integer = 90
        Dim randomText As String = ""
        Dim extrachar As Integer
        Do While extrachar < VCHARS
            validchars = NextSecure(LOWCHARB, HIGHCHARC)
            If (validchars >= LOWCHARB And validchars <= HIGHCHARB Or validchars >= LOWCHARC And validchars <= HIGHCHARC) Then
                randomText += Chr(validchars)
                extrachar = extrachar + 1
            End If
        Loop
        Return (randomText)
    End Function
    ''' <summary>
    ''' Applies the same rule as GenerateRandomHead: VCHARS characters, each a digit or an uppercase
    ''' letter.
    ''' </summary>
    Public Shared Function GenerateRandomTail(ByVal VCHARS As Integer) As String
        Dim validchars As Integer
        Dim LOWCHARB As Integer = 48
        Dim HIGHCHARB As Integer = 57
        Dim LOWCHARC As Integer = 65
        Dim HIGHCHARC As Integer = 90
        Dim randomText As String = ""
        Dim extrachar As Integer
        Do While extrachar < VCHARS
            validchars = NextSecure(LOWCHARB, HIGHCHARC)
            If (validchars >= LOWCHARB And validchars <= HIGHCHARB Or validchars >= LOWCHARC And validchars <= HIGHCHARC) Then
                randomText += Chr(validchars)
                extrachar = extrachar + 1
            End If
        Loop
        Return randomText
    End Function

    Private Sub GenerateButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GenerateButton.Click
        ' Segment lengths of 12, 6 and 12 plus the two literal separators give a 32-character
        ' password.
        Dim vchars1 As Integer = 12
        Dim vchars2 As Integer = 6
        Dim vchars3 As Integer = 12
        ' The separators are fixed characters at positions 13 and 20, so only the three segments
        ' vary between clicks.
        PasswordBox.Text = (GenerateRandomHead(vchars1) & "å" & GenerateRandomMiddle(vchars2) & "â" & GenerateRandomTail(vchars3))
    End Sub

    ''' <summary>
    ''' Refreshes NinthMenuDialog.AccountingTable from accountingdata, using the server, user and
    ''' password last entered on App.Controls.LoginForm.
    ''' </summary>
    Private Sub LoadUsersList()
        Dim conn As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        ' The table is cleared before connecting, so if the connection or query fails it is left
        ' empty rather than holding old rows.
        NinthMenuDialog.AccountingTable.Clear()
        Dim uniquestring As String = "SELECT * FROM Clients"
        Dim strQuery As String = "SELECT accountingID, Active FROM accountingdata"
        conn.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";user id=" & Global.App.Controls.LoginForm._lastUserBox.Text _
        & ";password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text _
        & ";database=collections"
        Try
            ' The outer Try catches failures opening the connection, and the inner Try reports
            ' query failures separately. Finally closes the connection in either case.
            conn.Open()

            Try
                cmd.Connection = conn
                cmd.CommandText = strQuery ' your query 
                da.SelectCommand = cmd
                da.Fill(NinthMenuDialog.AccountingTable)

            Catch ex As MySqlException
                MsgBox("Error " & ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes the current PasswordBox text as a single line to a file the user picks. The radio
    ''' buttons only change the suggested file name, and if neither is checked the previous name
    ''' stays.
    ''' </summary>
    Private Sub SaveButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveButton.Click
        Dim sw As StreamWriter
        Dim FILETOMAKE As String
        ' Blank or whitespace-only text stops here, before the save dialog opens.
        If (Me.PasswordBox.Text.Trim() = "") Then
            MessageBox.Show("ERROR_Users_Not_Added", "User added", MessageBoxButtons.OK)
            Exit Sub
        End If
        If (DatabaseRadio.Checked = True) Then
            SaveDialog.FileName = "User_Added.txt"
        End If
        If (FileRadio.Checked = True) Then
            SaveDialog.FileName = "ERROR_Users_Not_Added.txt"
        End If
        If (SaveDialog.ShowDialog() = Windows.Forms.DialogResult.OK) Then
            FILETOMAKE = SaveDialog.FileName
            ' StreamWriter given only a path overwrites any existing file.
            sw = New StreamWriter(FILETOMAKE)
            sw.WriteLine(Me.PasswordBox.Text)
            sw.Close()
            MessageBox.Show("Users added..")
        End If
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form and its field contents stay available for reuse.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Checks the name and password, encrypts the password with TripleDesCipher, inserts a Clients
    ''' row, then reloads the accounting table and hides the form.
    ''' </summary>
    Private Sub LoginButton_Click() Handles LoginButton.Click
        Dim ACCESS As String
        If (NameBox.Text.Trim = "") Then
            MessageBox.Show("You have to choose a name ", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Error)
            NameBox.Focus()
            Exit Sub
        End If

        If (PasswordBox.Text.Trim = "") Then
            MessageBox.Show("your password is required", "WARNING", MessageBoxButtons.OK, MessageBoxIcon.Error)
            PasswordBox.Focus()
            Exit Sub
        End If
        ' DatabaseRadio maps to access level NEW and FileRadio maps to EDIT.
        If (DatabaseRadio.Checked = True) Then
            ACCESS = "NEW"
        End If
        If (FileRadio.Checked = True) Then
            ACCESS = "EDIT"
        End If
        Dim conn As New MySqlConnection

        Dim cmd As New MySqlCommand
        Dim da As New MySqlDataAdapter
        conn.ConnectionString = "server=" & Global.App.Controls.LoginForm._lastServerBox.Text & ";user id=" & Global.App.Controls.LoginForm._lastUserBox.Text _
                  & ";password=" & Global.App.Controls.LoginForm._lastPasswordBox.Text _
                  & ";database=collections"
        cmd.Connection = conn


        Dim value As String = PasswordBox.Text

        ' Placeholder key; supply the deployment key.
        Dim chbla As Byte() = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
        Dim chblo As Byte() = {8, 7, 6, 5, 4, 3, 2, 1}
        ' The encrypted string, not the typed password, is what goes into the pass column below.
        Dim des2 As New Global.App.Dialogs.TripleDesCipher(chbla, chblo)
        ' Prepare data to send to the encryption method
        Dim encryptedValue = des2.Encrypt(value)
        Try
            conn.Open()
            cmd.CommandText = "INSERT INTO Clients(user,pass,ACCESS) " + _
                "VALUES (@user ,@pass ,@ACCESS) "
            cmd.Prepare()
            ' The values are passed as command parameters rather than concatenated into the SQL
            ' text.
            cmd.Parameters.Add("@User", NameBox.Text)
            cmd.Parameters.Add("@Pass", encryptedValue)
            cmd.Parameters.Add("@ACCESS", ACCESS)
            cmd.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error updating  record: " & ex.Message())
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
        ' Runs even when the insert failed, because the Catch above only shows a message.
        Call LoadUsersList()
        Me.Hide()
    End Sub
End Class
End Namespace
