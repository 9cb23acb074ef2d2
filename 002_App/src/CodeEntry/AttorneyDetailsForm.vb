' Edits one attorney record in a modal form. On load, fields are copied in from
' AttorneyContactForm's Saved boxes, and after a save they are copied back there. The phone, cell,
' beeper and fax buttons each publish this form's box through a shared field before opening their
' dialog, so that dialog can write into it. Saving may first check required fields, then inserts a
' single ATTORNEY row over a new MySQL connection built from the login form's saved credentials,
' and finally hides the form. SavedLetters holds "Y" when SameAddressCheckBox is checked and an
' empty string when it is not.
Imports MySql.Data.MySqlClient
Imports Dialer
Imports AttorneyDialer

Namespace CodeEntry
Friend NotInheritable Class AttorneyDetailsForm
    ''' <summary>
    ''' These are shared so that forms opened from the buttons can reach this form's boxes without
    ''' holding a reference to this instance. Each is assigned just before its dialog opens. If
    ''' several instances are open, the field points at the box on whichever one last had its button
    ''' clicked.
    ''' </summary>
    Public Shared PhoneEditorTextBox As System.Windows.Forms.TextBox
    Public Shared CellEditorTextBox As System.Windows.Forms.TextBox
    Public Shared BeeperEditorTextBox As System.Windows.Forms.TextBox
    Public Shared FaxEditorTextBox As System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Private Sub Form_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        NameTextBox.Text = AttorneyContactForm.SavedName.Text
        AddressTextBox.Text = AttorneyContactForm.SavedAddress.Text
        Address2TextBox.Text = AttorneyContactForm.SavedAddress2.Text
        CityTextBox.Text = AttorneyContactForm.SavedCity.Text
        StateTextBox.Text = AttorneyContactForm.SavedState.Text
        ZipTextBox.Text = AttorneyContactForm.SavedZip.Text
        PhoneTextBox.Text = AttorneyContactForm.SavedPhone.Text
        EmailTextBox.Text = AttorneyContactForm.SavedEmail.Text
        BeeperTextBox.Text = AttorneyContactForm.SavedBeeper.Text
        CellPhoneTextBox.Text = AttorneyContactForm.SavedCell.Text
        FaxTextBox.Text = AttorneyContactForm.SavedFax.Text

        ' Only an exact "Y" checks the box. An empty value, "y" or anything else leaves it
        ' unchecked, which matches the "Y" or empty string written on save.
        If AttorneyContactForm.SavedLetters.Text = "Y" Then
            SameAddressCheckBox.Checked = True
        Else
            SameAddressCheckBox.Checked = False
        End If
    End Sub

    Private Sub PhoneButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles PhoneButton.Click
        PhoneEditorTextBox = PhoneTextBox
        ' DateEntryForm fills AttorneyInfoForm.SelectedCellBox: pointed here, the number lands in
        ' this form's phone box.
        AttorneyInfoForm.SelectedCellBox = PhoneTextBox
        ' ShowDialog blocks until the dialog closes, so the shared box references stay pointed at
        ' this form for the whole edit.
        Dim ACCOUNT As New DateEntryForm
        ACCOUNT.ShowInTaskbar = False
        ACCOUNT.ShowDialog()

    End Sub

    Private Sub CellButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles CellButton.Click

        CellEditorTextBox = CellPhoneTextBox

        Dim ACCOUNT As New AttorneyDialer.CodeEntryForm
        ACCOUNT.ShowInTaskbar = False

        ACCOUNT.ShowDialog()
    End Sub

    Private Sub BeeperButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles BeeperButton.Click

        BeeperEditorTextBox = BeeperTextBox

        Dim ACCOUNT As New CardDetailsForm
        ACCOUNT.ShowInTaskbar = False

        ACCOUNT.ShowDialog()
    End Sub

    Private Sub FaxButton_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles FaxButton.Click

        FaxEditorTextBox = FaxTextBox

        Dim ACCOUNT As New CardDetailsForm2
        ACCOUNT.ShowInTaskbar = False
        ACCOUNT.ShowDialog()
    End Sub

    Private Sub ANUMUPDATE(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ZipTextBox.TextChanged

    End Sub

    ''' <summary>
    ''' Hides the form rather than disposing it, so the instance and its typed values survive, and
    ''' nothing is written back to AttorneyContactForm.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click

        ' Required fields are checked only when SameAddressCheckBox is checked; otherwise blank
        ' fields go straight to the insert. The checks run in field order and stop at the first
        ' blank field, focusing it.
        If SameAddressCheckBox.Checked Then
            ' Only an exact empty string fails this check, so a field holding only spaces passes.
            If NameTextBox.Text = "" Then
                MessageBox.Show("Attorney Name Can Not Be Blank, Try Again", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                NameTextBox.Focus()
                Exit Sub
            End If
            If AddressTextBox.Text = "" Then
                MessageBox.Show("Attorney Address Can Not Be Blank, Try Again", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                AddressTextBox.Focus()
                Exit Sub
            End If
            If CityTextBox.Text = "" Then
                MessageBox.Show("Attorney City Can Not Be Blank, Try Again", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                CityTextBox.Focus()
                Exit Sub
            End If
            If StateTextBox.Text = "" Then
                MessageBox.Show("Attorney State Can Not Be Blank, Try Again", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                StateTextBox.Focus()
                Exit Sub
            End If
            If ZipTextBox.Text = "" Then
                MessageBox.Show("Attorney Zip Can Not Be Blank, Try Again", "ERROR", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                ZipTextBox.Focus()
                Exit Sub
            End If

        End If

        Dim conn As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adaptor As New MySqlDataAdapter

        Dim LETTERS As String

        If SameAddressCheckBox.Checked Then
            LETTERS = "Y"
        Else
            LETTERS = ""
        End If

        ' The password is wrapped in double quotes with any embedded quote doubled, so a password
        ' containing ; or " cannot end the value early. For example, ab"c becomes "ab""c". With
        ' pooling off, each save opens and closes its own physical connection.
        conn.ConnectionString = _
            "server=" & LoginForm.SavedServerBox.Text & _
            ";user id=" & LoginForm.SavedUsernameBox.Text & _
            ";password=" & """" & LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & _
            ";database=COLLECTIONSMAXMYSQL;pooling=false;Convert Zero Datetime=True"

        command.Connection = conn
        ' There is no column list, so the thirteen values must follow the ATTORNEY table's column
        ' order exactly. A change to the table's columns makes this insert fail.
        command.CommandText = "INSERT into ATTORNEY " & _
                    "VALUES (@ATTORNEYID, @ATTORNEYNAME, @ATTORNEYADDRESS, @ATTORNEYADDRESS2, @ATTORNEYCITY, " & _
                    "@ATTORNEYSTATE, @ATTORNEYZIP, @ATTORNEYPHONENUMBER, @ATTORNEYEMAILADDRESS, " & _
                    "@ATTORNEYBEEPERNUMBER, @ATTORNEYCELLPHONE, @ATTORNEYFAXNUMBER, @ATTORNEYLETTERS)"

        ' Parameters bind the typed text as values, so quotes in a name or address are not parsed
        ' as SQL.
        command.Parameters.Add("@ATTORNEYID", MainForm.StatusText.ToString())
        command.Parameters.Add("@ATTORNEYNAME", NameTextBox.Text)
        command.Parameters.Add("@ATTORNEYADDRESS", AddressTextBox.Text)
        command.Parameters.Add("@ATTORNEYADDRESS2", Address2TextBox.Text)
        command.Parameters.Add("@ATTORNEYCITY", CityTextBox.Text)
        command.Parameters.Add("@ATTORNEYSTATE", StateTextBox.Text)
        command.Parameters.Add("@ATTORNEYZIP", ZipTextBox.Text)
        command.Parameters.Add("@ATTORNEYPHONENUMBER", PhoneTextBox.Text)
        command.Parameters.Add("@ATTORNEYEMAILADDRESS", EmailTextBox.Text)
        command.Parameters.Add("@ATTORNEYBEEPERNUMBER", BeeperTextBox.Text)
        command.Parameters.Add("@ATTORNEYCELLPHONE", CellPhoneTextBox.Text)
        command.Parameters.Add("@ATTORNEYFAXNUMBER", FaxTextBox.Text)
        command.Parameters.Add("@ATTORNEYLETTERS", LETTERS)

        ' A MySqlException is reported and not rethrown, while other exception types leave this
        ' handler. The state check skips Close when Open failed and left the connection closed.
        Try
            conn.Open()
            command.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error Connecting to Database: " & myerror.Message)
        Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        ' This runs after the Try block whatever its outcome, so AttorneyContactForm shows the
        ' entered values even when the insert reported an error.
        AttorneyContactForm.SavedName.Text = NameTextBox.Text
        AttorneyContactForm.SavedAddress.Text = AddressTextBox.Text
        AttorneyContactForm.SavedAddress2.Text = Address2TextBox.Text
        AttorneyContactForm.SavedCity.Text = CityTextBox.Text
        AttorneyContactForm.SavedState.Text = StateTextBox.Text
        AttorneyContactForm.SavedZip.Text = ZipTextBox.Text
        AttorneyContactForm.SavedPhone.Text = PhoneTextBox.Text
        AttorneyContactForm.SavedEmail.Text = EmailTextBox.Text
        AttorneyContactForm.SavedBeeper.Text = BeeperTextBox.Text
        AttorneyContactForm.SavedCell.Text = CellPhoneTextBox.Text
        AttorneyContactForm.SavedFax.Text = FaxTextBox.Text
        AttorneyContactForm.SavedLetters.Text = LETTERS

        Me.Hide()

    End Sub
End Class
End Namespace
