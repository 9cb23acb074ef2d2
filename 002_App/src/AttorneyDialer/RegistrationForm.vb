' Collects contact details for a contract extension, saves them as a new row in the
' DATASET_MAXCONTACTS table, and then reloads that table into a shared dataset. When the form
' first loads, it copies its starting values from Forms2.FormControls. It turns the two percentage
' combo boxes there into list positions on this form. Saving checks the fields, turns the list
' positions into text values, and runs a parameterised INSERT. It then calls CONTACT_BTN to refill
' Forms2.FormControls.ContactsDataSet before hiding the form. Both database methods build the same
' connection from the server, user and password saved on Dialer.LoginForm, and use the user name
' as the database name.
Namespace AttorneyDialer
    Friend NotInheritable Class RegistrationForm
        Inherits System.Windows.Forms.Form

        Public Sub New()
            MyBase.New()

            'This call is required by the Windows Form Designer.
            InitializeComponent()
        End Sub

        ''' <summary>
        ''' Load fires only before the form is first shown. Because Cancel and Save hide the form
        ''' instead of closing it, these copied values are not refreshed on later showings.
        ''' </summary>
        Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
            FullNameBox.Text = Forms2.FormControls.TextBox5.Text
            AddressBox.Text = Forms2.FormControls.TextBox11.Text
            PhoneBox.Text = Forms2.FormControls.TextBox6.Text
            CodeBox.Text = Forms2.FormControls.TextBox7.Text
            NameBox.Text = Forms2.FormControls.TextBox8.Text
            ' Only an exact text match changes the selection, so other text leaves TypeCombo as it
            ' was. For example, "1.00%" selects index 2 and "1.50%" selects index 4.
            If Forms2.FormControls.ComboBox3.Text = "0.50%" Then
                TypeCombo.SelectedIndex = 0
            End If
            If Forms2.FormControls.ComboBox3.Text = "0.75%" Then
                TypeCombo.SelectedIndex = 1
            End If
            If Forms2.FormControls.ComboBox3.Text = "1.00%" Then
                TypeCombo.SelectedIndex = 2
            End If
            If Forms2.FormControls.ComboBox3.Text = "1.25%" Then
                TypeCombo.SelectedIndex = 3
            End If
            If Forms2.FormControls.ComboBox3.Text = "1.50%" Then
                TypeCombo.SelectedIndex = 4
            End If
            ' ComboBox4 supports only three values, which map to CategoryCombo indexes 0 to 2.
            If Forms2.FormControls.ComboBox4.Text = "0.50%" Then
                CategoryCombo.SelectedIndex = 0
            End If
            If Forms2.FormControls.ComboBox4.Text = "0.75%" Then
                CategoryCombo.SelectedIndex = 1
            End If
            If Forms2.FormControls.ComboBox4.Text = "1.00%" Then
                CategoryCombo.SelectedIndex = 2
            End If
        End Sub

        ''' <summary>
        ''' Reloads the rows whose INDEXKEY equals Dialer.MainForm.StatusText into the shared
        ''' ContactsDataSet, replacing whatever the dataset held before.
        ''' </summary>
        Private Sub CONTACT_BTN()
            Dim CTIME As String = DateTime.Now.ToShortTimeString
            Dim CS As String = DateTime.Now.ToShortDateString
            Dim EVENTTYPE As String = "CONTACT"
            Dim cn As New MySql.Data.MySqlClient.MySqlConnection
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

            ' The dataset is cleared before the fill, so the Fill does not add these rows on top
            ' of earlier results.
            Forms2.FormControls.ContactsDataSet.Clear()

            Dim CLIENT_STRING As String = Dialer.MainForm.StatusText

            With cn
                ' The password is wrapped in double quotes, and any quote inside it is doubled, so
                ' that a semicolon or quote in the password does not break the connection string.
                .ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            End With

            Dim VIEW_END As String = ""
            Dim View2 As String = "SELECT * FROM `DATASET_MAXCONTACTS` WHERE `INDEXKEY` = "
            View2 = View2 + "@INDEXKEY" + VIEW_END
            ' The key value travels as a named parameter and is not concatenated into the SQL
            ' text.
            cmd.Parameters.Add("@INDEXKEY", Dialer.MainForm.StatusText.ToString)

            With cn
                .ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            End With
            Try
                cn.Open()
                ' The inner Catch reports failures of the query itself. The outer Catch handles a
                ' failure of cn.Open.
                Try
                    With cmd
                        .Connection = cn
                        .CommandText = View2
                    End With
                    With da
                        .SelectCommand = cmd
                        .Fill(Forms2.FormControls.ContactsDataSet)
                    End With
                Catch myerror As MySql.Data.MySqlClient.MySqlException
                    MsgBox("An error occured! : " & myerror.Message)
                End Try

            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MessageBox.Show("An error occured! Please retry your action." & myerror.Message)

            Finally
                ' This closes the connection whether the fill worked or failed, but only if it was
                ' opened.
                If cn.State <> ConnectionState.Closed Then
                    cn.Close()
                End If
            End Try
        End Sub

        ''' <summary>
        ''' Hiding keeps this instance and its field values for the next time it is shown.
        ''' </summary>
        Private Sub BUTTON3_CLICK() Handles CancelButton.Click
            Me.Hide()
        End Sub

        Private Sub BUTTON1_CLICK() Handles SaveButton.Click
            Dim FREQUENCY As String
            Dim FOLLOWUP As String

            ' AddressBox is the only text field allowed to be blank. A combo box with no selection
            ' has SelectedIndex -1, which fails the check.
            If FullNameBox.Text.Trim = "" Or PhoneBox.Text.Trim = "" Or CodeBox.Text.Trim = "" Or NameBox.Text.Trim = "" Or TypeCombo.SelectedIndex < 0 Or CategoryCombo.SelectedIndex < 0 Then
                MessageBox.Show("You must complete the form in order to extend the contract", "CONTACT MANAGER", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            ' Each TypeCombo position maps to a fixed interval. For example, index 3 gives "3
            ' MONTHS".
            If TypeCombo.SelectedIndex = 0 Then
                FREQUENCY = "1 YEAR"
            End If
            If TypeCombo.SelectedIndex = 1 Then
                FREQUENCY = "1 MONTH"
            End If
            If TypeCombo.SelectedIndex = 2 Then
                FREQUENCY = "6 MONTHS"
            End If
            If TypeCombo.SelectedIndex = 3 Then
                FREQUENCY = "3 MONTHS"
            End If
            ' CategoryCombo works the same way: index 0 gives "30 DAYS" and index 2 gives "10
            ' DAYS".
            If CategoryCombo.SelectedIndex = 0 Then
                FOLLOWUP = "30 DAYS"
            End If
            If CategoryCombo.SelectedIndex = 1 Then
                FOLLOWUP = "20 DAYS"
            End If
            If CategoryCombo.SelectedIndex = 2 Then
                FOLLOWUP = "10 DAYS"
            End If

            Dim cn As New MySql.Data.MySqlClient.MySqlConnection
            Dim cmd As New MySql.Data.MySqlClient.MySqlCommand
            Dim da As New MySql.Data.MySqlClient.MySqlDataAdapter

            With cn
                .ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";Password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" & ";" & ";database=" & Dialer.LoginForm.SavedUsernameBox.Text
            End With
            With cmd
                .Connection = cn
                .CommandText = "INSERT INTO `DATASET_MAXCONTACTS`(`USERNAME`,`CODE#`,`CITY`,`ADDRESS1`,`COUNTRY`,`POSTAL`,`FREQUENCY`,`FOLLOWUP`) VALUES (@b,@c,@d,@e,@f,@g,@h,@i)"
                ' Parameters are matched by name, not by the order they are added. Under the
                ' column list above, @d (PhoneBox) fills CITY and @e (AddressBox) fills ADDRESS1.
                .Parameters.Add("@b", Forms2.FormControls.TextBox10.Text)
                .Parameters.Add("@c", FullNameBox.Text)
                .Parameters.Add("@e", AddressBox.Text)
                .Parameters.Add("@d", PhoneBox.Text)
                .Parameters.Add("@f", CodeBox.Text)
                .Parameters.Add("@g", NameBox.Text)
                .Parameters.Add("@h", FREQUENCY)
                .Parameters.Add("@i", FOLLOWUP)
            End With

            Try
                cn.Open()
                cmd.ExecuteNonQuery()
            Catch myerror As MySql.Data.MySqlClient.MySqlException
                MsgBox("An error occured! : " & myerror.Message)

            Finally
                If cn.State <> ConnectionState.Closed Then
                    cn.Close()
                End If
            End Try

            ' The dataset is refreshed even if the INSERT failed, because the error is only
            ' reported and execution continues.
            CONTACT_BTN()

            ' The form hides after every attempt that passes validation, including one whose
            ' INSERT failed.
            Me.Hide()
        End Sub

    End Class
End Namespace
