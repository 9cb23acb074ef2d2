' Two insert routines check the form's boxes against fixed marker strings and numeric rules, turn
' the amount, number and quantity into zero-padded text, and add one row to clienttb over a MySQL
' connection built from the login form's last server, user and password boxes. Either routine
' returns early without saving when a check fails, and only the address, city, zip and phone
' markers raise MissingCount. The checkbox handlers switch combo and option boxes on and off,
' including the two combos that feed @z in the two inserts. The delete button confirms with the
' user, stores StatusName in LastSearchTerm and calls RemoveMatchingRows, which walks RecordTable
' through the grid, drops matching rows and then refreshes the row count.
Imports MySql.Data.MySqlClient
Imports App.Lookup
Imports Messages

Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Inserts one client row from the form, or returns early when a marker or a non-numeric field
    ''' is found; database errors reach the user only through a message box.
    ''' </summary>
    Private Sub InsertRecord2()

        ' Or evaluates all four tests, so any one marker counts the record as missing and ends the
        ' sub before any connection is created.
        If AddressBox.Text.Trim = "DESTROYED" Or CityBox.Text.Trim = "DESTROYED" Or ZipBox.Text.Trim = "CLOSED" Or PhoneBox.Text.Trim = "DUMPED" Then MissingCount = MissingCount + 1 : Exit Sub
        If Me.SelectionLabel.Text = "No Selection Made" Then Exit Sub

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ext As String = "Activated: Account[" & FileNumberBox.Text & "] Ticket["
        Dim tm As String = DateTime.Now.ToShortTimeString
        Dim dte As String = DateTime.Now.ToShortDateString
        Dim tail As String = "] DUMP[CALL]"
        ' The year, month and day are Integers turned into strings, so pday has no zero padding:
        ' month 3, day 5 gives "<year>-3-5".
        Dim yr As String = DateTimePicker1.Value.Year
        Dim mnth As String = DateTimePicker1.Value.Month
        Dim dday As String = DateTimePicker1.Value.Day
        Dim sep As String = "-"
        Dim pday As String = yr & sep & mnth & sep & dday
        Dim sub_ackk As String = Lexicon.GetString(393197018)
        ' tname joins address, state, city, a lookup string, zip and phone with hyphens; no hyphen
        ' is added between the lookup string and the zip.
        Dim tname As String = AddressBox.Text & "-" & Me.StateBox.Text & "-" & CityBox.Text & "-" & LookupTables6.GetString(393197296) & ZipBox.Text & "-" & PhoneBox.Text
        Dim det As String

        If AmountBox.Text.Trim = "undifined" Then Exit Sub
        ' This runs before the Try, so non-numeric text other than the sentinels in the amount,
        ' number or quantity box leaves the sub here without saving.
        If Not IsNumeric(AmountBox.Text) Then Exit Sub
        ' "TBA" is the one non-numeric value allowed in NumberBox; it becomes "0001" below.
        If NumberBox.Text.Trim <> "TBA" AndAlso Not IsNumeric(NumberBox.Text) Then Exit Sub
        ' "undifined" is the one non-numeric value allowed in QuantityBox; it becomes "000.1"
        ' below.
        If QuantityBox.Text.Trim <> "undifined" AndAlso Not IsNumeric(QuantityBox.Text) Then Exit Sub
        Dim val As Double = CDbl(AmountBox.Text)
        ' The pattern pads and rounds to two decimals: 12.5 gives "00012.50", and 123456 gives
        ' "123456.00" because extra integer digits are kept.
        Dim sub_val As String = Format(val, "00000.00")
        Dim sub_num As String
        If NumberBox.Text.Trim = "TBA" Then
            sub_num = "0001"
        Else
            Dim numb As Double = CDbl(NumberBox.Text)
            ' Rounds to a whole number with four-digit padding: 7 gives "0007" and 3.6 gives
            ' "0004".
            sub_num = Format(numb, "0000")
        End If
        Dim quan As String
        If QuantityBox.Text.Trim = "undifined" Then
            quan = "000.1"
        Else
            Dim Temp As Double = CDbl(QuantityBox.Text)
            ' One decimal with three-digit padding: 4.7 gives "004.7" and 12 gives "012.0".
            quan = Format(Temp, "000.0")
        End If
        '> Building the connection


        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database='ausm'"
        det = "ACTIVE"


        command.Connection = connection
        ' val1 holds the text form of DBNull, not DBNull itself, so the parameters it fills carry
        ' a string value, not SQL NULL.
        Dim val1 As String = System.DBNull.Value.ToString

        ' Only MySqlException is caught; any other exception leaves the sub, though the Finally
        ' block still closes the connection.
        Try
            connection.Open()

            ' Values are bound by parameter name, so the position of each placeholder in VALUES
            ' decides which column it fills, not the order of the Add calls.
            command.CommandText = "INSERT INTO clienttb(clientkey,batch,fname,mname,lname,clientclass,company,socialno,dateofbirth,race,gender,maritalstatus,position,employmenttype,address,aptoffice,floor,city,state,zip," _
            & "primaryphone,fax,primaryphonezone,faxzone,secondaryphone,additionalphone,secondaryphonezone,email,url,worktype,status,nationality,language,photo,signature,biometricsignature,alerttype,tracestatus,traceempregion,sub_ackt,sub_acct,sub_num,sub_val,sub_quan,sub_det,tname) " _
            & "values(@a,@b,@c,@d,@e,@f,@g,@h,@i,@j,@k,@l,@m,@n,@o,@p,@q,@r,@s,@t,@u,@v,@w,@x,@y,@z,@aa,@ab,@ac,@ad,@ae,@af,@ag,@ah,@ai,@aj,@ak,@al,@am,@an,@ao,@ap,@aq,@ar,@as,@af)"
            command.Prepare()
            command.Parameters.Add("@a", IdBox.Text)
            command.Parameters.Add("@b", FileNumberBox.Text)
            command.Parameters.Add("@c", Title.Text)
            command.Parameters.Add("@d", FirstNameBox.Text)
            command.Parameters.Add("@e", Me.MiddleNameBox.Text)
            command.Parameters.Add("@f", LastNameBox.Text)
            command.Parameters.Add("@g", Me.CompanyBox.Text)
            command.Parameters.Add("@h", AddressBox.Text)
            command.Parameters.Add("@i", Me.StateBox.Text)
            command.Parameters.Add("@j", CityBox.Text)
            command.Parameters.Add("@k", ZipBox.Text)
            command.Parameters.Add("@l", PhoneBox.Text)
            command.Parameters.Add("@m", FaxBox.Text)
            command.Parameters.Add("@n", PhoneZoneBox.Text)
            command.Parameters.Add("@o", FaxZoneBox.Text)
            command.Parameters.Add("@p", AmountBox.Text)
            command.Parameters.Add("@q", sub_val)
            command.Parameters.Add("@r", EmailBox.Text)
            command.Parameters.Add("@s", NumberBox.Text)
            command.Parameters.Add("@t", sub_num)
            command.Parameters.Add("@u", UrlBox.Text)
            command.Parameters.Add("@v", QuantityBox.Text)
            command.Parameters.Add("@w", quan)
            command.Parameters.Add("@x", pday)
            command.Parameters.Add("@y", DateTimePicker1.Text)
            ' SelectedValue is an Object, and it is Nothing when the combo has no selection; the
            ' alternate insert uses TypeCombo here.
            command.Parameters.Add("@z", CategoryCombo.SelectedValue)
            command.Parameters.Add("@aa", NotesBox.Text)
            command.Parameters.Add("@ab", sub_ackk)
            command.Parameters.Add("@ac", mnth)
            command.Parameters.Add("@ad", dday)
            command.Parameters.Add("@ae", yr)
            command.Parameters.Add("@af", tname)

            command.Parameters.Add("@ag", val1)
            command.Parameters.Add("@ah", val1)
            command.Parameters.Add("@ai", val1)
            command.Parameters.Add("@aj", val1)
            command.Parameters.Add("@ak", val1)
            ' Only @al and @am get fixed text; most of the later parameters get val1.
            command.Parameters.Add("@al", ext)
            command.Parameters.Add("@am", det)
            command.Parameters.Add("@an", val1)
            command.Parameters.Add("@ao", val1)
            command.Parameters.Add("@ap", val1)

            command.Parameters.Add("@aq", val1)
            command.Parameters.Add("@ar", val1)

            command.Parameters.Add("@as", val1)
            ' These three parameter names come from lookup tables and are bound to val1 like the
            ' ones above.
            command.Parameters.Add(LookupTables2.GetString(393196808), val1)
            command.Parameters.Add(LookupTables.GetString(393196817), val1)
            command.Parameters.Add(LookupTables6.GetString(393196816), val1)

            ' Only one of @at and @au is added on each call, chosen by the checkbox.
            If AgreeCheckBox.Checked = True Then
                command.Parameters.Add("@at", DatePicker.Text)
            Else
                command.Parameters.Add("@au", val1)
            End If

            ' The number of affected rows is not checked.
            command.ExecuteNonQuery()

        Catch ex As MySqlException

            ' The sub then returns normally, so a caller cannot tell a failed insert from a
            ' successful one.
            MsgBox("Program Error: Please Problem With Database Operation Check With Administrator" & ex.Message)

        Finally

            ' Close runs only when Open got past Closed; if Open threw, the state is usually still
            ' Closed and nothing more is done.
            If connection.State <> ConnectionState.Closed Then

                connection.Close()

            End If

        End Try
    End Sub


    Private Sub InsertAlternateRecord()


        ' This marker set differs from InsertRecord2: "CLOSED" in address or city, or "DUMPED" in
        ' zip or phone, counts as missing.
        If AddressBox.Text.Trim = "CLOSED" Or CityBox.Text.Trim = "CLOSED" Or ZipBox.Text.Trim = "DUMPED" Or PhoneBox.Text.Trim = "DUMPED" Then MissingCount = MissingCount + 1 : Exit Sub
        ' This form exits on "undifined" in the label, where InsertRecord2 tests "No Selection
        ' Made".
        If Me.SelectionLabel.Text = "undifined" Then Exit Sub

        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim ext As String = "Activated: Account[" & FileNumberBox.Text & "] Ticket["
        Dim tm As String = DateTime.Now.ToShortTimeString
        Dim dte As String = DateTime.Now.ToShortDateString
        Dim tail As String = "] CLOSED[CONSUMER]"
        Dim yr As String = DateTimePicker1.Value.Year
        Dim mnth As String = DateTimePicker1.Value.Month
        Dim dday As String = DateTimePicker1.Value.Day
        Dim sep As String = "-"
        Dim pday As String = yr & sep & mnth & sep & dday
        Dim sub_ackk As String = LookupTables6.GetString(393197013)
        Dim tname As String = AddressBox.Text & "-" & Me.StateBox.Text & "-" & CityBox.Text & "-" & LookupTables.GetString(393197070) & ZipBox.Text & "-" & PhoneBox.Text
        Dim det As String

        ' Here "TBA" in the amount ends the sub; InsertRecord2 tests "undifined".
        If AmountBox.Text.Trim = "TBA" Then Exit Sub
        If Not IsNumeric(AmountBox.Text) Then Exit Sub
        If NumberBox.Text.Trim <> "TBA" AndAlso Not IsNumeric(NumberBox.Text) Then Exit Sub
        If QuantityBox.Text.Trim <> "undifined" AndAlso Not IsNumeric(QuantityBox.Text) Then Exit Sub
        Dim val As Double = CDbl(AmountBox.Text)
        ' No decimals here: 12.7 gives "0013", and larger values keep all their digits.
        Dim sub_val As String = Format(val, "0000")
        Dim sub_num As String
        If NumberBox.Text.Trim = "TBA" Then
            sub_num = "00001"
        Else
            Dim numb As Double = CDbl(NumberBox.Text)
            sub_num = Format(numb, "00000")
        End If

        Dim quan As String
        If QuantityBox.Text.Trim = "undifined" Then
            quan = "000.1"
        Else
            Dim Temp As Double = CDbl(QuantityBox.Text)
            ' Four integer digits here: 4.7 gives "0004.7".
            quan = Format(Temp, "0000.0")
        End If
        '> Building the connection


        connection.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database='ausm'"
        det = "ACTIVE"


        command.Connection = connection
        Dim val1 As String = System.DBNull.Value.ToString

        Try
            connection.Open()

            command.CommandText = "INSERT INTO clienttb(clientkey,batch,fname,mname,lname,clientclass,company,socialno,dateofbirth,race,gender,maritalstatus,position,employmenttype,address,aptoffice,floor,city,state,zip," _
            & "primaryphone,fax,primaryphonezone,faxzone,secondaryphone,additionalphone,secondaryphonezone,email,url,worktype,status,nationality,language,photo,signature,biometricsignature,alerttype,tracestatus,traceempregion,sub_ackt,sub_acct,sub_num,sub_val,sub_quan,sub_det,tname) " _
            & "values(@a,@b,@c,@d,@e,@f,@g,@h,@i,@j,@k,@l,@m,@n,@o,@p,@q,@r,@s,@t,@u,@v,@w,@x,@y,@z,@aa,@ab,@ac,@ad,@ae,@af,@ag,@ah,@ai,@aj,@ak,@al,@am,@an,@ao,@ap,@aq,@ar,@as,@af)"
            command.Prepare()
            command.Parameters.Add("@a", IdBox.Text)
            command.Parameters.Add("@b", FileNumberBox.Text)
            command.Parameters.Add("@c", Title.Text)
            command.Parameters.Add("@d", FirstNameBox.Text)
            command.Parameters.Add("@e", Me.MiddleNameBox.Text)
            command.Parameters.Add("@f", LastNameBox.Text)
            command.Parameters.Add("@g", Me.CompanyBox.Text)
            command.Parameters.Add("@h", AddressBox.Text)
            command.Parameters.Add("@i", Me.StateBox.Text)
            command.Parameters.Add("@j", CityBox.Text)
            command.Parameters.Add("@k", ZipBox.Text)
            command.Parameters.Add("@l", PhoneBox.Text)
            command.Parameters.Add("@m", FaxBox.Text)
            command.Parameters.Add("@n", PhoneZoneBox.Text)
            command.Parameters.Add("@o", FaxZoneBox.Text)
            command.Parameters.Add("@p", AmountBox.Text)
            command.Parameters.Add("@q", sub_val)
            command.Parameters.Add("@r", EmailBox.Text)
            command.Parameters.Add("@s", NumberBox.Text)
            command.Parameters.Add("@t", sub_num)
            command.Parameters.Add("@u", UrlBox.Text)
            command.Parameters.Add("@v", QuantityBox.Text)
            command.Parameters.Add("@w", quan)
            command.Parameters.Add("@x", pday)
            command.Parameters.Add("@y", DateTimePicker1.Text)
            ' TypeCombo, not CategoryCombo, supplies @z in this path.
            command.Parameters.Add("@z", TypeCombo.SelectedValue)
            command.Parameters.Add("@aa", NotesBox.Text)
            command.Parameters.Add("@ab", sub_ackk)
            command.Parameters.Add("@ac", mnth)
            command.Parameters.Add("@ad", dday)
            command.Parameters.Add("@ae", yr)
            command.Parameters.Add("@af", tname)

            command.Parameters.Add("@ag", val1)
            command.Parameters.Add("@ah", val1)
            command.Parameters.Add("@ai", val1)
            command.Parameters.Add("@aj", val1)
            command.Parameters.Add("@ak", val1)
            command.Parameters.Add("@al", ext)
            command.Parameters.Add("@am", det)
            command.Parameters.Add("@an", val1)
            command.Parameters.Add("@ao", val1)
            command.Parameters.Add("@ap", val1)

            command.Parameters.Add("@aq", val1)
            command.Parameters.Add("@ar", val1)

            command.Parameters.Add("@as", val1)
            ' The three lookup-named parameters here come from different table entries than in
            ' InsertRecord2.
            command.Parameters.Add(StringTable.GetString(393197014), val1)
            command.Parameters.Add(LookupTables2.GetString(393197012), val1)
            command.Parameters.Add(LookupTables.GetString(393197006), val1)

            If AgreeCheckBox.Checked = True Then
                command.Parameters.Add("@at", DatePicker.Text)
            Else
                command.Parameters.Add("@au", val1)
            End If

            command.ExecuteNonQuery()

        Catch ex As MySqlException

            MsgBox("Program Error: Please Problem With Database Operation Check With Administrator" & ex.Message)

        Finally

            If connection.State <> ConnectionState.Closed Then

                connection.Close()

            End If

        End Try
    End Sub

    ''' <summary>
    ''' Mirrors the checkbox into ComboBox1.Enabled; disabling the combo leaves its selection in
    ''' place.
    ''' </summary>
    Private Sub SyncComboBox1Enabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableComboCheckBox.CheckedChanged
        If EnableComboCheckBox.Checked Then
            ComboBox1.Enabled = True
        Else
            ComboBox1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps OptionBox2.Enabled equal to its checkbox on every change.
    ''' </summary>
    Private Sub SyncOptionBox2Enabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableOption2CheckBox.CheckedChanged
        If EnableOption2CheckBox.Checked Then
            OptionBox2.Enabled = True
        Else
            OptionBox2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Keeps OptionBox3.Enabled equal to its checkbox on every change.
    ''' </summary>
    Private Sub SyncOptionBox3Enabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableOption3CheckBox.CheckedChanged
        If EnableOption3CheckBox.Checked Then
            OptionBox3.Enabled = True
        Else
            OptionBox3.Enabled = False
        End If
    End Sub

    Private Sub SyncCategoryComboEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableCategoryCheckBox.CheckedChanged
        If EnableCategoryCheckBox.Checked Then
            CategoryCombo.Enabled = True
        Else
            CategoryCombo.Enabled = False
        End If
    End Sub

    Private Sub SyncTypeComboEnabled(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EnableTypeCheckBox.CheckedChanged
        If Me.EnableTypeCheckBox.Checked Then
            TypeCombo.Enabled = True
        Else
            TypeCombo.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' "TBA" in StatusName blocks deletion with a warning; otherwise a Yes answer stores the name
    ''' as the search term and removes every row that matches it.
    ''' </summary>
    Private Sub DeleteRecord(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If StatusName.Text.Trim = "TBA" Then
            MessageBox.Show(LookupTables6.GetString(393197002), LookupTables4.GetString(393197361), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            Exit Sub
        End If
        If MessageBox.Show(LookupTables6.GetString(393197001) & StatusName.Text & LookupTables3.GetString(393197001), LookupTables3.GetString(393197000), MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            LastSearchTerm = StatusName.Text
            RemoveMatchingRows()
        End If
    End Sub

    ''' <summary>
    ''' Each pass either removes the current row when StatusName matches the term or moves on with
    ''' AdvanceRecord. With rows A, B, A and term A, pass 1 removes the first A, pass 2 finds B and
    ''' advances, and pass 3 removes the last A. StatusName is read on each pass, so it must follow
    ''' the current record for matches after the first to be found.
    ''' </summary>
    Private Sub RemoveMatchingRows()
        ' Starting at the first row lets the fixed number of passes reach every record.
        DataGrid2.CurrentRowIndex = 0
        DataGrid2.Select(0)
        Dim term As String = LastSearchTerm
        Dim count As Integer = Me.BindingContext(RecordTable).Count
        ' total is taken once, before any removal, so the loop runs once per starting row; with no
        ' rows it runs zero times.
        Dim total As Integer = Me.BindingContext(RecordTable).Count
        Dim n As Integer
        For n = 1 To total
            Dim current As String = StatusName.Text
            ' count is not updated inside the loop, so after the first removal this test depends
            ' only on the name.
            If count > 0 And term = current Then
                ' The grid's current cell gives the position that both the match and the removal
                ' use.
                Dim cell As DataGridCell = DataGrid2.CurrentCell
                Dim rowIndex As Integer = cell.RowNumber
                ' After the removal the following row takes this position, so the loop does not
                ' advance here. The row is taken from the view the grid sorts, not by its index in Rows.
                RecordTable.Rows.Remove(RecordTable.DefaultView(rowIndex).Row)
            Else
                AdvanceRecord()
            End If
        Next
        ' Runs once after the loop, so the shown count reflects every removal together.
        UpdateRowCount()
    End Sub

End Class
End Namespace
