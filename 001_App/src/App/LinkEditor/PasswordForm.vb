Imports MySql.Data.MySqlClient
Namespace App.LinkEditor
Public NotInheritable Class PasswordForm
    Private Sub PasswordForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim DB As New MySqlDataAdapter
        Dim DT As New DataTable
        Dim DBS = ") AND (DBNAME='lorbedex_FOR_MAC'))"
        Dim SQL = "SELECT * FROM login WHERE ((ID="
        SQL = SQL & "@id" & DBS
        ' The connection reuses the server, user name and password last entered on LoginForm, and
        ' takes the database name from that same user-name box. The identical string is rebuilt in
        ' loadrep and ImageButton2_Click.
        CONN.ConnectionString = "SERVER='" & App.Controls.LoginForm._lastServerBox.Text & "';UID='" & App.Controls.LoginForm._lastUserBox.Text & "';PASSWORD='" & App.Controls.LoginForm._lastPasswordBox.Text & "';" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            CONN.Open()
            Try
                CMD.Connection = CONN
                CMD.CommandText = SQL
                ' NinthMenuDialog.TEMP12 selects the record shown here; ImageButton2_Click later
                ' updates the row with this same ID.
                CMD.Parameters.Add("@id", NinthMenuDialog.TEMP12)
                DB.SelectCommand = CMD
                DB.Fill(DT)
            Catch myerror As MySqlException
                MsgBox("Error executing SQL!" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            ' The outer handler catches failures from Open. The inner one catches failures from
            ' Fill, so either failure only shows a message and the method keeps going.
            MessageBox.Show("Error connecting to the server " & myerror.Message)
        Finally
            ' This runs whether or not Open or Fill succeeded, so the connection is released on
            ' every path.
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try
        ' If the query never ran, DT has no columns. The bindings below would then fail on the
        ' missing realname, password and user columns, so loading stops here with the boxes left
        ' empty.
        If DT.Columns.Count = 0 Then Exit Sub
        ' Binding Text to the DataTable shows the table's current row, which is the first one
        ' returned. Setting TYPEBOX's text this way also raises TYPEBOX_TextChanged.
        NAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", DT, "realname"))
        PASSWORDBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", DT, "password"))
        TYPEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", DT, "user"))

        ' The bound password column holds the encrypted form written by ImageButton2_Click. It is
        ' read back from the box, decrypted, and the plain text is shown in its place.
        Dim sTemp3 = PASSWORDBOX.Text
        Dim key() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
        Dim IV() As Byte = {8, 7, 6, 5, 4, 3, 2, 1}
        Dim enc As New App.Dialogs.TripleDesCipher(key, IV)
        Dim decrypted As String = enc.Decrypt(sTemp3)
        PASSWORDBOX.Text = decrypted
    End Sub

    Private Sub TYPEBOX_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TYPEBOX.TextChanged
        ' Turns the stored role text into a radio-button choice. Any value other than these two
        ' exact, case-sensitive strings leaves both buttons unchanged.
        If TYPEBOX.Text = "Admin" Then
            RadioButton1.Checked = True
        End If
        If TYPEBOX.Text = "Representative" Then
            RadioButton2.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' A single shared instance serves every SecureNext call made by all three generators.
    ''' </summary>
    Private Shared ReadOnly secureRandom As New System.Security.Cryptography.RNGCryptoServiceProvider()

    ''' <summary>
    ''' Reads four random bytes as an unsigned 32-bit number and maps it into minValue..maxValue
    ''' inclusive with Mod. For example, with 48 and 90 the span is 43, and a raw value of 100 gives
    ''' 48 + (100 Mod 43) = 48 + 14 = 62. maxValue must be at least minValue, or the span is not
    ''' positive.
    ''' </summary>
    Private Shared Function SecureNext(ByVal minValue As Integer, ByVal maxValue As Integer) As Integer
        Dim buffer(3) As Byte
        secureRandom.GetBytes(buffer)
        Return minValue + CInt(BitConverter.ToUInt32(buffer, 0) Mod CUInt(maxValue - minValue + 1))
    End Function

    ''' <summary>
    ''' Returns "S" followed by length characters drawn from '0'–'9' and 'A'–'Z', so the result is
    ''' length + 1 characters long. A length of zero or less returns just "S".
    ''' </summary>
    Public Shared Function GenerateRandomKey(ByVal length As Integer) As String
        Dim tempstring As String
        Dim char_set_first_int, char_set_last_int As Integer
        Dim char_set_first_uc, char_set_last_uc As Integer
        ' These are the character codes for '0', '9', 'A' and 'Z'. Codes 58 to 64 fall between the
        ' two ranges, and drawing from 48..90 can produce them.
        char_set_first_int = 48
        char_set_last_int = 57
        char_set_first_uc = 65
        char_set_last_uc = 90


        Dim current_int As Integer
        tempstring = "S"
        Dim i As Integer
        While i < length
            ' generate the next random number.
            current_int = SecureNext(char_set_first_int, char_set_last_uc)

            ' if it is between first_int and last_int (inclusive) or is first_uc and last_uc,
            '  then it is one we want to save.  If not we ignore it.
            If (current_int >= char_set_first_int And current_int <= char_set_last_int) Or (current_int >= char_set_first_uc And current_int <= char_set_last_uc) Then
                ' i advances only when a character is kept. A rejected code such as 62 costs
                ' another draw, so the loop always adds exactly length characters.
                tempstring = tempstring & Chr(current_int)
                i = i + 1
            End If
        End While
        GenerateRandomKey = tempstring
    End Function


    ''' <summary>
    ''' Builds its string the same way as GenerateRandomKey, except the prefix is "M".
    ''' </summary>
    Public Shared Function GenerateRandomToken(ByVal length As Integer) As String
        Dim tempstring As String
        Dim char_set_first_int, char_set_last_int As Integer
        Dim char_set_first_uc, char_set_last_uc As Integer
        char_set_first_int = 48
        char_set_last_int = 57
        char_set_first_uc = 65
        char_set_last_uc = 90


        Dim current_int As Integer
        tempstring = "M"
        Dim i As Integer
        While i < length
            ' generate the next random number.
            current_int = SecureNext(char_set_first_int, char_set_last_uc)

            ' if it is between first_int and last_int (inclusive) or is first_uc and last_uc,
            '  then it is one we want to save.  If not we ignore it.
            If (current_int >= char_set_first_int And current_int <= char_set_last_int) Or (current_int >= char_set_first_uc And current_int <= char_set_last_uc) Then
                tempstring = tempstring & Chr(current_int)
                i = i + 1
            End If
        End While
        GenerateRandomToken = tempstring
    End Function


    ''' <summary>
    ''' Builds its string the same way as GenerateRandomKey, except the prefix is the digit "0".
    ''' </summary>
    Public Shared Function GenerateRandomCode(ByVal length As Integer) As String
        Dim tempstring As String
        Dim char_set_first_int, char_set_last_int As Integer
        Dim char_set_first_uc, char_set_last_uc As Integer
        char_set_first_int = 48
        char_set_last_int = 57
        char_set_first_uc = 65
        char_set_last_uc = 90


        Dim current_int As Integer
        tempstring = "0"
        Dim i As Integer
        While i < length
            ' generate the next random number.
            current_int = SecureNext(char_set_first_int, char_set_last_uc)

            ' if it is between first_int and last_int (inclusive) or is first_uc and last_uc,
            '  then it is one we want to save.  If not we ignore it.
            If (current_int >= char_set_first_int And current_int <= char_set_last_int) Or (current_int >= char_set_first_uc And current_int <= char_set_last_uc) Then
                tempstring = tempstring & Chr(current_int)
                i = i + 1
            End If
        End While
        GenerateRandomCode = tempstring
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim keyLength As Integer = 12
        Dim tokenLength As Integer = 6
        Dim codeLength As Integer = 12
        ' The result is 13 characters, a hyphen, 7 characters, a hyphen and 13 characters: 35
        ' characters in all, for example S…-M…-0…. It only fills the box; nothing is stored until
        ' ImageButton2_Click runs.
        PASSWORDBOX.Text = GenerateRandomKey(keyLength) & "-" & GenerateRandomToken(tokenLength) & "-" & GenerateRandomCode(codeLength)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The trimmed box text is compared with "Representative". When it matches, the message is
        ' shown and no file dialog opens.
        If PASSWORDBOX.Text.Trim() = "Representative" Then
            MessageBox.Show("Sorry! maximum accounts allowed reached!", "PASSWORD CHANGE", MessageBoxButtons.OK)
            Exit Sub
        End If

        ' The checked role decides the file name the dialog suggests; the user can still change
        ' it.
        If RadioButton1.Checked Then
            SaveFileDialog1.FileName = "PASSWORD"
        End If
        If RadioButton2.Checked Then
            SaveFileDialog1.FileName = "Representative"
        End If

        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            Dim filename As String = SaveFileDialog1.FileName
            ' StreamWriter(filename) overwrites any existing file. The box's current text is
            ' written unencrypted on a single line.
            Dim outfile As New System.IO.StreamWriter(filename)
            outfile.WriteLine(PASSWORDBOX.Text)
            outfile.Close()
            MessageBox.Show("Password changed successfully. Dont forget to login with your New Password!")
        End If

    End Sub

    ''' <summary>
    ''' Clears the shared NinthMenuDialog.rep table and refills it with every login row whose user
    ''' is 'Representative', so the table reflects a role change just saved.
    ''' </summary>
    Private Sub loadrep()
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim DB As New MySqlDataAdapter
        NinthMenuDialog.rep.Clear()
        Dim DBS = "lorbedex_FOR_MAC"
        Dim SQL = "SELECT * FROM login where user='Representative'"

        CONN.ConnectionString = "SERVER='" & App.Controls.LoginForm._lastServerBox.Text & "';UID='" & App.Controls.LoginForm._lastUserBox.Text & "';PASSWORD='" & App.Controls.LoginForm._lastPasswordBox.Text & "';" & ";database=" & App.Controls.LoginForm._lastUserBox.Text

        Try
            CONN.Open()
            Try
                CMD.Connection = CONN
                CMD.CommandText = SQL
                DB.SelectCommand = CMD
                DB.Fill(NinthMenuDialog.rep)
            Catch myerror As MySqlException
                MsgBox("Error executing SQL!" & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server " & myerror.Message)
        Finally
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try

    End Sub


    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Hiding keeps the form instance alive. The Load event fires only once per instance, so
        ' showing the form again does not requery the record.
        Me.Hide()
    End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ''mysql
        Dim typefinal As String
        Dim CONN As New MySqlConnection
        Dim CMD As New MySqlCommand
        Dim DB As New MySqlDataAdapter

        ' If neither radio button is checked, typefinal keeps its default of Nothing and that
        ' value is sent as @user.
        If RadioButton1.Checked = True Then
            typefinal = "Admin"
        End If
        If RadioButton2.Checked = True Then
            typefinal = "Representative"
        End If

        'encode password
        Dim sTemp1 = PASSWORDBOX.Text
        Dim key() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24}
        Dim IV() As Byte = {8, 7, 6, 5, 4, 3, 2, 1}
        ' Uses the same key and IV as PasswordForm_Load, so the stored value decrypts back to this
        ' text when the form loads.
        Dim enc As New App.Dialogs.TripleDesCipher(key, IV)
        Dim encrypted As String = enc.Encrypt(sTemp1)

        CONN.ConnectionString = "SERVER='" & App.Controls.LoginForm._lastServerBox.Text & "';UID='" & App.Controls.LoginForm._lastUserBox.Text & "';PASSWORD='" & App.Controls.LoginForm._lastPasswordBox.Text & "';" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        CMD.Connection = CONN
        'save to server
        Try
            CONN.Open()

            CMD.CommandText = "UPDATE login SET REALNAME=@realname,PASSWORD=@password,USER=@user WHERE ID=@id"

            CMD.Parameters.Add("@id", NinthMenuDialog.TEMP12)
            CMD.Parameters.Add("@realname", NAMEBOX.Text)
            CMD.Parameters.Add("@password", encrypted)
            CMD.Parameters.Add("@user", typefinal)

            CMD.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' Only MySqlException is caught here. After the connection is closed, loadrep still
            ' runs and the form still hides, whether or not the update succeeded.
            MsgBox("Error connecting to the server!" + myerror.Message)
        Finally
            If CONN.State <> ConnectionState.Closed Then
                CONN.Close()
            End If
        End Try

        ' Refreshes the shared representative list after the update, then hides the form as
        ' ImageButton1_Click does.
        loadrep()
        Me.Hide()
    End Sub

End Class
End Namespace
