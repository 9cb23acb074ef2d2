Imports MySql.Data.MySqlClient
Imports App.Text

Namespace App.Dialogs
Friend NotInheritable Class EntryForm

    Private Sub EntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        StatusLabel.Text = Dialer.MainForm.DescriptionBox.Text
        FirstPartBox.Focus()
    End Sub

  
    Private Sub Añadirclave()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim hora As String = Date.Now.ToShortTimeString
        Dim fecha As String = Date.Now.ToShortDateString
        Dim comentario As String = LookupTables2.Decode(41961835)
        Dim status As String = StringDecoder2.GetString(41961736)
        Dim un As String = LookupTables.Decode(41961849)
        Dim nivel As String = LookupTables3.DecodeString(41961747)

        conn.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)
        comm.Connection = conn
        Try
            conn.Open()
            comm.CommandText = StringDecryptor.DecryptString(41961855)
            comm.Prepare()
            Dim PASSWORD As String = FirstPartBox.Text & StringDecoder3.DecodeString(41961854) & SecondPartBox.Text & StringDecoder.GetString(41961842) & ThirdPartBox.Text
            comm.Parameters.Add(StringDecoder3.DecodeString(41961855), Dialer.MainForm.StatusText.ToString())
            comm.Parameters.Add(LookupTables4.Decode(41961841), PASSWORD)
            comm.Parameters.Add(LookupTables3.DecodeString(41961756), Dialer.MainForm.NameBox.Text)
            comm.Parameters.Add(StringTable.Decode(41961855), status)
            comm.Parameters.Add(StringDecoder2.GetString(41961848), un)
            comm.Parameters.Add(StringDecryptor2.GetString(41961737), nivel)
            comm.Parameters.Add(StringDecoder3.DecodeString(41961848), Dialer.MainForm.CountryBox.Text)
            comm.Parameters.Add(LookupTables4.Decode(41961842), Dialer.MainForm.QuantityBox.Text)
            comm.Parameters.Add(StringDecoder.GetString(41961843), Dialer.MainForm.SharedTextBox30.Text)
            comm.Parameters.Add(StringDecryptor2.GetString(41961738), Dialer.MainForm.AddressBox2.Text)
            comm.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox(LookupTables4.Decode(41961843) & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub
    Private Sub VerificaFecha()
        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim hora As String = Date.Now.ToShortTimeString
        Dim fecha As String = Date.Now.ToShortDateString
        Dim comentario As String = LookupTables3.DecodeString(41961800)

        conn.ConnectionString = StringDecoder.GetString(41961792) & Dialer.LoginForm.SavedServerBox.Text & LookupTables.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables.Decode(41961792)

        Dim separador As String = StringDecoder.GetString(41961842)
        Dim idCte As String = FirstPartBox.Text & separador & SecondPartBox.Text & separador & ThirdPartBox.Text
        comm.Connection = conn

        Dim detalle As String
        If Dialer.MainForm.DescriptionBox.Text.Trim = LookupTables4.Decode(41961805) Then
            detalle = StringDecoder.GetString(41961730) & idCte
        Else
            detalle = StringTable.Decode(41961742) & Dialer.MainForm.DescriptionBox.Text & StringDecryptor.DecryptString(41961848) & idCte
        End If
        If FirstPartBox.Text.Trim = StringDecryptor.DecryptString(41961799) And SecondPartBox.Text = StringTable.Decode(41961797) And ThirdPartBox.Text = LookupTables.Decode(41961839) Then
            detalle = LookupTables.Decode(41961749) & Dialer.MainForm.DescriptionBox.Text
        End If

        Try
            conn.Open()
            comm.CommandText = StringDecryptor.DecryptString(41961849)
            comm.Prepare()
            comm.Parameters.Add(StringDecoder3.DecodeString(41961849), Dialer.MainForm.StatusText.ToString())
            comm.Parameters.Add(LookupTables4.Decode(41961807), Dialer.LoginForm.SavedUsernameBox.Text)
            comm.Parameters.Add(StringDecoder.GetString(41961793), Date.Now.ToShortTimeString)
            comm.Parameters.Add(StringDecoder.GetString(41961794), fecha & comentario & hora)
            comm.Parameters.Add(StringDecoder2.GetString(41961801), fecha.ToString)
            comm.Parameters.Add(LookupTables3.DecodeString(41961793), detalle)
            comm.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecoder.GetString(41961795) & ex.Message)
        Finally
            'cerramos la conexion
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try
    End Sub

    Private Sub VerificaClientes()
        Dim hora As String = Date.Now.ToShortTimeString
        Dim fecha As String = Date.Now.ToShortDateString
        Dim comentario As String = LookupTables4.Decode(41961803)

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dialer.MainForm.DataTable7.Clear()
        'ESTABLECEMOS EL ID DEL CLIENTE
        Dim idCte As String = Dialer.MainForm.StatusText
        Dim SQLstring5 As String = StringDecryptor2.GetString(41961739) & idCte & StringDecryptor.DecryptString(41961850)

        conn.ConnectionString = StringDecoder2.GetString(41961794) & Dialer.LoginForm.SavedServerBox.Text & LookupTables4.Decode(41961798) & Dialer.LoginForm.SavedUsernameBox.Text & LookupTables4.Decode(41961799) & Dialer.LoginForm.SavedPasswordBox.Text & LookupTables4.Decode(41961792)

        Try
            conn.Open()
            Try
                comm.Connection = conn
                comm.CommandText = SQLstring5

                da.SelectCommand = comm
                da.Fill(Dialer.MainForm.DataTable7)
            Catch ex As MySqlException
                MsgBox(LookupTables4.Decode(41961852) & ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder3.DecodeString(41961850) & myerror.Message)
        Finally
            'cerramos la conexion
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

    End Sub

    Private Sub FirstPartBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles FirstPartBox.TextChanged
        If FirstPartBox.Text = StringDecryptor2.GetString(41961846) Then
            Exit Sub
        End If
        If IsNumeric(FirstPartBox.Text) = False Then
            MessageBox.Show(StringDecoder3.DecodeString(41961851), LookupTables2.Decode(41961844), MessageBoxButtons.OK, MessageBoxIcon.Error)
            FirstPartBox.Focus()
            FirstPartBox.Clear()
        End If
        If Len(FirstPartBox.Text) = 3 Then
            SecondPartBox.Focus()
        End If
    End Sub

    Private Sub SecondPartBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SecondPartBox.TextChanged
        If SecondPartBox.Text = StringDecoder2.GetString(41961792) Then
            Exit Sub
        End If
        If IsNumeric(SecondPartBox.Text) = False Then
            MessageBox.Show(StringDecryptor2.GetString(41961748), LookupTables3.DecodeString(41961846), MessageBoxButtons.OK, MessageBoxIcon.Error)
            SecondPartBox.Focus()
            SecondPartBox.Clear()
        End If

        If Len(SecondPartBox.Text) = 3 Then
            ThirdPartBox.Focus()
        End If
    End Sub


    Private Sub ThirdPartBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ThirdPartBox.TextChanged
        If ThirdPartBox.Text = StringTable.Decode(41961797) Then
            Exit Sub
        End If
        If IsNumeric(ThirdPartBox.Text) = False Then
            MessageBox.Show(StringDecoder2.GetString(41961849), LookupTables4.Decode(41961853), MessageBoxButtons.OK, MessageBoxIcon.Error)
            ThirdPartBox.Focus()
            ThirdPartBox.Clear()
        End If

        If Len(ThirdPartBox.Text) = 4 Then
            SaveButton.Focus()
        End If
    End Sub
  
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter

        Dim separador2 As String = StringDecoder2.GetString(41961850)
        Dim idCte As String = FirstPartBox.Text & separador2 & SecondPartBox.Text & separador2 & ThirdPartBox.Text

        If FirstPartBox.Text.Trim = LookupTables3.DecodeString(41961797) And SecondPartBox.Text.Trim = LookupTables3.DecodeString(41961797) And ThirdPartBox.Text.Trim = LookupTables4.Decode(41961805) Then
            idCte = LookupTables4.Decode(41961805)
        End If

        conn.ConnectionString = LookupTables2.Decode(41961806) & Dialer.LoginForm.SavedServerBox.Text & StringDecoder3.DecodeString(41961805) & Dialer.LoginForm.SavedUsernameBox.Text & StringDecoder3.DecodeString(41961806) & Dialer.LoginForm.SavedPasswordBox.Text & StringDecoder3.DecodeString(41961807)

        comm.Connection = conn
        comm.CommandText = StringTable.Decode(41961743)
        comm.Parameters.Add(LookupTables.Decode(41961851), Dialer.MainForm.StatusText.ToString())
        comm.Parameters.Add(LookupTables3.DecodeString(41961763), idCte)
       
        Try
            conn.Open()
            comm.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(StringDecoder3.DecodeString(41961732) & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        If AutoSaveCheckBox.Checked = True Then
            Añadirclave()
        End If

        VerificaFecha()
        VerificaClientes()
        Dialer.MainForm.DescriptionBox.Text = idCte
        Me.Hide()
        Dialer.MainForm.ContextBox.Text = StringDecryptor2.GetString(41961749)

    End Sub

End Class
End Namespace
