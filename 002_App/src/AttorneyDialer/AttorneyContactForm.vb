' Shows one attorney's contact record, loaded from MySQL by the id in
' Dialer.MainForm.CurrentUserId and data-bound into the form's text boxes when the form loads.
' Three dial buttons turn the phone, cell or beeper number into a +1 number and place the call
' through the Skype COM client, then store the resulting call on MainForm. Another button
' publishes the text boxes through shared fields and opens AttorneyDetailsForm as a modal dialog.
' A further button copies the name and letters flag back to MainForm and hides this form, and the
' last one opens a mailto: link for the email box. Each dial handler refuses to call while
' MainForm.Mode is "OFF".
Imports MySql.Data.MySqlClient
Imports SKYPE4COMLib


Namespace AttorneyDialer
Friend NotInheritable Class AttorneyContactForm

    ''' <summary>
    ''' These hold references to this form's live text boxes and are filled by Button23_Click just
    ''' before AttorneyDetailsForm opens. They stay Nothing until then, and because they are shared
    ''' they point at whichever instance last set them.
    ''' </summary>
    Public Shared SavedName As TextBox
    Public Shared SavedAddress As TextBox
    Public Shared SavedAddress2 As TextBox
    Public Shared SavedCity As TextBox
    Public Shared SavedState As TextBox
    Public Shared SavedZip As TextBox
    Public Shared SavedPhone As TextBox
    Public Shared SavedEmail As TextBox
    Public Shared SavedBeeper As TextBox
    Public Shared SavedCell As TextBox
    Public Shared SavedFax As TextBox
    Public Shared SavedLetters As TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub frmDoctor_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dbConnection As New MySqlConnection()
        Dim dbCommand As New MySqlCommand
        Dim DataAdapter As New MySqlDataAdapter()
        Dim MyDataTable As New DataTable()

        ' The password is wrapped in double quotes with any embedded quote doubled, so a password
        ' containing ; or " stays one value; for example a"b becomes "a""b". The database name
        ' comes from the login form's username box.
        dbConnection.ConnectionString = "data source=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                          "database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                          "userid=COLLECTION MAX" & ";" & _
                                          "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        Dim mysql As String = "SELECT * FROM tblattorneys " & _
                        "WHERE ATTORNEYID = @ATTORNEYID"

        dbConnection.ConnectionString() = "data source=" & Dialer.LoginForm.SavedServerBox.Text & ";" & _
                                         "database=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & _
                                         "userid=COLLECTION MAX" & ";" & _
                                         "password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";"

        ' If either handler runs, the sub exits before any bindings are added. Finally still
        ' closes the connection, because Exit Sub inside a Try runs the Finally block.
        Try
            dbConnection.Open()

            Try

                dbCommand.Connection = dbConnection
                dbCommand.CommandText = mysql
                ' The id is passed as a parameter rather than spliced into the SQL text, and it is
                ' converted to a string first.
                dbCommand.Parameters.AddWithValue("@ATTORNEYID", Dialer.MainForm.CurrentUserId.ToString())

                'Load data into dataset
                DataAdapter.SelectCommand = dbCommand
                DataAdapter.Fill(MyDataTable)
            Catch myerror As MySqlException
                MsgBox("Error in inserting record: " & myerror.Message)
                Exit Sub
            End Try

        Catch theError As MySqlException
            MessageBox.Show("Error: " + theError.Message)
            Exit Sub
        Finally
            If dbConnection.State <> ConnectionState.Closed Then
                dbConnection.Close()
            End If
        End Try


        ' Each binding needs its column name to be present in the SELECT * result, or adding it
        ' throws. Binding LettersBox can raise its TextChanged handler, which sets the letters
        ' label.
        NameBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYNAME"))
        AddressBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYADDRESS"))
        Address2Box.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYADDRESS2"))
        CityBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYCITY"))
        StateBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYSTATE"))
        ZipBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYZIP"))
        PhoneBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYPHONENUMBER"))
        EmailBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYEMAILADDRESS"))
        BeeperBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYBEEPERNUMBER"))
        CellBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYCELLPHONE"))
        FaxBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYFAXNUMBER"))
        LettersBox.DataBindings.Add(New Binding("Text", MyDataTable, "ATTORNEYLETTERSBOX"))

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SkypeButton.Click

        ' Mode "OFF" marks record review mode, in which no call may be placed. The same check
        ' repeats in every dial handler.
        If Dialer.MainForm.Mode = "OFF" Then
            MessageBox.Show("Cannot dial out while in record review mode.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Trim makes a blank or spaces-only number count as empty.
        If CellBox.Text.Trim = "" Then
            MessageBox.Show("No Cell Phone Number to Dial.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A new SkypeClass is created on each click. The call is attempted only if the API can
        ' attach and the Skype client reports that it is running.
        Dim skypeClient As New SkypeClass
        With skypeClient
            If .AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
                MessageBox.Show("Copy the following file as Skype4Com.dll into the Winsys folder")
                Exit Sub
            End If

            If Not skypeClient.Client.IsRunning Then
                MessageBox.Show("Skype is not running.  Please start Skype.")
                Exit Sub
            End If

            .SilentMode = True

            Dim strTemp As String
            ' The parentheses, spaces and dashes a US-style number usually carries are stripped
            ' before +1 is prefixed: (555) 123-4567 becomes 5551234567 and then +15551234567.
            strTemp = CellBox.Text.Replace("(", "").Replace(")", "").Replace(" ", "").Replace("-", "")
            strTemp = "+1" & strTemp

            Try
                Dim call1 As [Call] = .PlaceCall(strTemp, "", "", "")
                ' MainForm keeps the id and object of the last placed call. If PlaceCall throws,
                ' neither is assigned and the error is shown instead.
                Dialer.MainForm.CallId = call1.Id
                Dialer.MainForm.ActiveCall = call1
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message & vbCrLf _
                                & "Error Location: " & ex.Source)

            End Try
        End With
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClearButton.Click

        If Dialer.MainForm.Mode = "OFF" Then
            MessageBox.Show("Cannot dial out while in record review mode.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If Me.BeeperBox.Text.Trim = "" Then
            MessageBox.Show("No Beeper Number to Dial.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If


        Dim skypeClient As New SkypeClass
        With skypeClient
            If .AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
                MessageBox.Show("Copy the following file as Skype4Com.dll into the Winsys folder")
                Exit Sub
            End If

            If Not skypeClient.Client.IsRunning Then
                MessageBox.Show("Skype is not running.  Please start Skype.")
                Exit Sub
            End If

            .SilentMode = True

            Dim strTemp As String
            ' Only dashes are removed here, so 555-123-4567 becomes +15551234567, while any spaces
            ' or parentheses stay in the dialed string.
            strTemp = BeeperBox.Text.Replace("-", "")
            strTemp = "+1" & strTemp

            Try
                Dim call1 As [Call] = .PlaceCall(strTemp, "", "", "")
                Dialer.MainForm.CallId = call1.Id
                Dialer.MainForm.ActiveCall = call1
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message & vbCrLf _
                                & "Error Location: " & ex.Source)

            End Try
        End With
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallButton.Click

        If Dialer.MainForm.Mode = "OFF" Then
            MessageBox.Show("Cannot dial out while in record review mode.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        If PhoneBox.Text.Trim = "" Then
            MessageBox.Show("No Phone Number to Dial.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        Dim skypeClient As New SkypeClass

        With skypeClient
            If .AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
                MessageBox.Show("Copy the following file as Skype4Com.dll into the Winsys folder")
                Exit Sub
            End If

            If Not skypeClient.Client.IsRunning Then
                MessageBox.Show("Skype is not running.  Please start Skype.")
                Exit Sub
            End If

            .SilentMode = True

            Dim strTemp As String 'Skype phone string
            ' As with the beeper number, only dashes are stripped before +1 is prefixed.
            strTemp = PhoneBox.Text.Replace("-", "")
            strTemp = "+1" & strTemp

            Try
                Dim call1 As [Call] = .PlaceCall(strTemp, "", "", "")
                Dialer.MainForm.CallId = call1.Id
                Dialer.MainForm.ActiveCall = call1
            Catch ex As Exception
                MessageBox.Show("Error: " & ex.Message & vbCrLf _
                                & "Error Location: " & ex.Source)

            End Try
        End With
    End Sub

    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenEditorButton.Click
        ' These assignments copy references to the text boxes, not their text, so any code reading
        ' the shared fields sees and changes the very controls shown here. They are set before
        ' ShowDialog, which blocks until that dialog closes.
        SavedName = NameBox
        SavedAddress = AddressBox
        SavedAddress2 = Address2Box
        SavedCity = CityBox
        SavedState = StateBox
        SavedZip = ZipBox
        SavedPhone = PhoneBox
        SavedEmail = EmailBox
        SavedBeeper = BeeperBox
        SavedCell = CellBox
        SavedFax = FaxBox
        SavedLetters = LettersBox

        Dim frmdcp As New CodeEntry.AttorneyDetailsForm
        frmdcp.ShowInTaskbar = False
        frmdcp.ShowDialog()

    End Sub

    Private Sub ATTORNEYLETTERSBOX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LettersBox.TextChanged

        ' The comparison is exact and case-sensitive: only the text ON shows the red LETTERS OUT
        ' label, and anything else, including on or an empty value, clears it.
        If LettersBox.Text = "ON" Then
            LettersLabel.BackColor = Color.Red
            LettersLabel.Text = "LETTERS OUT"
        Else
            LettersLabel.BackColor = Color.Transparent
            LettersLabel.Text = ""
        End If

    End Sub

    Private Sub ImageButton1_Click() Handles CallImageButton.Click
        Dialer.MainForm.SharedTextBox47.Text = NameBox.Text
        Dialer.MainForm.SharedTextBox56.Text = LettersBox.Text
        ' Hide keeps this instance and its bindings alive rather than disposing it, so the form
        ' can be shown again with the same data.
        Dialer.MainForm.CountLabel2.Text = ""

        Me.Hide()
    End Sub

    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EditButton.Click
        Dim toAddress As String
        Dim mailTarget As String

        ' Only an exactly empty box is rejected; otherwise the address is used as typed.
        If EmailBox.Text = "" Then
            MessageBox.Show("No Email Valid to Send.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        Else
            mailTarget = ""
            toAddress = EmailBox.Text
            Dim subject As String = "Subject"
            Dim body As String = "Body"
        End If

        mailTarget = "mailto:" & toAddress
        ' Process.Start hands the mailto: URI to the shell, which opens the default mail handler
        ' with a new message to that address.
        System.Diagnostics.Process.Start(mailTarget)
    End Sub
End Class
End Namespace
