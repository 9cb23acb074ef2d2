' Edits employment details for a primary and a spouse: on load the text boxes and the
' employed-status combo are filled from EmploymentForm's fields, and the save handler writes them
' to the primaryinfo row in MySQL. After the update attempt, the same values are copied back into
' EmploymentForm and into several MainForm fields, and the form hides. The two lookup handlers
' publish this form's phone text boxes through shared fields before opening a modal dialog.
' Connection details come from Dialer.LoginForm at save time, so the login values must already be
' filled in.
Imports MySql.Data.MySqlClient

Namespace CodeEntry2
Friend NotInheritable Class IntakeForm

    ''' <summary>
    ''' Shared, so other code can reach the current instance's phone boxes without holding a
    ''' reference to this form; they stay Nothing until a lookup button is clicked.
    ''' </summary>
    Public Shared _selectedWorkPhone As System.Windows.Forms.TextBox
    Public Shared _selectedSpouseWorkPhone As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Runs on each first show and overwrites whatever the boxes held with EmploymentForm's current
    ''' text, so edits made there are picked up here.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        OccupationBox.Text = EmploymentForm.EmployerOccupation.Text
        EmployerNameBox.Text = EmploymentForm.EmployerName.Text
        EmployerAddressBox.Text = EmploymentForm.EmployerAddress.Text
        EmployerCityBox.Text = EmploymentForm.EmployerCity.Text
        EmployerStateBox.Text = EmploymentForm.EmployerState.Text
        EmployerZipBox.Text = EmploymentForm.EmployerZip.Text
        SpouseNameBox.Text = EmploymentForm.SpouseName.Text
        SpouseOccupationBox.Text = EmploymentForm.SpouseOccupation.Text
        SpouseEmployerBox.Text = EmploymentForm.SpouseEmployer.Text
        SpouseEmployerAddressBox.Text = EmploymentForm.SpouseAddress.Text
        SpouseEmployerCityBox.Text = EmploymentForm.SpouseCity.Text
        SpouseEmployerStateBox.Text = EmploymentForm.SpouseState.Text
        SpouseEmployerZipBox.Text = EmploymentForm.SpouseZip.Text
        WorkPhoneBox.Text = EmploymentForm.WorkPhone.Text
        SpouseWorkPhoneBox.Text = EmploymentForm.SpousePhone.Text
        ' Status text maps to a combo index: "YES" gives 0, "NO" gives 1, "DISABLED" gives 3, and
        ' any other text, including an empty string, falls to 2. The combo therefore needs at
        ' least four items, or setting index 3 throws.
        If EmploymentForm.CurrentEmployerStatus.Text = "YES" Then
            Me.EmployedComboBox.SelectedIndex = 0

        ElseIf EmploymentForm.CurrentEmployerStatus.Text = "NO" Then
            Me.EmployedComboBox.SelectedIndex = 1
        ElseIf EmploymentForm.CurrentEmployerStatus.Text = "DISABLED" Then
            Me.EmployedComboBox.SelectedIndex = 3
        Else
            Me.EmployedComboBox.SelectedIndex = 2
        End If
    End Sub

    ''' <summary>
    ''' Assigns the shared phone-box references first so they are in place while the modal
    ''' CodeEntryForm2 is open; ShowDialog blocks until that dialog closes.
    ''' </summary>
    Private Sub Button4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpouseLookupButton.Click

        _selectedWorkPhone = WorkPhoneBox
        _selectedSpouseWorkPhone = SpouseWorkPhoneBox
        Dim df As New CodeEntryForm2
        df.ShowInTaskbar = False
        df.ShowDialog()

    End Sub


    ''' <summary>
    ''' Same steps as the spouse lookup, but the modal dialog opened is a CardEntryForm.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmployerLookupButton.Click

        _selectedWorkPhone = WorkPhoneBox
        _selectedSpouseWorkPhone = SpouseWorkPhoneBox
        Dim df As New CardEntryForm
        df.ShowInTaskbar = False
        df.ShowDialog()

    End Sub

    Private Sub ImageButton2_Click_1() Handles LookupSpouseButton.Click
        '-----------------------THIS SUB CODE HANDLES THE CLOSING OF THE FORM WHEN CANCEL IS
        '-----------------------CLICKED BY USER
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Opens a new connection per save, updates the row keyed by X100 with the sixteen field
    ''' values, then copies everything back to the other forms whatever the outcome of the update.
    ''' </summary>
    Private Sub ImageButton1_Click_1() Handles LookupEmployerButton.Click

        Dim conn As New MySqlConnection
        Dim comm As New MySqlCommand
        Dim da As New MySqlDataAdapter

        ' The password is wrapped in double quotes, and each embedded double quote is doubled, so
        ' a semicolon or quote inside it stays part of the value instead of ending the
        ' connection-string entry.
        conn.ConnectionString = "server = " + Dialer.LoginForm.SavedServerBox.Text + ";" + "User Id = " + Dialer.LoginForm.SavedUsernameBox.Text + ";" + _
                                "password = " + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" + "database = mortgagedb"

        comm.Connection = conn
        comm.CommandText = ("UPDATE primaryinfo SET X101 = ?X101, X102 = ?X102, X103 = ?X103, X104 = ?X104, X105 = ?X105, X106 = ?X106, X107 = ?X107, X108 = ?X108, X109 = ?X109, X110 = ?X110, X111 = ?X111, X112 = ?X112, X113 = ?X113, X114 = ?X114, X115 = ?X115, X116 = ?X116 WHERE ID = ?X100")

        comm.Parameters.Add("X100", Dialer.MainForm.StatusText.ToString())
        comm.Parameters.Add("X101", OccupationBox.Text)
        comm.Parameters.Add("X102", EmployerNameBox.Text)
        comm.Parameters.Add("X103", EmployerAddressBox.Text)
        comm.Parameters.Add("X104", EmployerCityBox.Text)
        comm.Parameters.Add("X105", EmployerStateBox.Text)
        comm.Parameters.Add("X106", EmployerZipBox.Text)
        ' The selected combo item is passed as an object, not as text, so the stored value is
        ' whatever item type the combo holds.
        comm.Parameters.Add("X107", EmployedComboBox.SelectedItem)
        comm.Parameters.Add("X108", SpouseNameBox.Text)
        comm.Parameters.Add("X109", SpouseOccupationBox.Text)
        comm.Parameters.Add("X110", SpouseEmployerBox.Text)
        comm.Parameters.Add("X111", SpouseEmployerAddressBox.Text)
        comm.Parameters.Add("X112", SpouseEmployerCityBox.Text)
        comm.Parameters.Add("X113", SpouseEmployerStateBox.Text)
        comm.Parameters.Add("X114", SpouseEmployerZipBox.Text)
        comm.Parameters.Add("X115", WorkPhoneBox.Text)
        comm.Parameters.Add("X116", SpouseWorkPhoneBox.Text)
        ' Only MySqlException is caught and reported in a message box. Any other exception
        ' propagates and skips the copy-back below.
        Try
            conn.Open()
            comm.ExecuteNonQuery()

        Catch MyMySqlException As MySqlException
            MsgBox("MySQL Error Saving Employee File: " & MyMySqlException.Message)
        Finally
            ' Checking the state lets Close run only when Open got far enough to change it,
            ' including when ExecuteNonQuery failed after a successful Open.
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
        End Try

        EmploymentForm.EmployerOccupation.Text = OccupationBox.Text
        EmploymentForm.EmployerName.Text = EmployerNameBox.Text
        EmploymentForm.SpouseName.Text = SpouseNameBox.Text
        EmploymentForm.EmployerAddress.Text = EmployerAddressBox.Text
        EmploymentForm.EmployerCity.Text = EmployerCityBox.Text
        EmploymentForm.EmployerState.Text = EmployerStateBox.Text
        EmploymentForm.EmployerZip.Text = EmployerZipBox.Text
        ' CStr turns the selected item back into text, so the next load can match "YES", "NO" or
        ' "DISABLED" against it.
        EmploymentForm.CurrentEmployerStatus.Text = CStr(EmployedComboBox.SelectedItem)
        EmploymentForm.SpouseOccupation.Text = SpouseOccupationBox.Text
        EmploymentForm.SpouseEmployer.Text = SpouseEmployerBox.Text
        EmploymentForm.SpouseAddress.Text = SpouseEmployerAddressBox.Text
        EmploymentForm.SpouseCity.Text = SpouseEmployerCityBox.Text
        EmploymentForm.SpouseState.Text = SpouseEmployerStateBox.Text
        EmploymentForm.SpouseZip.Text = SpouseEmployerZipBox.Text
        EmploymentForm.WorkPhone.Text = WorkPhoneBox.Text
        EmploymentForm.SpousePhone.Text = SpouseWorkPhoneBox.Text
        ' Pushes the employer names and work phones into MainForm so its display matches what was
        ' just saved.
        Dialer.MainForm.NoteBox.Text = EmployerNameBox.Text
        Dialer.MainForm.SharedTextBox21.Text = WorkPhoneBox.Text
        Dialer.MainForm.SharedTextBox23.Text = SpouseEmployerBox.Text
        Dialer.MainForm.NoteBox2.Text = SpouseWorkPhoneBox.Text
        Me.Hide()

    End Sub

End Class
End Namespace
