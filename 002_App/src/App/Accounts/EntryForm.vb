' Lets the user record the outcome for the account shown on the main form. On load, the form
' copies the main form's shared text boxes into its date pickers and combo boxes. On save, it
' writes the chosen values to the collections table by account number and copies them back into
' those same shared boxes. When the default box is ticked, the save then calls UpdateNotes, which
' reads those boxes and mirrors them to the main form's display boxes, and SaveNote, which inserts
' a timestamped row into collectionnotes. Each database call opens its own unpooled connection
' built from the login form's saved server, user and password.
Imports MySql.Data.MySqlClient

Namespace App.Accounts
Friend NotInheritable Class EntryForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Restores a previous entry from the main form's shared boxes, where "No Terms" marks a
    ''' missing date, so the pickers keep their defaults then. Setting the type index here raises
    ''' TypeComboBox_SelectedIndexChanged, so the end date and subtype start disabled unless box 67
    ''' moves the type to index 1. Box 68 is mapped back to a subtype index, and any other text,
    ''' such as the "No Terms" saved by the override, leaves index 0.
    ''' </summary>
    Private Sub NewForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TypeComboBox.SelectedIndex = 0
        SubtypeComboBox.SelectedIndex = 0
        If Dialer.MainForm.SharedTextBox65.Text <> "No Terms" Then
            StartDatePicker.Text = Dialer.MainForm.SharedTextBox65.Text
        End If
        If Dialer.MainForm.SharedTextBox67.Text = "* Without Descr" Then
            TypeComboBox.SelectedIndex = 1
        End If
        If Dialer.MainForm.SharedTextBox66.Text <> "No Terms" Then
            EndDatePicker.Text = Dialer.MainForm.SharedTextBox66.Text
        End If
        If Dialer.MainForm.SharedTextBox68.Text = "Refused" Then
            SubtypeComboBox.SelectedIndex = 0
        End If
        If Dialer.MainForm.SharedTextBox68.Text = "Relocated" Then
            SubtypeComboBox.SelectedIndex = 1
        End If
        If Dialer.MainForm.SharedTextBox68.Text = "Not Qualified" Then
            SubtypeComboBox.SelectedIndex = 2
        End If
        If Dialer.MainForm.SharedTextBox68.Text = "Other" Then
            SubtypeComboBox.SelectedIndex = 3
        End If
    End Sub

    ''' <summary>
    ''' Only type index 1 lets the user pick an end date and subtype, matching SaveButton_Click,
    ''' which ignores both for index 0 and substitutes fixed values.
    ''' </summary>
    Private Sub TypeComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TypeComboBox.SelectedIndexChanged
        If TypeComboBox.SelectedIndex = 1 Then
            EndDatePicker.Enabled = True
            SubtypeComboBox.Enabled = True
        Else
            EndDatePicker.Enabled = False
            SubtypeComboBox.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Writes the terms, status and substatus that SaveButton_Click has just saved and put in the
    ''' main form's boxes for the account, then mirrors them onto the main form.
    ''' </summary>
    Private Sub UpdateNotes()
        Dim myConnection As New MySqlConnection()
        Dim myCommand As New MySqlCommand()
        Dim mySqlDataAdapter As New MySqlDataAdapter()
        Dim Terms As String
        Terms = Dialer.MainForm.SharedTextBox66.Text
        Dim Status As String
        Status = Dialer.MainForm.SharedTextBox68.Text
        Dim Substatus As String
        Substatus = Dialer.MainForm.SharedTextBox67.Text

        ' The password is wrapped in double quotes with inner quotes doubled, so a semicolon or
        ' quote in it cannot end the value early. With pooling=false, each open makes a fresh
        ' connection.
        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";" _
                & "user id=" _
                + Dialer.LoginForm.SavedUsernameBox.Text + ";" _
                + "password=" _
                + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" _
                + "database=phones; ConnectionTimeout=200; pooling=false"


        myCommand.Connection = myConnection
        myCommand.CommandText = "UPDATE collections SET Terms=@Terms, Status=@Status, Substatus=@Substatus WHERE Number=@Number"

        ' The row is chosen by the number shown on the main form, so this must run while that
        ' account is still displayed.
        myCommand.Parameters.Add("@number", Dialer.MainForm.StatusText.ToString())
        myCommand.Parameters.Add("@Terms", Terms)
        myCommand.Parameters.Add("@Status", Status)
        myCommand.Parameters.Add("@Substatus", Substatus)

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error saving data into database. Details: " & ex.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
        Dialer.MainForm.LastSelectedBox.Text = Terms
        Dialer.MainForm.SecondaryBox.Text = Substatus
        Dialer.MainForm.PrimaryBox.Text = Status
    End Sub

    Private Sub SaveNote()
        Dim myConnection As New MySqlConnection()
        Dim myCommand As New MySqlCommand()
        Dim mySqlDataAdapter As New MySqlDataAdapter()


        ' Both values are short strings in the current culture's format, taken once so the note's
        ' time and date come from the same moment.
        Dim CTime As String = DateTime.Now.ToShortTimeString
        Dim [CDate] As String = DateTime.Now.ToShortDateString
        Dim Status As String
        Status = "Refused"

        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";" _
                & "user id=" _
                + Dialer.LoginForm.SavedUsernameBox.Text + ";" _
                + "password=" _
                + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" _
                + "database=phones; ConnectionTimeout=200; pooling=false"

        myCommand.Connection = myConnection
        Dim Notes As String
        ' The note text is the main form's last selected text followed by the fixed " RESPONSE: "
        ' label.
        Notes = "" + Dialer.MainForm.LastSelectedText + "" + " RESPONSE: "
        Try
            myConnection.Open()


            myCommand.CommandText = "INSERT INTO collectionnotes(Number, Time, Date, Note) VALUES(@number, @Time, @Date, @Note)"
            myCommand.Prepare()
            myCommand.Parameters.Add("@number", Dialer.MainForm.StatusText.ToString())
            myCommand.Parameters.Add("@Time", CTime)
            myCommand.Parameters.Add("@Call time", DateTime.Now.ToShortTimeString)
            myCommand.Parameters.Add("@Date", [CDate])
            myCommand.Parameters.Add("@Call date", [CDate].ToString)
            myCommand.Parameters.Add("@note", Notes)

            myCommand.ExecuteNonQuery()


        Catch ex As MySqlException
            MsgBox("Error saving data into database. Details: " & ex.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Hides rather than closes, so the form and its control values stay alive for the next show.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton_Click() Handles SaveButton.Click
        Dim myConnection As New MySqlConnection()
        Dim myCommand As New MySqlCommand()
        Dim mySqlDataAdapter As New MySqlDataAdapter()

        Dim Response As String
        Dim Substatus As String
        Dim Terms As String
        Dim Notes As String




        ' Controls map to columns by position, not by name: the start date goes to Response, the
        ' type text to Substatus, the end date to Terms and the subtype text to Status.
        Response = StartDatePicker.Text
        Substatus = TypeComboBox.Text
        Terms = EndDatePicker.Text
        Notes = SubtypeComboBox.Text

        ' Type index 0 ignores the disabled end date and subtype, so Terms becomes "No Terms" and
        ' Status becomes "Refused".
        If TypeComboBox.SelectedIndex = 0 Then
            Terms = "No Terms"
            Notes = "Refused"
        End If

        ' Checked last, so it wins over the type. For example, with type index 1 and subtype
        ' Relocated, the row still gets Response, Terms and Status "No Terms" and Substatus "Not
        ' Qualified".
        If OverrideCheckBox.Checked Then
            Response = "No Terms"
            Substatus = "Not Qualified"
            Terms = "No Terms"
            Notes = "No Terms"

        End If

        myConnection.ConnectionString = "server=" + Dialer.LoginForm.SavedServerBox.Text + ";" _
                & "user id=" _
                + Dialer.LoginForm.SavedUsernameBox.Text + ";" _
                + "password=" _
                + """" + Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";" _
                + "database=phones; ConnectionTimeout=200; pooling=false"


        myCommand.Connection = myConnection
        myCommand.CommandText = "UPDATE collections SET Response=@Response, Terms=@Terms, Status=@Status, Substatus=@Substatus WHERE Number=@Number"

        myCommand.Parameters.Add("@number", Dialer.MainForm.StatusText.ToString())
        myCommand.Parameters.Add("@Response", Response)
        myCommand.Parameters.Add("@Substatus", Substatus)
        myCommand.Parameters.Add("@Terms", Terms)
        myCommand.Parameters.Add("@Status", Notes)

        Try
            myConnection.Open()
            myCommand.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox("Error saving data into database. Details: " & ex.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
        ' These boxes feed both the next NewForm_Load and UpdateNotes, which reads Terms from 66,
        ' Status from 68 and Substatus from 67.
        Dialer.MainForm.SharedTextBox65.Text = Response
        Dialer.MainForm.SharedTextBox67.Text = Substatus
        Dialer.MainForm.SharedTextBox66.Text = Terms
        Dialer.MainForm.SharedTextBox68.Text = Notes

        'sets main form to this entry
        Dialer.MainForm.SharedTextBox65.Text = Response
        Dialer.MainForm.SharedTextBox67.Text = Substatus
        Dialer.MainForm.SharedTextBox66.Text = Terms
        Dialer.MainForm.SharedTextBox68.Text = Notes

        ' UpdateNotes must run after the box updates above, because it reads its values from those
        ' boxes rather than from this form's controls.
        If DefaultCheckBox.Checked Then
            UpdateNotes()
            SaveNote()
        End If

        ' The form is hidden even when the save failed, since errors are only shown in a message
        ' box.
        Me.Hide()

    End Sub

End Class
End Namespace
