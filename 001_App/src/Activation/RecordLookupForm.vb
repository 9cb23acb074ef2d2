Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace Activation
Partial Public NotInheritable Class RecordLookupForm

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Shared table that feeds the grid and the three bound text boxes. Searches clear and refill
    ''' this same object, so the grid and the bindings stay attached to it.
    ''' </summary>
    Public Shared ResultsTable As DataTable

    Private Sub ConfirmButton_Click() Handles ConfirmButton.Click
        ' Hides rather than closes, so this instance and the shared table stay alive.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Sets up the grid columns, loads every ProcessCodes row with no date filter, and binds the
    ''' results.
    ''' </summary>
    Private Sub METHODRATES_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim myConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myDataAdapter As New MySqlDataAdapter
        Dim myCustomers As New DataTable


        Dim MethodTableStyle As DataGridTableStyle = New DataGridTableStyle

        MethodTableStyle.AlternatingBackColor = System.Drawing.Color.GhostWhite
        MethodTableStyle.SelectionBackColor = Color.LightSteelBlue
        ' Sorting stays off so a grid row number always equals the table row index;
        ' RemoveRowButton_Click relies on this.
        MethodTableStyle.AllowSorting = False

        Dim DateCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        DateCol.MappingName = "DateAdded"
        DateCol.HeaderText = "DateAdded"
        DateCol.Width = 80
        DateCol.NullText = ""
        DateCol.Alignment = HorizontalAlignment.Left
        DateCol.ReadOnly = True
        MethodTableStyle.GridColumnStyles.Add(DateCol)
        Me.ResultsGrid.TableStyles.Add(MethodTableStyle)

        Dim MICRCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        MICRCol.MappingName = "MICR"
        MICRCol.HeaderText = "MICR Number"
        MICRCol.Width = 125
        MICRCol.NullText = ""
        MICRCol.Alignment = HorizontalAlignment.Left
        MICRCol.ReadOnly = True
        MethodTableStyle.GridColumnStyles.Add(MICRCol)

        Dim MethodCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        MethodCol.Alignment = HorizontalAlignment.Left
        MethodCol.ReadOnly = True
        MethodCol.MappingName = "Method"
        MethodCol.HeaderText = "Method"
        MethodCol.Width = 63
        MethodCol.NullText = ""
        MethodTableStyle.GridColumnStyles.Add(MethodCol)

        Dim BankCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        BankCol.MappingName = "Bank"
        BankCol.HeaderText = "Bank Name"
        BankCol.Width = 95
        BankCol.NullText = ""
        BankCol.Alignment = HorizontalAlignment.Left
        BankCol.ReadOnly = True
        MethodTableStyle.GridColumnStyles.Add(BankCol)

        Dim designationCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        designationCol.MappingName = "designation"
        designationCol.HeaderText = "Designation"
        designationCol.Width = 105
        designationCol.NullText = ""
        designationCol.Alignment = HorizontalAlignment.Left
        designationCol.ReadOnly = True
        MethodTableStyle.GridColumnStyles.Add(designationCol)

        Dim CreatedByCol As DataGridTextBoxColumn = New DataGridTextBoxColumn
        CreatedByCol.MappingName = "CreatedBy"
        CreatedByCol.HeaderText = "Created By"
        CreatedByCol.Width = 65
        CreatedByCol.NullText = ""
        CreatedByCol.Alignment = HorizontalAlignment.Left
        CreatedByCol.ReadOnly = True
        MethodTableStyle.GridColumnStyles.Add(CreatedByCol)

        myConnection.ConnectionString = _
      "Persist Security Info=True;user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
      & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
     & "database=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
     & "server=" & App.Controls.LoginForm._lastServerBox.Text
        Dim sparklystring As String
        sparklystring = "Persist Security Info=True;user id="
        Dim myMainSelectQuery As String
        myMainSelectQuery = "SELECT `BillingDesignationNo` AS designation,`DateAdded`,`MICR`,`Method`,`Bank`,`CreatedBy` FROM `ProcessCodes`"
        myConnection.ConnectionString = _
      "Persist Security Info=True;user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
      & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
     & "database=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
     & "server=" & App.Controls.LoginForm._lastServerBox.Text
        Try
            myConnection.Open()
            ' Query errors get their own message, separate from connection errors; the Finally
            ' closes the connection in both cases.
            Try
                'Create SELECT statement
                myCommand.Connection = myConnection
                myCommand.CommandText = myMainSelectQuery
                myDataAdapter.SelectCommand = myCommand
                myDataAdapter.Fill(myCustomers)
            Catch myException As MySqlException
                MsgBox("There was an error processing the data: " & myException.Message)
            End Try

        Catch myException As MySqlException
            MessageBox.Show("There was an error connecting to the database." & myException.Message)
        Finally
            If myConnection.State <> ConnectionState.Closed Then
                myConnection.Close()
            End If
        End Try
        ' These bindings follow the current row. IdBox shows DateAdded and MicrNumberBox shows
        ' CreatedBy, and the insert routines read these boxes rather than the table.
        IdBox.DataBindings.Add(New Binding("Text", myCustomers, "DateAdded"))
        MethodBox.DataBindings.Add(New Binding("Text", myCustomers, "Method"))
        MicrNumberBox.DataBindings.Add(New Binding("Text", myCustomers, "CreatedBy"))
        ResultsGrid.DataSource = myCustomers
        ResultsTable = myCustomers

        ' Defaults the begin date to two months back, for example 15 March when today is 15 May.
        Me.FromDatePicker.Text = Date.Now.AddMonths(-2).ToShortDateString()

        ' The end date cannot be later than one month before today. The string is converted back
        ' to a Date on assignment.
        Me.ToDatePicker.MaxDate = Date.Now.AddMonths(-1).ToShortDateString()

    End Sub

    Private Sub SearchButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchButton.Click
        ItemsUsed()

    End Sub
    Private Sub ItemsUsed()
        Dim ItemsUsedConnection As New MySqlConnection
        Dim myCommand As New MySqlCommand
        Dim myDataAdapter As New MySqlDataAdapter
        Dim myMainSelectQuery As String
        Dim Commacomma As String = "'"
        ' Clear drops the rows but keeps the columns, so Fill below appends into the same bound
        ' table.
        ResultsTable.Clear()
        Dim Pricecode1 As String = """"
        Dim BeginDate As DateTime = FromDatePicker.Value
        Dim BeginDateDateYear As String = BeginDate.Year
        Dim BeginDateDateMonth As String = BeginDate.Month
        Dim BeginDateDateday As String = BeginDate.Day
        Dim DateSeparator As String = "-"
        ' The parts are not zero-padded, so 5 March 2024 becomes "2024-3-5".
        Dim BeginDateDate As String = BeginDateDateYear & DateSeparator & BeginDateDateMonth & DateSeparator & BeginDateDateday
        Dim EndDate As DateTime = ToDatePicker.Value
        Dim EndDateDateYear As String = EndDate.Year
        Dim EndDateDateMonth As String = EndDate.Month
        Dim EndDateDateday As String = EndDate.Day
        Dim EndDateDate As String = EndDateDateYear & DateSeparator & EndDateDateMonth & DateSeparator & EndDateDateday

        myMainSelectQuery = "SELECT `BillingDesignationNo` AS designation,`DateAdded`,`MICR`,`Method`,`Bank`,`CreatedBy` FROM `ProcessCodes`" & " WHERE `DateAdded`= '" & BeginDateDate & Commacomma & " AND " & Commacomma & EndDateDate & Commacomma & " ORDER BY `BillingDesignationNo`"
        If AdvancedSearchCheckBox.Checked = True Then


            myMainSelectQuery = "SELECT `BillingDesignationNo` AS designation,`DateAdded`,`MICR`,`Method`,`Bank`,`CreatedBy` FROM `ProcessCodes`" & " WHERE `DateAdded`= '" & BeginDateDate & Commacomma & " AND " & Commacomma & EndDateDate & Commacomma & " ORDER BY `BillingDesignationNo`"

        End If

        ItemsUsedConnection.ConnectionString = _
       "Persist Security Info=True;user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
       & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
      & "database=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
      & "server=" & App.Controls.LoginForm._lastServerBox.Text


        Try
            ItemsUsedConnection.Open()
            Try
                'Create SELECT statement
                myCommand.Connection = ItemsUsedConnection
                myCommand.CommandText = myMainSelectQuery
                myDataAdapter.SelectCommand = myCommand
                myDataAdapter.Fill(ResultsTable)
            Catch myException As MySqlException
                MsgBox("There was an error processing the data: " & myException.Message)
            End Try

        Catch myException As MySqlException
            MessageBox.Show("There was an error connecting to the database." & myException.Message)
        Finally
            If ItemsUsedConnection.State <> ConnectionState.Closed Then
                ItemsUsedConnection.Close()
            End If
        End Try
        ' The count comes from the binding manager. It is zero when nothing matched and also when
        ' the query failed, so both cases show this message.
        Dim recordcount As Integer = Me.BindingContext(ResultsTable).Count
        Dim recordcounts As Integer = CInt(recordcount.ToString)
        If recordcounts = 0 Then
            MessageBox.Show("No records found, try changing the date range", "search", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub RemoveRowButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RemoveRowButton.Click
        ' Removes the row from the local table only. No DELETE is sent, and the next search or
        ' load brings the row back.
        Dim recordcount As Integer = Me.BindingContext(ResultsTable).Count
        If recordcount > 0 Then
            Dim Methodrow As DataGridCell = ResultsGrid.CurrentCell()
            Dim CurrentRowIndex As Integer = Methodrow.RowNumber()
            ResultsTable.Rows.RemoveAt(CurrentRowIndex)
        End If


    End Sub

    Private Sub ShowResultsButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowResultsButton.Click
        ' Only Yes starts processing. The notice is shown first, and the work starts on the first
        ' timer tick, 3000 ms later.
        If MessageBox.Show("CONFIRM ADD", "MORGAN", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            NoResultsLabel.Visible = True
            RefreshTimer.Start()
        Else
        End If
    End Sub
    Private Sub ProcessMethodRecords()

        ' Starts from the first row so the bound boxes show row 0 when the loop begins.
        ResultsGrid.CurrentRowIndex = 0
        ResultsGrid.Select(0)
        Dim recordcount As Integer = Me.BindingContext(ResultsTable).Count
        Dim recordcounts As Integer = CInt(recordcount.ToString)
        Dim RecordIndex As Integer
        ' Runs once per listed row. Each pass reads the bound MethodBox for the current row, then
        ' moves to the next row.
        For RecordIndex = 1 To recordcounts Step 1

            ' This is an exact, case-sensitive match. Rows with any other method insert nothing
            ' but still advance the position.
            If MethodBox.Text = "RATES" Then
                InsertMethodRates()
            End If
            If MethodBox.Text = "CHARGES" Then
                InsertMethodCharges()
            End If
            MoveToNextRecord()

        Next
        NoResultsLabel.Visible = False

    End Sub
    Private Sub InsertMethodRates()

        Dim PricerInsertConnection As New MySqlConnection
        Dim PricerInsertCommand As New MySqlCommand
        Dim myDataAdapter As New MySqlDataAdapter
        ' All fourteen rate columns get this value, and CreatedBy gets "N/A".
        Dim MethodDesignation As String = "52"
        Dim EnteredBy As String = "N/A"

        PricerInsertConnection.ConnectionString = _
        "Persist Security Info=True;user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "server=" & App.Controls.LoginForm._lastServerBox.Text

        PricerInsertCommand.Connection = PricerInsertConnection
        PricerInsertCommand.CommandText = "INSERT INTO `MethodRates` ( `Code` , `Rate1` , `Rate2` , `Rate3` , `Rate4` , `Rate5` , `Rate6` , `Rate7` , `Rate8` , `Rate9` , `Rate10` , `Rate11` , `Rate12` , `Rate13` , `Rate14` , `CreatedBy` )" & "VALUES (" & _
        "@Code, @Rate1, @Rate2, @Rate3, @Rate4, @Rate5, @Rate6, @Rate7, @Rate8, @Rate9, @Rate10, @Rate11, @Rate12, @Rate13, @Rate14, @CreatedBy) "
        ' The code comes from IdBox, which holds the current row's DateAdded.
        PricerInsertCommand.Parameters.Add("@Code", IdBox.Text)
        PricerInsertCommand.Parameters.Add("@Rate1", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate2", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate3", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate4", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate5", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate6", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate7", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate8", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate9", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate10", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate11", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate12", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate13", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Rate14", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@CreatedBy", EnteredBy)

        'Insert information from the textboxes into the database.

        Try
            PricerInsertConnection.Open()
            PricerInsertCommand.ExecuteNonQuery()
        Catch myException As MySqlException
            ' A failure here is reported for this row only, and the loop in ProcessMethodRecords
            ' continues with the next row.
            MsgBox("There was an error connecting to the database. " & myException.Message)
        Finally
            If PricerInsertConnection.State <> ConnectionState.Closed Then
                PricerInsertConnection.Close()

            End If
        End Try
        ' Runs whether or not the insert succeeded, because it comes after the Try block.
        MicrNumberBox.Text = "0052"
    End Sub
    Private Sub InsertMethodCharges()

        Dim PricerInsertConnection As New MySqlConnection
        Dim PricerInsertCommand As New MySqlCommand
        Dim myDataAdapter As New MySqlDataAdapter
        ' All eight charge columns get this value.
        Dim MethodDesignation As String = "0"
        Dim EnteredBy As String = "N/A"

        PricerInsertConnection.ConnectionString = _
        "Persist Security Info=True;user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
        & "database=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
        & "server=" & App.Controls.LoginForm._lastServerBox.Text

        PricerInsertCommand.Connection = PricerInsertConnection
        PricerInsertCommand.CommandText = "INSERT INTO `MethodCharges` ( `Code` , `Charge1` , `Charge2` , `Charge3` , `Charge4` , `Charge5` , `Charge6` , `Charge7` , `Charge8` , `CreatedBy` )" & "VALUES (" & _
        "@Code, @Charge1, @Charge2, @Charge3, @Charge4, @Charge5, @Charge6, @Charge7, @Charge8, @CreatedBy) "
        PricerInsertCommand.Parameters.Add("@Code", IdBox.Text)
        PricerInsertCommand.Parameters.Add("@Charge1", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge2", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge3", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge4", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge5", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge6", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge7", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@Charge8", MethodDesignation)
        PricerInsertCommand.Parameters.Add("@CreatedBy", EnteredBy)

        'Insert information from the textboxes into the database.

        Try
            PricerInsertConnection.Open()
            PricerInsertCommand.ExecuteNonQuery()
        Catch myException As MySqlException
            ' A failure here is reported for this row only, and the loop continues with the next
            ' row.
            MsgBox("There was an error connecting to the database. " & myException.Message)
        Finally
            If PricerInsertConnection.State <> ConnectionState.Closed Then
                PricerInsertConnection.Close()

            End If
        End Try
        ' Runs whether or not the insert succeeded.
        MicrNumberBox.Text = "0052"
    End Sub
    Private Sub RefreshTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick


        ' Stopping first makes the tick fire only once per confirmation. If the timer kept
        ' running, it would start the whole insert pass again and add duplicate rows.
        RefreshTimer.Stop()
        ' Runs on the UI thread, so the form does not respond until every row has been processed.
        ProcessMethodRecords()
    End Sub

    Private Sub MoveToNextRecord()
        ' The binding manager keeps Position within the rows, so the final call after the last row
        ' leaves the position on that row.
        Me.BindingContext(ResultsTable).Position = Me.BindingContext(ResultsTable).Position + 1
    End Sub

End Class
End Namespace
