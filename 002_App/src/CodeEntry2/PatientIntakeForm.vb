' Shows one DEVS record for editing and writes it back. On load it reads the row whose ID matches
' the text of Dialer.MainForm.StatusText, using the server and credentials typed into
' Dialer.LoginForm, and binds each column to a text box. The save button sends every box's text
' back in one UPDATE keyed by the same ID, then copies the names onto MainForm and hides this
' form. Two other buttons publish a phone box through a shared field and open a modal dialog.
Imports MySql.Data.MySqlClient
Namespace CodeEntry2
Friend NotInheritable Class PatientIntakeForm
	''' <summary>
	''' These fields are shared, so they hold the box last published by any instance of this form.
	''' Only the two dialog buttons below set them, and nothing here clears them.
	''' </summary>
	Public Shared SelectedPrimaryPhone As Windows.Forms.TextBox
    Public Shared SelectedSecondaryPhone As Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

	Private Sub PatientIntakeForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim conn As New MySql.Data.MySqlClient.MySqlConnection
		Dim comm As New MySql.Data.MySqlClient.MySqlCommand
		Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter()
		Dim dt As DataTable = New DataTable()

		Dim endOfQuery As String = ";"
		Dim qstring As String = "SELECT COLLECTIONSMAXMYSQL.DEVS.ID,COLLECTIONSMAXMYSQL.DEVS.DATEENTERED,COLLECTIONSMAXMYSQL.DEVS.TIMEENTERED,COLLECTIONSMAXMYSQL.DEVS.SSN,COLLECTIONSMAXMYSQL.DEVS.BIRTHDATE,COLLECTIONSMAXMYSQL.DEVS.EMPLOYER,COLLECTIONSMAXMYSQL.DEVS.FIRSTNAME,COLLECTIONSMAXMYSQL.DEVS.MIDDLENAME,COLLECTIONSMAXMYSQL.DEVS.LASTNAME,COLLECTIONSMAXMYSQL.DEVS.EMPLOYERADDRESS,COLLECTIONSMAXMYSQL.DEVS.ADDRESS,COLLECTIONSMAXMYSQL.DEVS.ADDRESS2,COLLECTIONSMAXMYSQL.DEVS.EMPLOYERCITY,COLLECTIONSMAXMYSQL.DEVS.CITY,COLLECTIONSMAXMYSQL.DEVS.EMPLOYERSTATE,COLLECTIONSMAXMYSQL.DEVS.STATE,COLLECTIONSMAXMYSQL.DEVS.EMPLOYERZIP,COLLECTIONSMAXMYSQL.DEVS.ZIP,COLLECTIONSMAXMYSQL.DEVS.PRIMARYPHONE,COLLECTIONSMAXMYSQL.DEVS.SECONDARYPHONE FROM COLLECTIONSMAXMYSQL.DEVS WHERE COLLECTIONSMAXMYSQL.DEVS.ID="
		' The ID is not pasted into the SQL text. It goes in as the named parameter @ID, and the
		' trailing semicolon only ends the statement.
		qstring = qstring & "@ID" & endOfQuery
		comm.Parameters.Add("@ID", Dialer.MainForm.StatusText.ToString)

		' Double quotes inside the password are doubled and the whole value is quoted. A password
		' ab"c therefore becomes Password="ab""c"; and its quote does not end the value early.
		conn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "Password=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" & "Persist Security Info=True;"

		Try
			conn.Open()

			Try
				comm.Connection = conn
				comm.CommandText = qstring
				da.SelectCommand = comm
				' Fill adds the result's columns and rows to dt. It leaves the already open
				' connection open, so the Finally block below is what closes it.
				da.Fill(dt)

			Catch myerror As MySql.Data.MySqlClient.MySqlException
				MsgBox("ERROR=" & myerror.Message)
			End Try

		Catch myerror As MySql.Data.MySqlClient.MySqlException
			MessageBox.Show("ERROR=" & myerror.Message)

		Finally
			' If Open itself threw, the state is still Closed and Close is skipped.
			If conn.State <> ConnectionState.Closed Then
				conn.Close()
			End If
		End Try

		' A failed query leaves dt with no columns, so the form closes before a binding can throw
		' on a missing column. A query that ran but matched no row still has columns and goes on
		' to bind.
		If dt.Columns.Count = 0 Then
			Me.Close()
			Return
		End If

		' Each box shows its column from the table's current row, which is the first row returned.
		' The save button reads the boxes' Text, not dt.
		FirstNameBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "FIRSTNAME"))
		MiddleNameBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "MIDDLENAME"))
		LastNameBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "LASTNAME"))
		AddressBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "ADDRESS"))
		Address2Box.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "ADDRESS2"))
		CityBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "CITY"))
		StateBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "STATE"))
		ZipBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "ZIP"))
		SocialBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "SSN"))
		BirthDateBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "BIRTHDATE"))
		EmployerBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "EMPLOYER"))
		EmployerAddressBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "EMPLOYERADDRESS"))
		EmployerCityBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "EMPLOYERCITY"))
		EmployerStateBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "EMPLOYERSTATE"))
		EmployerZipBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "EMPLOYERZIP"))
		PrimaryPhoneBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "PRIMARYPHONE"))
		SecondaryPhoneBox.DataBindings.Add(New Windows.Forms.Binding("Text", dt, "SECONDARYPHONE"))
	End Sub

	Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
		' The box is published before ShowDialog, which blocks until the dialog closes. The shared
		' field keeps pointing at this box afterwards.
		SelectedPrimaryPhone = PrimaryPhoneBox
		Dim PickListFormCalledByEvent As New CodeEntryForm
		PickListFormCalledByEvent.ShowInTaskbar = False
		PickListFormCalledByEvent.ShowDialog()
	End Sub

	Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
		' This works the same way as the button above, but it publishes the secondary phone box
		' and opens a DateEntryForm.
		SelectedSecondaryPhone = SecondaryPhoneBox
		Dim PickListFormCalledByEvent As New DateEntryForm
		PickListFormCalledByEvent.ShowInTaskbar = False
		PickListFormCalledByEvent.ShowDialog()
	End Sub

    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        ' The form hides instead of closing, so the instance, its bindings and any unsaved edits
        ' stay alive.
        Me.Hide()
	End Sub

	Private Sub ImageButton1_Click() Handles ImageButton1.Click
		Dim conn As New MySql.Data.MySqlClient.MySqlConnection
		Dim comm As New MySql.Data.MySqlClient.MySqlCommand
		Dim da As MySql.Data.MySqlClient.MySqlDataAdapter = New MySql.Data.MySqlClient.MySqlDataAdapter()

		conn.ConnectionString = "Server=" & Dialer.LoginForm.SavedServerBox.Text & ";" & "User ID=" & Dialer.LoginForm.SavedUsernameBox.Text & ";" & "Password=""" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """;" & "Persist Security Info=True;"

		comm.Connection = conn

		' Named parameters mean the SET order does not have to match the Add order below. @ID is
		' read again from MainForm, so it must still hold the ID of the loaded record.
		comm.CommandText = "UPDATE COLLECTIONSMAXMYSQL.DEVS SET EMPLOYERZIP=@EMPLOYERZIP ,BIRTHDATE=@BIRTHDATE ,EMPLOYERCITY=@EMPLOYERCITY ,MIDDLENAME=@MIDDLENAME ,EMPLOYER=@EMPLOYER ,LASTNAME=@LASTNAME ,SSN=@SSN ,FIRSTNAME=@FIRSTNAME ,CITY=@CITY ,STATE=@STATE ,EMPLOYERSTATE=@EMPLOYERSTATE ,ZIP=@ZIP ,EMPLOYERADDRESS=@EMPLOYERADDRESS ,ADDRESS=@ADDRESS ,ADDRESS2=@ADDRESS2 ,PRIMARYPHONE=@PRIMARYPHONE ,SECONDARYPHONE=@SECONDARYPHONE WHERE ID=@ID"
		comm.Parameters.Add("@ID", Dialer.MainForm.StatusText.ToString)
		comm.Parameters.Add("@FIRSTNAME", FirstNameBox.Text)
		comm.Parameters.Add("@MIDDLENAME", MiddleNameBox.Text)
		comm.Parameters.Add("@LASTNAME", LastNameBox.Text)
		comm.Parameters.Add("@ADDRESS", AddressBox.Text)
		comm.Parameters.Add("@ADDRESS2", Address2Box.Text)
		comm.Parameters.Add("@CITY", CityBox.Text)
		comm.Parameters.Add("@STATE", StateBox.Text)
		comm.Parameters.Add("@ZIP", ZipBox.Text)
		comm.Parameters.Add("@SSN", SocialBox.Text)
		comm.Parameters.Add("@BIRTHDATE", BirthDateBox.Text)
        comm.Parameters.Add("@EMPLOYER", EmployerBox.Text)
        comm.Parameters.Add("@EMPLOYERADDRESS", EmployerAddressBox.Text)
        comm.Parameters.Add("@EMPLOYERCITY", EmployerCityBox.Text)
        comm.Parameters.Add("@EMPLOYERSTATE", EmployerStateBox.Text)
        comm.Parameters.Add("@EMPLOYERZIP", EmployerZipBox.Text)
        comm.Parameters.Add("@PRIMARYPHONE", PrimaryPhoneBox.Text)
        comm.Parameters.Add("@SECONDARYPHONE", SecondaryPhoneBox.Text)

		Try
			' A MySqlException here only produces a message box, and execution continues after the
			' Try.
			conn.Open()
			comm.ExecuteNonQuery()

		Catch myerror As MySql.Data.MySqlClient.MySqlException
			MsgBox("ERROR=" & myerror.Message)
		Finally
            If conn.State <> ConnectionState.Closed Then
                conn.Close()
            End If
		End Try
		' These steps run whether or not the UPDATE succeeded. MainForm gets the first and last
		' names from the boxes, and RegistrationForm.SelectedField is set to EDITINGDEVELOPER
		' before the form hides.
		Dialer.MainForm.ExtensionBox.Text = FirstNameBox.Text
        Dialer.MainForm.ServerBox.Text = LastNameBox.Text
        RegistrationForm.SelectedField.Text = "EDITINGDEVELOPER"
		Me.Hide()
	End Sub
End Class
End Namespace
