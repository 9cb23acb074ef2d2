Imports App.Text
Imports MySql.Data.MySqlClient

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Publishes the shared fields before any dialog opens, so these assignments must stay above
    ''' ShowDialog. EmailBox2 is set here but not by the other two section handlers.
    ''' </summary>
    Private Sub OpenSectionOrBookingForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        CodeBox = TextSlot01
        StatusText = ZipTextBox.Text
        EmailBox2 = EmailTextBox
        DescriptionBox = TextSlot02
        SharedTextBox30 = Me.QueryBox
        AddressBox2 = TextSlot06
        CountryBox = CountryTextBox
        RegionBox = SeventhBox
        CityBox = ModeBox
        QuantityBox = NotesTextBox
        DateBox = SourceBox
        NameBox = FirstInput
        ContextBox = SearchInput
        ' Exact comparison: case-sensitive and untrimmed. A value with a trailing space falls
        ' through to BookingForm. Each match opens the same LoginForm2 and tells it apart only
        ' through ActiveFormName.
        If ErrorInput.Text = StringDecryptor2.GetString(41961717) Then
            ActiveFormName = StringDecryptor.DecryptString(41961630)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            ' ShowDialog is modal, so this handler does not return until the dialog closes.
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecoder3.DecodeString(41961638) Then
            ActiveFormName = LookupTables4.Decode(41961724)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = LookupTables.Decode(41961713) Then
            ActiveFormName = LookupTables3.DecodeString(41962316)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecryptor.DecryptString(41961628) Then
            ActiveFormName = LookupTables2.Decode(41961716)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        Else
            Dim f As New App.Login.BookingForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Publishes a smaller set of fields than the other section handlers. PhoneBox is assigned only
    ''' here, and fields not set here keep whatever an earlier handler left.
    ''' </summary>
    Private Sub OpenSectionOrPasswordForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        CodeBox = TextSlot01
        StatusText = ZipTextBox.Text
        PhoneBox = PhoneTextBox
        SharedTextBox22 = RecordBox1

        ContextBox = SearchInput
        If ErrorInput.Text = LookupTables3.DecodeString(41962305) Then
            ActiveFormName = StringTable.Decode(41961608)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = LookupTables2.Decode(41961706) Then
            ActiveFormName = StringDecoder2.GetString(41961509)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecoder.GetString(41961640) Then
            ActiveFormName = StringDecryptor2.GetString(41961714)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringTable.Decode(41961615) Then
            ActiveFormName = StringDecoder3.DecodeString(41961635)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        Else
            Dim passwordForm As New App.Login.PasswordChangeForm
            passwordForm.ShowInTaskbar = False
            passwordForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' NoteBox2 is assigned only in this handler.
    ''' </summary>
    Private Sub OpenSectionOrRecordEntryForm(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        CodeBox = TextSlot01
        StatusText = ZipTextBox.Text
        NoteBox2 = AddressBox3
        DescriptionBox = TextSlot02
        SharedTextBox30 = Me.QueryBox
        AddressBox2 = TextSlot06
        CountryBox = CountryTextBox
        QuantityBox = NotesTextBox
        NameBox = FirstInput
        ' The card payment and the check entry's loan calculator, behind the gate, read these too
        ' (PointAccountBoxes: RegionBox, CityBox, DateBox and the others). ArchiveTable binds
        ' ArchiveInput, RecordBox2 and ExtraBox-BottomBox where these fields are declared; no box
        ' is bound where the calculator's rate (SharedTextBox76) is: a blank box.
        PointAccountBoxes()
        SharedTextBox26 = TextSlot03
        EighthBox = ThirdInput
        NinthBox = FourthInput
        SharedTextBox27 = RecordBox2
        SharedTextBox62 = ArchiveInput
        SharedTextBox71 = ExtraBox
        SharedTextBox72 = LeftBox
        SharedTextBox73 = RightBox
        SharedTextBox74 = TopBox
        SharedTextBox75 = BottomBox
        SharedTextBox76 = New TextBox

        ContextBox = SearchInput

        If ErrorInput.Text = StringTable.Decode(41961613) Then
            ActiveFormName = StringDecoder3.DecodeString(41961644)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecoder2.GetString(41961503) Then
            ActiveFormName = LookupTables.Decode(41961726)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecryptor2.GetString(41961718) Then
            ActiveFormName = StringDecryptor.DecryptString(41961502)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        ElseIf ErrorInput.Text = StringDecoder3.DecodeString(41961510) Then
            ActiveFormName = LookupTables4.Decode(41961725)
            Dim f As New App.Forms.LoginForm
            f.ShowInTaskbar = False
            f.ShowDialog()
        Else
            Dim f As New AboutBox.RecordEntryForm()
            f.ShowInTaskbar = False
            f.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' The RemarksTextBox test runs first, so it wins when both boxes match. Both tests trim,
    ''' unlike the exact comparisons in the section handlers. The record methods rewrite these
    ''' boxes, which changes the branch taken on the next click.
    ''' </summary>
    Private Sub RunActionSequence(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSlot08.Click
        If RemarksTextBox.Text.Trim = StringDecoder.GetString(41961876) Then
            ConfirmDeleteRecord()
        ElseIf CodeTextBox.Text.Trim = StringDecoder.GetString(41961796) Then
            ConfirmCancelOrder()
        Else
            ConfirmRemoveItem()
        End If
    End Sub

    ''' <summary>
    ''' The loop body runs once, because both answers leave the method.
    ''' </summary>
    Private Sub ConfirmDeleteRecord()
        While (True)
            Dim Answer As DialogResult

            Answer = MessageBox.Show(LookupTables.Decode(41961727), StringDecoder.GetString(41961642), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

            If Answer = System.Windows.Forms.DialogResult.Yes Then
                DeleteRecord()
                Exit Sub
            Else
                Exit Sub
            End If
        End While
    End Sub

    ''' <summary>
    ''' Connection details come from LoginForm's saved boxes at call time, so a change there applies
    ''' to the next call. The record is chosen by ZipTextBox.Text. An empty box is sent as an empty
    ''' parameter, not rejected.
    ''' </summary>
    Private Sub DeleteRecord()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = StringDecryptor.DecryptString(41961918)
        Dim secondValue As String = StringDecoder.GetString(41961796)

        connection.ConnectionString = StringDecoder2.GetString(41961794) & LoginForm.SavedServerBox.Text & LookupTables4.Decode(41961798) & LoginForm.SavedUsernameBox.Text &
            LookupTables4.Decode(41961799) & LoginForm.SavedPasswordBox.Text & LookupTables4.Decode(41961792)
        command.Connection = connection
        command.CommandText = StringDecoder3.DecodeString(41961645)
        command.Parameters.Add(LookupTables3.DecodeString(41961806), ZipTextBox.Text)
        command.Parameters.Add(StringDecoder.GetString(41961643), firstValue)
        command.Parameters.Add(StringDecoder2.GetString(41961632), secondValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables3.DecodeString(41961807) & ex.Message)
        Finally
            ' Runs whether or not Open succeeded. The State check skips Close on a connection that
            ' never opened.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Runs even after a failed command, because the catch only reports. ToggleEditMode
        ' compares CodeTextBox against this same lookup, so this line flips its labels.
        CodeTextBox.Text = LookupTables3.DecodeString(41961900)
        RemarksTextBox.Text = StringDecoder2.GetString(41961792)
    End Sub

    Private Sub ConfirmRemoveItem()
        Dim Answer As DialogResult
        Answer = MessageBox.Show(StringDecryptor2.GetString(41961715), LookupTables3.DecodeString(41962317), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = System.Windows.Forms.DialogResult.Yes Then

            RemoveItem()

        End If
    End Sub

    ''' <summary>
    ''' Same connect, execute and close pattern as DeleteRecord, with one parameter fewer.
    ''' </summary>
    Private Sub RemoveItem()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = StringDecoder3.DecodeString(41961823)

        connection.ConnectionString = LookupTables4.Decode(41961793) & LoginForm.SavedServerBox.Text & StringDecoder2.GetString(41961804) & LoginForm.SavedUsernameBox.Text &
            StringDecoder2.GetString(41961805) & LoginForm.SavedPasswordBox.Text & StringDecoder2.GetString(41961806)
        command.Connection = connection
        command.CommandText = LookupTables2.Decode(41961717)
        command.Parameters.Add(StringDecryptor2.GetString(41961483), ZipTextBox.Text)
        command.Parameters.Add(LookupTables.Decode(41961720), firstValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecoder2.GetString(41961851) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Unlike DeleteRecord, only CodeTextBox is reset here. RemarksTextBox keeps its value.
        CodeTextBox.Text = StringDecoder2.GetString(41961792)
    End Sub

    Private Sub ConfirmCancelOrder()
        Dim Answer As DialogResult

        Answer = MessageBox.Show(StringTable.Decode(41961609), StringDecryptor.DecryptString(41961631), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = System.Windows.Forms.DialogResult.Yes Then

            CancelOrder()

        End If
    End Sub

    Private Sub CancelOrder()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = StringDecoder2.GetString(41961883)

        connection.ConnectionString = LookupTables.Decode(41961733) & LoginForm.SavedServerBox.Text & StringDecoder.GetString(41961854) & LoginForm.SavedUsernameBox.Text &
            StringDecoder.GetString(41961855) & LoginForm.SavedPasswordBox.Text & StringDecoder.GetString(41961848)
        command.Connection = connection
        command.CommandText = LookupTables4.Decode(41961726)
        command.Parameters.Add(StringTable.Decode(41961732), ZipTextBox.Text)
        command.Parameters.Add(StringDecryptor2.GetString(41961724), firstValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecoder.GetString(41961795) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Sets CodeTextBox to the lookup that RunActionSequence compares RemarksTextBox against.
        CodeTextBox.Text = StringDecoder.GetString(41961876)
    End Sub

    ''' <summary>
    ''' Compares CodeTextBox exactly, without trimming, unlike the Trim used in RunActionSequence
    ''' and HandleEditAction.
    ''' </summary>
    Private Sub ToggleEditMode(ByVal sender As Object, ByVal e As System.EventArgs) Handles CodeTextBox.TextChanged
        If CodeTextBox.Text = LookupTables3.DecodeString(41961900) Then
            CountLabel.Text = LookupTables.Decode(41961721)
            ButtonSlot07.Text = LookupTables2.Decode(41961718)
        Else
            CountLabel.Text = LookupTables3.DecodeString(41961797)
            ButtonSlot07.Text = StringDecoder2.GetString(41961633)
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as ToggleEditMode, but driven by RemarksTextBox.
    ''' </summary>
    Private Sub UpdateLabels(ByVal sender As Object, ByVal e As System.EventArgs) Handles RemarksTextBox.TextChanged
        If RemarksTextBox.Text = LookupTables4.Decode(41961476) Then
            UserLabel.Text = StringDecoder3.DecodeString(41961646)
            ButtonSlot08.Text = LookupTables3.DecodeString(41962318)
        Else
            UserLabel.Text = LookupTables4.Decode(41961805)
            ButtonSlot08.Text = StringTable.Decode(41961610)
        End If
    End Sub

    ''' <summary>
    ''' The CodeTextBox test runs first. ArchiveRecord writes the lookup tested here into
    ''' RemarksTextBox, and SaveRecord passes it as its second parameter.
    ''' </summary>
    Private Sub HandleEditAction(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonSlot07.Click
        If CodeTextBox.Text.Trim = StringTable.Decode(41961975) Then
            ConfirmSaveRecord()
        ElseIf RemarksTextBox.Text.Trim = StringTable.Decode(41961797) Then
            ConfirmArchiveRecord()
        Else
            ConfirmUpdateRecord()
        End If
    End Sub

    Private Sub ConfirmSaveRecord()
        Dim Answer As DialogResult

        Answer = MessageBox.Show(StringDecryptor.DecryptString(41961624), StringTable.Decode(41961611), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = System.Windows.Forms.DialogResult.Yes Then
            SaveRecord()
        End If
    End Sub

    Private Sub SaveRecord()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = LookupTables4.Decode(41961805)
        Dim secondValue As String = StringTable.Decode(41961975)

        connection.ConnectionString = StringDecryptor2.GetString(41961829) & LoginForm.SavedServerBox.Text & LookupTables3.DecodeString(41961818) & LoginForm.SavedUsernameBox.Text &
            LookupTables3.DecodeString(41961819) & LoginForm.SavedPasswordBox.Text & LookupTables3.DecodeString(41961828)
        command.Connection = connection
        command.CommandText = LookupTables.Decode(41961722)
        command.Parameters.Add(LookupTables2.Decode(41961719), ZipTextBox.Text)
        command.Parameters.Add(StringTable.Decode(41961620), firstValue)
        command.Parameters.Add(StringDecryptor2.GetString(41961725), secondValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(LookupTables2.Decode(41961851) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Resets both boxes, which decides the branch HandleEditAction takes on the next click.
        CodeTextBox.Text = LookupTables2.Decode(41961798)
        RemarksTextBox.Text = StringDecryptor2.GetString(41961726)
    End Sub

    Private Sub ConfirmUpdateRecord()
        Dim Answer As DialogResult

        Answer = MessageBox.Show(StringDecoder3.DecodeString(41961647), LookupTables2.Decode(41961712), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = System.Windows.Forms.DialogResult.Yes Then
            UpdateRecord()
        End If
    End Sub

    Private Sub UpdateRecord()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = LookupTables.Decode(41961839)

        connection.ConnectionString = LookupTables3.DecodeString(41961792) & LoginForm.SavedServerBox.Text & StringDecryptor2.GetString(41961793) & LoginForm.SavedUsernameBox.Text &
            StringDecryptor2.GetString(41961794) & LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)
        command.Connection = connection
        command.CommandText = StringDecoder.GetString(41961652)
        command.Parameters.Add(StringDecoder3.DecodeString(41961940), ZipTextBox.Text)
        command.Parameters.Add(StringDecryptor.DecryptString(41961625), firstValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecryptor2.GetString(41961801) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        ' Only RemarksTextBox changes here, so CodeTextBox keeps deciding the first branch in
        ' HandleEditAction.
        RemarksTextBox.Text = StringDecryptor2.GetString(41961846)
    End Sub

    Private Sub ConfirmArchiveRecord()
        Dim Answer As DialogResult

        Answer = MessageBox.Show(StringDecoder2.GetString(41961634), LookupTables4.Decode(41961727), MessageBoxButtons.YesNo, MessageBoxIcon.Question)

        If Answer = System.Windows.Forms.DialogResult.Yes Then
            ArchiveRecord()
        End If
    End Sub

    Private Sub ArchiveRecord()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim firstValue As String = StringDecryptor2.GetString(41961726)

        connection.ConnectionString = StringDecryptor.DecryptString(41961795) & LoginForm.SavedServerBox.Text & StringTable.Decode(41961801) & LoginForm.SavedUsernameBox.Text &
            StringTable.Decode(41961802) & LoginForm.SavedPasswordBox.Text & StringTable.Decode(41961803)
        command.Connection = connection
        command.CommandText = LookupTables3.DecodeString(41962319)
        command.Parameters.Add(StringDecoder2.GetString(41961802), ZipTextBox.Text)
        command.Parameters.Add(StringDecoder3.DecodeString(41961640), firstValue)

        Try
            connection.Open()
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringTable.Decode(41961731) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try

        RemarksTextBox.Text = StringTable.Decode(41961975)
    End Sub

    ''' <summary>
    ''' Sets only part of the shared fields. CodeBox, DescriptionBox, EmailBox2, NoteBox2 and
    ''' PhoneBox keep their earlier values, or Nothing if no section handler has run yet.
    ''' </summary>
    Private Sub OpenOrderDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.Click
        StatusText = ZipTextBox.Text
        SharedTextBox30 = Me.QueryBox
        AddressBox2 = TextSlot06
        CountryBox = CountryTextBox
        QuantityBox = NotesTextBox
        NameBox = FirstInput
        ContextBox = SearchInput
        Dim f As New AddressLookup.MainForm
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Only StatusText is refreshed before this dialog opens. Every other shared field holds what
    ''' the last handler left.
    ''' </summary>
    Private Sub OpenCustomerDialog(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        StatusText = ZipTextBox.Text
        Dim f As New AddressLookup.CustomerDialog
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub

End Class
End Namespace
