' Handles the add-record form's Back and Save buttons. Save checks required text boxes in a fixed
' order, builds derived values from this form and from fields on Dialer.MainForm, and inserts one
' row into customerrecords through a named-parameter MySQL command. Connection details are read
' from the saved server, user and password boxes on Dialer.LoginForm each time a connection string
' is built. After the insert attempt, LogTransaction and LoadOrders run and DefaultCode is set to
' "Disabled". OnBackClicked reads that flag before hiding the form.
Imports MySql.Data.MySqlClient

Namespace Dialogs
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


#Region "Add"
    ''' <summary>
    ''' Hides the form instead of closing it, so the instance and its control values remain for the
    ''' next time it is shown. It also resets the two captions on Dialer.MainForm.
    ''' </summary>
    Private Sub OnBackClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _closeButton.Click

        ' OnSaveClicked sets DefaultCode to "Disabled" after each completed save attempt. The
        ' first Back click after that shows the message, and setting the flag to "Enabled" stops
        ' it from showing again until the next save.
        If DefaultCode = "Disabled" Then
            MessageBox.Show("Fill Required Fields!", "Title", MessageBoxButtons.OK, MessageBoxIcon.Information)
            DefaultCode = "Enabled"
        End If

        Me.Hide()
        Dialer.MainForm.CountLabel2.Text = "Add a New Record"
        Dialer.MainForm.SelectedBox.Text = "Enter the necessary data"

    End Sub
#End Region

