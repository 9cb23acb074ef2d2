' Loads one row of docket, court and attorney data from the collectionsmax database into this
' form's text boxes and lets the user dial the attorney's numbers through a running Skype client.
' The load handler fills a DataTable keyed by the main form's status text and binds each box to
' one column of it. Each dial handler checks the dialer's mode and its own target box, attaches to
' Skype, builds a dial string and records the resulting call on the main form. Opening the info
' dialog first publishes the boxes through shared fields, and submitting copies five values back
' to the main form and hides this form.
Imports MySql.Data.MySqlClient
Imports SKYPE4COMLib
Imports App.Text

Namespace CodeEntry
Friend Class AttorneyLetterForm

    ''' <summary>
    ''' These shared fields hold references to this form's live boxes, not copies of their text.
    ''' They stay Nothing until the info button is first clicked, and the dialog then reads whatever
    ''' the boxes hold at that moment.
    ''' </summary>
    Public Shared SharedAttorneyName As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyAddress As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyAddress2 As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyCity As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyState As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyZip As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyPhone As System.Windows.Forms.TextBox
    Public Shared SharedAttorneyEmail As System.Windows.Forms.TextBox
    Public Shared SharedBeeper As System.Windows.Forms.TextBox
    Public Shared SharedCell As System.Windows.Forms.TextBox
    Public Shared SharedFax As System.Windows.Forms.TextBox
    Public Shared SharedLetters As System.Windows.Forms.TextBox
    Public Shared SharedDocket As System.Windows.Forms.TextBox
    Public Shared SharedDateFiled As System.Windows.Forms.TextBox
    Public Shared SharedCourtFiled As System.Windows.Forms.TextBox
    Public Shared SharedCourtAddress As System.Windows.Forms.TextBox
    Public Shared SharedCourtCity As System.Windows.Forms.TextBox
    Public Shared SharedCourtState As System.Windows.Forms.TextBox
    Public Shared SharedCourtPhone As System.Windows.Forms.TextBox
    Public Shared SharedBankruptcyType As System.Windows.Forms.TextBox
    Public Shared SharedVerificationStatus As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Queries by id into a fresh DataTable, then binds every box to one column so each shows the
    ''' table's current row.
    ''' </summary>
    Private Sub DataEntry_Main_4110_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        'Connects and retrieve vars
        '---------------------------------
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter
        Dim MysqlDataTable As DataTable
        Dim SelectSQL As String
        'Connect
        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter
        MysqlDataTable = New DataTable
        ' The password is wrapped in double quotes with each embedded quote doubled, so a password
        ' containing ; or = stays one value. For example, ab"c is sent as "ab""c".
        MyConnection.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text & ";user id=" & Dialer.LoginForm.SavedUsernameBox.Text & ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";database=collectionsmax"
        'Grab
        SelectSQL = "SELECT * FROM 41101docketnumberinfo WHERE id = "
        SelectSQL = SelectSQL & "@id" & ";"
        ' The id is sent as a command parameter rather than pasted into the SQL text, so the main
        ' form's value is treated as data.
        MyCommand.Parameters.AddWithValue("@id", Dialer.MainForm.StatusText.ToString)
        MyConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";user id=" + Dialer.LoginForm.SavedUsernameBox.Text + ";password=" + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=collectionsmax"
        ' The outer Try catches failures to open the connection and the inner one catches query
        ' failures. Both exit before any binding, so the boxes stay empty on error. Finally closes
        ' the connection on every path, including those exits.
        Try
            MyConnection.Open()
            Try
                MyCommand.Connection = MyConnection
                MyCommand.CommandText = SelectSQL
                MyDataAdapter.SelectCommand = MyCommand
                MyDataAdapter.Fill(MysqlDataTable)
            Catch myerror As MySqlException
                MsgBox("Error Getting Data!!!  " & myerror.Message)
                Exit Sub
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)
            Exit Sub
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try

        'Populate the Fields
        '-------------------
        AttorneyNameBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYNAME"))
        ' When no row matches the id, the table still has its columns but no rows, so every bound
        ' box stays blank. A column name absent from the result makes the Add call throw.
        AttorneyAddressBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYADDRESS"))
        AttorneyAddress2Box.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYADDRESS2BOX"))
        AttorneyCityBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYCITY"))
        AttorneyStateBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYSTATE"))
        AttorneyZipBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYZIP"))
        AttorneyLettersBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYLETTERSBOX"))
        AttorneyPhoneBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYPHONENUMBER"))
        AttorneyEmailBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYEMAILADDRESS"))
        ContactBeeperBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYBEEPERNUMBER"))
        AttorneyCellBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYCELLPHONE"))
        AttorneyFaxBox.DataBindings.Add(New Binding("text", MysqlDataTable, "ATTORNEYFAXNUMBER"))
        DocketNumberBox.DataBindings.Add(New Binding("text", MysqlDataTable, "DOCKETNUMBER"))
        DateFiledBox.DataBindings.Add(New Binding("text", MysqlDataTable, "DATEFILED"))
        CourtFiledBox.DataBindings.Add(New Binding("text", MysqlDataTable, "COURTFILED"))
        CourtAddressBox.DataBindings.Add(New Binding("text", MysqlDataTable, "COURTADDRESS"))
        CourtCityBox.DataBindings.Add(New Binding("text", MysqlDataTable, "COURTCITY"))
        CourtStateBox.DataBindings.Add(New Binding("text", MysqlDataTable, "COURTSTATE"))
        CourtPhoneBox.DataBindings.Add(New Binding("text", MysqlDataTable, "COURTPHONE"))
        BankruptcyTypeBox.DataBindings.Add(New Binding("text", MysqlDataTable, "BANKRUPTCYTYPE"))
        VerificationStatusBox.DataBindings.Add(New Binding("text", MysqlDataTable, "VERIFICATIONSTATUS"))

    End Sub
    ''' <summary>
    ''' Publishes every box through the shared fields, then opens the info form modally. The
    ''' assignments must come first because the dialog is created afterwards and reads them.
    ''' </summary>
    Private Sub CallAttorneyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallAttorneyButton.Click

        'Posting
        '-------
        SharedAttorneyName = AttorneyNameBox
        SharedAttorneyAddress = AttorneyAddressBox
        SharedAttorneyAddress2 = AttorneyAddress2Box
        SharedAttorneyCity = AttorneyCityBox
        SharedAttorneyState = AttorneyStateBox
        SharedAttorneyZip = AttorneyZipBox
        SharedAttorneyPhone = AttorneyPhoneBox
        SharedAttorneyEmail = AttorneyEmailBox
        SharedBeeper = ContactBeeperBox
        SharedCell = AttorneyCellBox
        SharedFax = AttorneyFaxBox
        SharedLetters = AttorneyLettersBox
        SharedDocket = DocketNumberBox
        SharedDateFiled = DateFiledBox
        SharedCourtFiled = CourtFiledBox
        SharedCourtAddress = CourtAddressBox
        SharedCourtCity = CourtCityBox
        SharedCourtState = CourtStateBox
        SharedCourtPhone = CourtPhoneBox
        SharedBankruptcyType = BankruptcyTypeBox
        SharedVerificationStatus = VerificationStatusBox

        Dim frm As New AttorneyInfoForm
        frm.ShowInTaskbar = False
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Dials the number in the attorney phone box. It stops with a message if the dialer's mode is
    ''' empty or the box is blank after trimming.
    ''' </summary>
    Private Sub BrowseButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BrowseButton.Click

        'Make Call
        '---------
        If Dialer.MainForm.Mode = "" Then MessageBox.Show("No Number 1", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        If AttorneyPhoneBox.Text.Trim = "" Then MessageBox.Show("No Number 2", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        Dim skypeClient As SKYPE4COMLib.Skype = New SKYPE4COMLib.SkypeClass
        Dim skypeJutsu As SKYPE4COMLib.ISkype

        skypeJutsu = skypeClient
        ' The attachment status is checked before anything else, because the Client and PlaceCall
        ' calls below need a working API link.
        If skypeJutsu.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype API Cannot Connect To Skype - Please check settings")
            Exit Sub
        End If
        If (Not skypeClient.Client.IsRunning) Then
            MessageBox.Show("Skype Client Is Not Running")
            Exit Sub
        End If
        ' Silent mode is set on the Skype object before the call is placed.
        skypeClient.SilentMode = True
        Dim PhoneNumber As String
        Dim Call2 As SKYPE4COMLib.[Call]

        ' Only dashes are removed before +1 is prepended. For example, 555-123-4567 becomes
        ' +15551234567, while spaces or parentheses pass through unchanged.
        PhoneNumber = AttorneyPhoneBox.Text.Replace("-", "")
        PhoneNumber = "+1" + PhoneNumber

        Try
            ' PlaceCall receives four targets: the phone number, the same decoded value in the
            ' second and fourth slots, and an empty third slot. Any exception, including one from
            ' Skype, is shown to the user rather than rethrown.
            Call2 = skypeClient.PlaceCall(PhoneNumber, LookupTables2.Decode(41961798), "", LookupTables2.Decode(41961798))
            ' The call's id and object are stored on the main form so later code there can track
            ' the active call.
            Dialer.MainForm.CallId = Call2.Id
            Dialer.MainForm.ActiveCall = Call2
        Catch ex As Exception
            MessageBox.Show("Phone Dial Error - Skype Might Not Be Running " + ex.Message + "  ||  " + ex.Source)
        End Try

    End Sub

    ''' <summary>
    ''' Follows the same steps as the phone handler, but the guard and the dial string both use the
    ''' attorney cell box.
    ''' </summary>
    Private Sub CallCourtButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CallCourtButton.Click

        'Make Call
        '---------
        If Dialer.MainForm.Mode = "" Then MessageBox.Show("No Number 1", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        If AttorneyCellBox.Text.Trim = "" Then MessageBox.Show("No Number 2", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        Dim skypeClient As SKYPE4COMLib.Skype = New SKYPE4COMLib.SkypeClass
        Dim skypeJutsu As SKYPE4COMLib.ISkype

        skypeJutsu = skypeClient
        If skypeJutsu.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype API Cannot Connect To Skype - Please check settings")
            Exit Sub
        End If
        If (Not skypeClient.Client.IsRunning) Then
            MessageBox.Show("Skype Client Is Not Running")
            Exit Sub
        End If
        skypeClient.SilentMode = True
        Dim PhoneNumber As String
        Dim Call2 As SKYPE4COMLib.[Call]

        ' The cell text is normalised the same way, so 555-987-6543 becomes +15559876543.
        PhoneNumber = AttorneyCellBox.Text.Replace("-", "")
        PhoneNumber = "+1" + PhoneNumber

        Try
            Call2 = skypeClient.PlaceCall(PhoneNumber, LookupTables3.DecodeString(41961797), "", LookupTables3.DecodeString(41961797))
            Dialer.MainForm.CallId = Call2.Id
            Dialer.MainForm.ActiveCall = Call2
        Catch ex As Exception
            MessageBox.Show("Phone Dial Error - Skype Might Not Be Running " + ex.Message + "  ||  " + ex.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Dials the value in the beeper box after the same mode and blank-text checks.
    ''' </summary>
    Private Sub ContactLookupButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContactLookupButton.Click

        'Make Call
        '---------
        If Dialer.MainForm.Mode = "" Then MessageBox.Show("No Number 1", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        If ContactBeeperBox.Text.Trim = "" Then MessageBox.Show("No Number 2", "Harbor Point Recovery", MessageBoxButtons.OK, MessageBoxIcon.Error) : Exit Sub
        Dim skypeClient As SKYPE4COMLib.Skype = New SKYPE4COMLib.SkypeClass
        Dim skypeJutsu As SKYPE4COMLib.ISkype

        skypeJutsu = skypeClient
        If skypeJutsu.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype API Cannot Connect To Skype - Please check settings")
            Exit Sub
        End If
        If (Not skypeClient.Client.IsRunning) Then
            MessageBox.Show("Skype Client Is Not Running")
            Exit Sub
        End If
        skypeClient.SilentMode = True
        Dim PhoneNumber As String
        Dim Call2 As SKYPE4COMLib.[Call]

        ' Every @ is removed and aol is prepended. For example, a@b becomes aolab.
        PhoneNumber = ContactBeeperBox.Text.Replace("@", "")
        PhoneNumber = "aol" + PhoneNumber

        Try
            ' Uses the same four-target PlaceCall pattern, with a different decoded value in the
            ' second and fourth slots.
            Call2 = skypeClient.PlaceCall(PhoneNumber, LookupTables4.Decode(41961805), "", LookupTables4.Decode(41961805))
            Dialer.MainForm.CallId = Call2.Id
            Dialer.MainForm.ActiveCall = Call2
        Catch ex As Exception
            MessageBox.Show("Phone Dial Error - Skype Might Not Be Running " + ex.Message + "  ||  " + ex.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Also fires when the data binding first sets the letters box, so the warning appears as soon
    ''' as the form loads.
    ''' </summary>
    Private Sub AttorneyLettersBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AttorneyLettersBox.TextChanged

        ' The comparison is exact and case-sensitive. Any other text, including the same words
        ' with extra spaces, clears the label.
        If AttorneyLettersBox.Text = "DO NOT CONTACT CLIENT DIRECTLY!!!" Then
            FaxLabel.BackColor = Color.Red
            FaxLabel.Text = "STOP! DO NOT CONTACT CLIENT!!"
        Else
            FaxLabel.BackColor = Color.Transparent
            FaxLabel.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Copies docket, date filed, court, bankruptcy type and verification status into the main
    ''' form's shared boxes and sets its context box to Y.
    ''' </summary>
    Private Sub SubmitButton_Click() Handles SubmitButton.Click

        'Globals
        Dialer.MainForm.SharedTextBox57.Text = DocketNumberBox.Text
        Dialer.MainForm.SharedTextBox58.Text = DateFiledBox.Text
        Dialer.MainForm.SharedTextBox59.Text = CourtFiledBox.Text
        Dialer.MainForm.SharedTextBox60.Text = BankruptcyTypeBox.Text
        Dialer.MainForm.SharedTextBox61.Text = VerificationStatusBox.Text
        Dialer.MainForm.ContextBox.Text = "Y"

        'EXIT
        Me.Hide()
    End Sub
End Class
End Namespace
