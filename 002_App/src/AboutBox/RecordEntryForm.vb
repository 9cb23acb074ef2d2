' Collects a three-part value typed into day, month and year boxes and, on save, rewrites the
' matching payment record in the MySQL database. The save handler deletes the Payments row whose
' Pay_No equals MainForm.StatusText and whose Ref_no equals the joined value. It then runs the
' authorization update if checked, always runs the reference and timestamp update, and reloads
' MainForm.DataTable7. Each database method builds its own connection from LoginForm's saved
' server, user and password boxes and closes it in a Finally block. MainForm.NoteBox2 seeds the
' status label on load and receives the joined value after saving.
Imports MySql.Data.MySqlClient
Imports Dialer
Namespace AboutBox
Friend NotInheritable Class RecordEntryForm

    Private Sub RecordEntryForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Shows the value that SaveButton2_Click later overwrites; focusing the day box starts the
        ' auto-advance chain through the month and year boxes.
        Me.StatusLabel2.Text = MainForm.NoteBox2.Text
        Me.DayTextBox2.Focus()
    End Sub

    ''' <summary>
    ''' Marks the payment keyed by MainForm.StatusText as authorized: Val_I becomes "Y", AuthCode
    ''' "AUTHORIZED", DetailsD "Payment Authorized", and Ref_no gets the joined day/month/year text,
    ''' while the other columns copy MainForm box values. It runs only when ActiveCheckBox2 is
    ''' checked.
    ''' </summary>
    Private Sub MySqlUpdatePayment1()

        Dim DBConnection As New MySqlConnection 'mysql database coonection."
        Dim DBCommand As New MySqlCommand 'mysql database command state.
        Dim DataAdapter As New MySqlDataAdapter
        Dim localDate As Date = Date.Now
        Dim strTime As String = localDate.ToShortTimeString()
        Dim localDate1 As Date = Date.Now
        Dim strDate As String = localDate1.ToShortDateString()
        Dim strA As String = "ACTIVE"
        Dim ValidID As String = "Y"
        Dim strname As String = "AUTHORIZED"
        Dim PayDetails As String = "Payment Authorized"

        'connection string.
        DBConnection.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + "; user id=" + LoginForm.SavedUsernameBox.Text + _
        ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=COLLECTIONSMAX;pooling=false"
        ' The password above is wrapped in double quotes with inner quotes doubled, so a password
        ' containing ; or " stays one connection-string value; pooling=false makes each Open start
        ' a fresh connection.
        DBCommand.Connection = DBConnection

        Try
            DBConnection.Open()
            DBCommand.CommandText = "UPDATE Payments set Date_Due=@Date_due,Ref_no=@Value,Val_I=@Val_I,Cust_ID=@Cust_ID," & _
                "AuthCode=@Auth,DetailsD=@TxtDetail,Sales_rep=@Sales_Rep,LastUpdated=@LastUpdated " & _
            "WHERE Pay_No=@Pay_No"
            DBCommand.Prepare()
            ' For example, boxes 12, 05 and 2025 give "12/05/2025"; the only check on these parts
            ' is the numeric test in the TextChanged handlers.
            Dim PayCardN As String = Me.DayTextBox2.Text + "/" + Me.MonthTextBox2.Text + "/" + Me.YearTextBox2.Text
            'add the parameters for the UpdateCommand.
            DBCommand.Parameters.Add("@Pay_No", MainForm.StatusText.ToString())
            DBCommand.Parameters.Add("@Value", PayCardN)
            DBCommand.Parameters.Add("@Cust_ID", MainForm.NameBox.Text)
            DBCommand.Parameters.Add("@Val_I", ValidID)
            DBCommand.Parameters.Add("@Auth", strname)
            DBCommand.Parameters.Add("@TxtDetail", PayDetails)
            DBCommand.Parameters.Add("@Sales_Rep", MainForm.CountryBox.Text)
            DBCommand.Parameters.Add("@LastUpdated", MainForm.QuantityBox.Text)
            DBCommand.Parameters.Add("@Date_due", MainForm.SharedTextBox30.Text)
            DBCommand.Parameters.Add("@Pay_Type", MainForm.AddressBox2.Text)
            ' If no row has that Pay_No, nothing changes and no message appears.
            DBCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            ' Only MySqlException is caught and it is not rethrown, so SaveButton2_Click carries
            ' on with its later steps after a failure here.
            MsgBox("Error connecting to the server: " & myerror.Message)
        Finally
            'you must close the connection 
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()   'close the connection.
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Writes a reference text and the current time into the same payment row. Cust_ID gets the
    ''' logged-in user name, Sales_rep the short time, LastUpdated the date and time joined by a
    ''' space, and Delivery_date the date, all formatted in the current culture. It runs on every
    ''' save.
    ''' </summary>
    Private Sub MySqlUpdatePayment3()

        Dim DBConnection As New MySqlConnection 'mysql database coonection."
        Dim DBCommand As New MySqlCommand 'mysql database command state.
        Dim DataAdapter As New MySqlDataAdapter
        Dim localDate As Date = Date.Now
        Dim strTime As String = localDate.ToShortTimeString()
        Dim localDate1 As Date = Date.Now
        Dim strDate As String = localDate1.ToShortDateString()
        Dim strSep As String = " "
        Dim invKount As String
        'connection string.
        DBConnection.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + "; user id=" + LoginForm.SavedUsernameBox.Text + _
        ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=COLLECTIONSMAX;pooling=false"

        Dim ExpDate As String = DayTextBox2.Text + "/" + MonthTextBox2.Text + "/" + YearTextBox2.Text

        DBCommand.Connection = DBConnection

        ' Only NoteBox2 is trimmed for this test. "Trans Total" yields "Total Transaction
        ' :12/05/2025"; any other note yields "Payment for <note>     Exp Date:12/05/2025" with
        ' five spaces.
        If MainForm.NoteBox2.Text.Trim = "Trans Total" Then

            invKount = "Total Transaction :" + ExpDate

        Else

            invKount = "Payment for " + MainForm.NoteBox2.Text + "     " + "Exp Date:" + ExpDate

        End If

        If DayTextBox2.Text.Trim = "2011" And MonthTextBox2.Text = "10" And YearTextBox2.Text = "2012" Then
            invKount = "Credit Card Details Not Updated:" + MainForm.NoteBox2.Text
        End If

        Try
            DBConnection.Open()
            DBCommand.CommandText = "UPDATE Payments set Cust_ID=@Cust_ID,Sales_rep=@Sales_rep," & _
            "LastUpdated=@LastUpdated,Delivery_date=@Delivery_date,Ref_no=@Ref_no where Pay_No=@Pay_No"
            DBCommand.Prepare()

            'add the parameters for the UpdateCommand.
            DBCommand.Parameters.Add("@Pay_No", MainForm.StatusText.ToString())
            DBCommand.Parameters.Add("@Cust_ID", LoginForm.SavedUsernameBox.Text)
            DBCommand.Parameters.Add("@Sales_rep", Date.Now.ToShortTimeString())
            DBCommand.Parameters.Add("@LastUpdated", strDate + strSep + strTime)
            DBCommand.Parameters.Add("@Delivery_date", strDate.ToString())
            DBCommand.Parameters.Add("@Ref_no", invKount)
            DBCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox("Error updating payment: " & myerror.Message)
        Finally
            'you must close the connection 
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()   'close the connection.
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Reloads MainForm.DataTable7 with the Auth_payments rows for the current Pay_No, plus the
    ''' Status column, so MainForm can show the state left by the updates that run just before it.
    ''' </summary>
    Private Sub Updatetable6()

        Dim localDate As Date = Date.Now
        Dim strTime As String = localDate.ToShortTimeString()
        Dim localDate1 As Date = Date.Now
        Dim strDate As String = localDate1.ToShortDateString()
        Dim con As New MySqlConnection
        Dim cmd As New MySqlCommand
        Dim sdd As New MySqlDataAdapter

        ' Clearing first makes Fill replace the previous payment's rows instead of appending to
        ' them.
        MainForm.DataTable7.Clear()

        Dim str As String
        str = MainForm.StatusText

        Dim query As String
        query = "SELECT Auth_Payments.*,Status from Auth_payments WHERE Pay_No=@Pay_No"

        con.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + "; user id=" + LoginForm.SavedUsernameBox.Text + _
        ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=COLLECTIONSMAX;pooling=false;"

        Try
            con.Open()
            ' The inner Try separates query failures from connection failures so each shows its
            ' own message; the outer Finally still closes the connection in both cases.
            Try
                cmd.Connection = con
                cmd.CommandText = query
                cmd.Parameters.Add("@Pay_No", str)
                sdd.SelectCommand = cmd
                sdd.Fill(MainForm.DataTable7)
            Catch myerror As MySqlException
                MsgBox("Error reading authorizations: " & myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server: " & myerror.Message)

        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

    End Sub

    ''' <summary>
    ''' The placeholder "Put Month" is skipped so the prompt text does not trigger the numeric
    ''' error. Non-numeric input shows an error and clears the box; Clear raises TextChanged again
    ''' with "", which passes the check. Focus moves to MonthTextBox2 once the box holds exactly
    ''' three characters.
    ''' </summary>
    Private Sub DayTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DayTextBox2.TextChanged
        If Me.DayTextBox2.Text = "Put Month" Then
            Exit Sub
        Else
            If DayTextBox2.Text <> "" AndAlso Not IsNumeric(DayTextBox2.Text) Then
                MessageBox.Show("Month must be in Numeric Format", "COLLECTIONSMAX", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.DayTextBox2.Focus()
                Me.DayTextBox2.Clear()
            End If

            If Len(Me.DayTextBox2.Text) = 3 Then
                Me.MonthTextBox2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Same pattern as the day box: the placeholder "Put Year" is exempt, non-numeric text is
    ''' cleared, and focus moves to YearTextBox2 at exactly three characters.
    ''' </summary>
    Private Sub MonthTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonthTextBox2.TextChanged
        If MonthTextBox2.Text = "Put Year" Then
            Exit Sub
        Else
            If MonthTextBox2.Text <> "" AndAlso Not IsNumeric(MonthTextBox2.Text) Then
                MessageBox.Show("Month must be in Numeric Format", "COLLECTIONSMAX", MessageBoxButtons.OK, MessageBoxIcon.Error)
                MonthTextBox2.Focus()
                MonthTextBox2.Clear()
            End If

            If Len(MonthTextBox2.Text) = 3 Then
                YearTextBox2.Focus()
            End If
        End If

    End Sub

    ''' <summary>
    ''' The placeholder "Put Expiry Year" is exempt; a four-character number such as "2025" moves
    ''' focus to SaveButton2 so Enter or Space saves.
    ''' </summary>
    Private Sub YearTextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles YearTextBox2.TextChanged
        If YearTextBox2.Text = "Put Expiry Year" Then
            Exit Sub
        Else
            If YearTextBox2.Text <> "" AndAlso Not IsNumeric(YearTextBox2.Text) Then
                MessageBox.Show("Year must be in Numeric Format", "COLLECTIONSMAX", MessageBoxButtons.OK, MessageBoxIcon.Error)
                YearTextBox2.Focus()
                YearTextBox2.Clear()
            End If

            If Len(YearTextBox2.Text) = 4 Then
                SaveButton2.Focus()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hide keeps the form instance and its box contents; nothing is written to the database.
    ''' </summary>
    Private Sub CancelButton2_Click() Handles CancelButton2.Click
        Me.Hide()
    End Sub

    Private Sub SaveButton2_Click() Handles SaveButton2.Click

        Dim DBConnection As New MySqlConnection 'mysql database coonection."
        Dim DBCommand As New MySqlCommand 'mysql database command state.
        Dim DataAdapter As New MySqlDataAdapter

        Dim ExpDate As String = DayTextBox2.Text + "/" + MonthTextBox2.Text + "/" + YearTextBox2.Text
        ' When all three boxes still show their placeholders, the key becomes "Put Month" alone
        ' rather than the three prompts joined by slashes. That same value is written back to
        ' NoteBox2 at the end.
        If Me.DayTextBox2.Text.Trim = "Put Month" And Me.MonthTextBox2.Text.Trim = "Put Year" And Me.YearTextBox2.Text.Trim = "Put Expiry Year" Then
            ExpDate = "Put Month"
        End If
        'connection string.
        DBConnection.ConnectionString = "server=" + LoginForm.SavedServerBox.Text + "; user id=" + LoginForm.SavedUsernameBox.Text + _
        ";password=" + """" + LoginForm.SavedPasswordBox.Text.Replace("""", """""") + """" + ";database=COLLECTIONSMAX;pooling=false;convert zero datetime=True"
        ' The connection string here also converts zero datetimes, which the update methods'
        ' connections do not.
        DBCommand.Connection = DBConnection
        ' The row is removed only when both Pay_No and Ref_no match; the updates that follow use
        ' Pay_No alone.
        DBCommand.CommandText = "Delete from Payments WHERE Pay_No=@Pay_No and Ref_no= @Txtd"

        DBCommand.Parameters.Add("@Pay_No", MainForm.StatusText.ToString())
        DBCommand.Parameters.Add("@Txtd", ExpDate)

        Try
            DBConnection.Open()
            DBCommand.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("Error connecting to the server: " & myerror.Message)
        Finally
            'you must close the connection 
            If DBConnection.State <> ConnectionState.Closed Then
                DBConnection.Close()   'close the connection.
            End If
        End Try

        ' Order matters: the authorization update sets Ref_no first, then MySqlUpdatePayment3
        ' overwrites Ref_no with its reference text, and only then is DataTable7 reloaded.
        If Me.ActiveCheckBox2.Checked = True Then
            MySqlUpdatePayment1()
        End If
        MySqlUpdatePayment3()
        Updatetable6()
        ' The joined value goes back to NoteBox2, which RecordEntryForm_Load shows the next time
        ' the form loads, and ContextBox reports completion even if a database step showed an
        ' error.
        MainForm.NoteBox2.Text = ExpDate
        Me.Hide()
        MainForm.ContextBox.Text = "DETAILS UPDATED"
    End Sub


End Class
End Namespace