#Region "Save"
    Private Sub OnSaveClicked(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles _saveButton.Click

        ' Checks run top to bottom and stop at the first empty field, which gets focus. Text is
        ' trimmed, so a field holding only spaces counts as empty. The database is written only in
        ' the final Else branch, after every check passes.
        If Me.TextBox1.Text.Trim = "" Then
            MessageBox.Show("Please Enter Customer First Name", "First Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox1.Focus()
            Exit Sub
        ElseIf Me.TextBox2.Text.Trim = "" Then
            MessageBox.Show("Please Enter Customer Last Name", "Last Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox2.Focus()
            Exit Sub
        ElseIf Me.TextBox4.Text.Trim = "" Then
            MessageBox.Show("Please Enter Contact Number", "First Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox4.Focus()
            Exit Sub
        ElseIf Me.InputBox.Text.Trim = "" Then
            MessageBox.Show("Please Enter Contact Number", "Last Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.InputBox.Focus()
            Exit Sub
        ElseIf Me.TextBox5.Text.Trim = "" Then
            MessageBox.Show("Please Enter First Name of Company", "First Name", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox5.Focus()
            Exit Sub
        ElseIf Me.ModeRadio.Checked = True And Me.PathBox.Text.Trim = "" Then
            MessageBox.Show("Please Enter Province", "Province", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.PathBox.Focus()
            Exit Sub
        ElseIf Me.InputTextBox.Text.Trim = "" Then
            MessageBox.Show("Please Enter Fax Number", "Fax Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.InputTextBox.Focus()
            Exit Sub
        ElseIf Me.SecondaryTextBox.Text.Trim = "" Then
            MessageBox.Show("Please Enter Last Name of Company", "Province", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.SecondaryTextBox.Focus()
            Exit Sub

        ElseIf Me.TextBox3.Text.Trim = "" Then
            MessageBox.Show("Please Enter Business Name", "Fax Number", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Me.TextBox3.Focus()
            Exit Sub
        Else
            Dim myConn As New MySqlConnection
            Dim myCmd As New MySqlCommand
            Dim dataadapter As New MySqlDataAdapter
            Dim tm As String = DateTime.Now.ToShortTimeString
            Dim dt As String = DateTime.Now.ToShortDateString
            Dim comp As String = " Name :"
            Dim addr As String
            ' The address text combines boxes on Dialer.MainForm. With Country "X", City "Y" and
            ' Quantity "3" it gives "X Address 1: Y Address 2: 3". When CityBox holds exactly
            ' "NONE" it gives "X Apt #: 3" instead.
            If Dialer.MainForm.CityBox.Text <> "NONE" Then
                addr = Dialer.MainForm.CountryBox.Text & " Address 1: " & Dialer.MainForm.CityBox.Text & " Address 2: " & Dialer.MainForm.QuantityBox.Text
            Else
                addr = Dialer.MainForm.CountryBox.Text & " Apt #: " & Dialer.MainForm.QuantityBox.Text
            End If
            ' fax holds the string form of DBNull.Value, so every parameter given fax receives
            ' that string rather than the DBNull object.
            Dim fax As String = DBNull.Value.ToString
            Dim yr As String = Me._datePicker.Value.Year.ToString
            Dim mnth As String = Me._datePicker.Value.Month.ToString
            Dim dy As String = Me._datePicker.Value.Day.ToString
            Dim sep As String = "-"
            ' Built from the picker's numeric parts without zero padding, so 5 March 2001 gives
            ' "2001-3-5". The month and year strings are also bound to their own columns.
            Dim dtebrthdy As String = yr & sep & mnth & sep & dy
            Dim [rem] As String = "NONE"
            Dim oth As String = "NONE"
            Dim misc As String = "NONE"
            ' InputBox was only checked for being non-empty. CDbl raises an exception on text that
            ' is not a number, and this line sits outside the Try, which only handles
            ' MySqlException.
            Dim [double] As Double = CDbl(Me.InputBox.Text)
            ' Under a culture with comma grouping and a dot decimal, 1234567.5 becomes
            ' "1,234,567.50". Because the pattern uses # placeholders before the point, 0.5
            ' becomes ".50".
            Dim f As String = Format([double], "###,###,###.00")
            ' Each radio test is independent, so a later match overwrites an earlier one, and
            ' ModeRadio is tested last. If no radio is checked, st stays Nothing when it is bound
            ' to CustomerLevel.
            Dim st As String
            If Me.FullRadio.Checked = True Then
                st = "Temporary Lodging"
            End If
            If Me.SlowRadio.Checked = True Then
                st = "Married"
            End If
            If Me.FastRadio.Checked = True Then
                st = "Widowedx"
            End If
            If Me.CompactRadio.Checked = True Then
                st = "Single"
            End If
            If Me.ModeRadio.Checked = True Then
                st = Me.PathBox.Text
            End If
            ' Joins the two inputs around a fixed label, so "A" and "B" give "A Badge#: B". The
            ' result is bound to GoodConductMarker.
            Dim bn As String = Me.InputTextBox.Text & " Badge#: " & Me.SecondaryTextBox.Text

            ' The password is wrapped in double quotes, with any inner double quote doubled. This
            ' lets the connection-string parser read it as one value even when it contains ';' or
            ' '='.
            myConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text + ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text + ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" + ";database=" & "collectionsmaxstorescustomer" & ";Allow User Variables=True"

            myCmd.Connection = myConn

            Try
                myConn.Open()

                ' Each ?Name in the VALUES list is bound by name through the Parameters.Add calls
                ' below. Because binding is by name, the order of those calls does not need to
                ' match the column order.
                myCmd.CommandText = "INSERT INTO customerrecords(CustomerNum,FirstName,MiddleName,LastName,UnitPrice,ImagePassport,Email,Occupation,HomeAddress,BirthFormat,DtePurchase,GuranRelationship,GuranName,GuranLastName,GuranAddress,GuranContact,GuranImage,PicturePing,NumRoom,PicturePong,PictureMang,DtebrthdyMonth,PictureKia,ContactNum,DtebrthdyDay,Age,Nationality,ServiceName,CustomerLevel,DtebrthdyYr,CustomerStat,GoodConductMarker,Remarks,Others,CivilStat,TotalValue,ContactTwo,LandLordName,LandLordContactNum,CompGroupName) values (?CustomerNum,?FirstName,?MiddleName,?LastName,?UnitPrice,?ImagePassport,?Email,?Occupation,?HomeAddress,?BirthFormat,?DtePurchase,?GuranRelationship,?GuranName,?GuranLastName,?GuranAddress,?GuranContact,?GuranImage,?PicturePing,?NumRoom,?PicturePong,?PictureMang,?DtebrthdyMonth,?PictureKia,?ContactNum,?DtebrthdyDay,?Age,?Nationality,?ServiceName,?CustomerLevel,?DtebrthdyYr,?CustomerStat,?GoodConductMarker,?Remarks,?Others,?CivilStat,?TotalValue,?ContactTwo,?LandLordName,?LandLordContactNum,?CompGroupName)"
                myCmd.Prepare()

                Dim gurname As String = Me.TextBox5.Text & " " & Me.TextBox4.Text & " " & Me.TextBox3.Text
                ' The customer number comes from the current user id held on Dialer.MainForm, not
                ' from any field on this form.
                myCmd.Parameters.Add("?CustomerNum", Dialer.MainForm.CurrentUserId.ToString)
                myCmd.Parameters.Add("?NumRoom", Dialer.MainForm.CodeBox.Text)
                myCmd.Parameters.Add("?BirthFormat", dtebrthdy)
                myCmd.Parameters.Add("?CustomerBdate", Me._datePicker.Text)
                myCmd.Parameters.Add("?DtebrthdyMonth", mnth)
                myCmd.Parameters.Add("?DtebrthdyYr", yr)
                myCmd.Parameters.Add("?LastName", Me.TextBox2.Text)
                myCmd.Parameters.Add("?HomeAddress", addr)
                myCmd.Parameters.Add("?GuranName", Dialer.MainForm.SharedTextBox26.Text)
                myCmd.Parameters.Add("?GuranLastName", Dialer.MainForm.NinthBox.Text)
                myCmd.Parameters.Add("?GuranAddress", Dialer.MainForm.EighthBox.Text)
                myCmd.Parameters.Add("?GuranContact", Dialer.MainForm.SharedTextBox62.Text)
                myCmd.Parameters.Add("?Remarks", oth)
                myCmd.Parameters.Add("?Others", misc)
                myCmd.Parameters.Add("?GuranRelationship", Dialer.MainForm.NameBox.Text)
                myCmd.Parameters.Add("?GuranImage", Dialer.MainForm.SharedTextBox28.Text)
                myCmd.Parameters.Add("?ImagePassport", Dialer.MainForm.AddressBox2.Text)
                myCmd.Parameters.Add("?PictureMang", [rem])
                myCmd.Parameters.Add("?PictureKia", fax)
                myCmd.Parameters.Add("?DtebrthdyDay", fax)
                myCmd.Parameters.Add("?PicturePing", fax)
                myCmd.Parameters.Add("?PicturePong", fax)
                myCmd.Parameters.Add("?CarYear", fax)
                myCmd.Parameters.Add("?IDRegistrationDate", fax)
                myCmd.Parameters.Add("?LicenseCivilStat", fax)
                myCmd.Parameters.Add("?LicenseType", fax)
                myCmd.Parameters.Add("?CustomerRiskStat", fax)
                myCmd.Parameters.Add("?LicenseExpiration", fax)
                myCmd.Parameters.Add("?CustomerHaircolor", fax)
                myCmd.Parameters.Add("?CustomerNationality", fax)
                myCmd.Parameters.Add("?LicenseEye", fax)
                ' SelectedValue is an Object and is bound as it is, whatever the combo's data
                ' source supplies for the selected item.
                myCmd.Parameters.Add("?CustomerStat", Me._cardTypeCombo.SelectedValue)
                myCmd.Parameters.Add("?FirstName", Me.TextBox1.Text)
                myCmd.Parameters.Add("?MiddleName", Me.TextBox3.Text)
                myCmd.Parameters.Add("?ContactNum", Me.TextBox4.Text)
                myCmd.Parameters.Add("?ContactTwo", Me.TextBox5.Text)
                myCmd.Parameters.Add("?LandLordName", Me.InputTextBox.Text)
                myCmd.Parameters.Add("?LandLordContactNum", Me.SecondaryTextBox.Text)
                myCmd.Parameters.Add("?GoodConductMarker", bn)
                ' UnitPrice receives the formatted text from f. TotalValue and Email both receive
                ' InputBox's raw text.
                myCmd.Parameters.Add("?UnitPrice", f)
                myCmd.Parameters.Add("?TotalValue", Me.InputBox.Text)
                myCmd.Parameters.Add("?Email", Me.InputBox.Text)
                myCmd.Parameters.Add("?CustomerLevel", st)
                myCmd.Parameters.Add("?CompGroupName", Dialer.MainForm.SharedTextBox31.Text)
                myCmd.Parameters.Add("?Occupation", Dialer.MainForm.SharedTextBox71.Text)
                myCmd.Parameters.Add("?DtePurchase", Dialer.MainForm.SharedTextBox72.Text)
                myCmd.Parameters.Add("?Age", Dialer.MainForm.SharedTextBox73.Text)
                myCmd.Parameters.Add("?Nationality", Dialer.MainForm.SharedTextBox74.Text)
                myCmd.Parameters.Add("?ServiceName", Dialer.MainForm.SharedTextBox75.Text)
                myCmd.Parameters.Add("?CivilStat", fax)
                myCmd.Parameters.Add("?CustomerSignature", fax)
                myCmd.Parameters.Add("?GuranLandlordName", fax)
                myCmd.Parameters.Add("?GuranLandLordNum", fax)
                ' Inserts one row. A MySqlException from Open or from the execution is shown in a
                ' message box, and the method then carries on to the calls after the Try.
                myCmd.ExecuteNonQuery()

            Catch myerror As MySqlException

                MsgBox("Error Saving: " & myerror.Message)

            Finally
                ' The connection is closed in Finally whether the insert succeeded or raised an
                ' exception.
                If myConn.State <> ConnectionState.Closed Then
                    myConn.Close()
                End If
            End Try
        End If
        ' Reached after every insert attempt, successful or not, because validation failures
        ' return before this point.
        LogTransaction()
        Me.LoadOrders()
        ' Arms the one-time message in OnBackClicked.
        DefaultCode = "Disabled"
    End Sub
#End Region


    ''' <summary>
    ''' Refreshes OrdersTable from customerrecords with a new connection built the same way as in
    ''' OnSaveClicked. It runs after each save attempt.
    ''' </summary>
    Private Sub LoadOrders()
        Dim myConn As New MySqlConnection
        Dim myCmd As New MySqlCommand
        Dim dtpadapter As New MySqlDataAdapter

        ' Clearing first keeps Fill from adding the fetched rows on top of rows from an earlier
        ' load.
        OrdersTable.Clear()

        '***************************** connects to database *********************************

        myConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text + ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text + ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" + ";database=" & "collectionsmaxstorescustomer" & ";Allow User Variables=True"

        '*************************** grids the main database *********************************

        Dim comma As String = ","
        Dim quotes As String = "'"
        Dim selectquery As String = "SELECT CustomerNum,FirstName,MiddleName,LastName,Occupation,HomeAddress,Email,CompGroupName FROM customerrecords"

        selectquery = selectquery & Dialer.MainForm.CurrentUserId.ToString & comma & quotes
        myConn.ConnectionString = "server=" & Dialer.LoginForm.SavedServerBox.Text + ";userid=" & Dialer.LoginForm.SavedUsernameBox.Text + ";password=" & """" & Dialer.LoginForm.SavedPasswordBox.Text.Replace("""", """""") & """" + ";database=" & "collectionsmaxstorescustomer" & ";Allow User Variables=True"
        Try
            myConn.Open()
            ' The inner Try reports errors raised while running the query. The outer Try reports
            ' errors from opening the connection. The Finally closes the connection in both cases.
            Try
                myCmd.Connection = myConn
                myCmd.CommandText = selectquery
                dtpadapter.SelectCommand = myCmd
                dtpadapter.Fill(OrdersTable)
            Catch myerror As MySqlException

                MsgBox("Error Saving : " & myerror.Message)

            End Try
        Catch myerror As MySqlException

            MessageBox.Show("Error Saving: " & myerror.Message)

        Finally
            If myConn.State <> ConnectionState.Closed Then
                myConn.Close()
            End If
        End Try

    End Sub
End Class
End Namespace
