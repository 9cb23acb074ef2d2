Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form
    Private Sub ExportToExcel()
        Dim rowCount As Integer = Me.BindingContext(MainTable).Count
        ProgressBar1.Maximum = rowCount
        ProgressBar1.Value = 0
        'Start Export To Excel
        Dim app As New Excel.Application()
        Dim wb As Excel.Workbook = app.Workbooks.Add(System.Reflection.Missing.Value)
        Dim ws As Excel.Worksheet = wb.Worksheets(1)
        With ws

            .Columns.ColumnWidth = 30
            ''Add Headers
            .Range("A1").Cells(1, 1) = "Name:"
            .Range("B1").Value = "SSN"
            .Range("B1").Font.Bold = True
            .Range("C1").Value = "DOB"
            .Range("C1").Font.Bold = True
            .Range("D1").Value = "ACH Number"
            .Range("D1").Font.Bold = True
            .Range("E1").Value = "Reference"
            .Range("E1").Font.Bold = True
            .Range("F1").Value = "Address 1:"
            .Range("F1").Font.Bold = True
            .Range("G1").Value = "Address 2:"
            .Range("G1").Font.Bold = True
            .Range("H1").Value = "City"
            .Range("H1").Font.Bold = True
            .Range("I1").Value = "Phone 1:"
            .Range("I1").Font.Bold = True

            Dim i As Integer = 2
            Dim row As DataRow
            For Each row In MainTable.Rows
                .Range("A" & i.ToString).Value = row("Name")
                .Range("B" & i.ToString).Value = row("SSN")
                .Range("C" & i.ToString).Value = row("DOB")
                .Range("D" & i.ToString).Value = row("ACHNumber")
                .Range("E" & i.ToString).Value = row("Reference")
                .Range("F" & i.ToString).Value = row("Address1")
                .Range("G" & i.ToString).Value = row("Address2")
                .Range("H" & i.ToString).Value = row("City")
                i = i + 1
                ProgressBar1.Value = ProgressBar1.Value + 1
            Next
        End With
        app.Visible = False

        wb.SaveAs(Application.StartupPath & "\export.xls", System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, Excel.XlSaveAsAccessMode.xlNoChange, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value, System.Reflection.Missing.Value)
        app.Workbooks.Close()

        app.Application.Quit()

        ws = Nothing
        wb = Nothing
        app = Nothing

        RefreshTimer.Start()
    End Sub
    Private Sub RunComConversion(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        Dim Excelfile As String
        Excelfile = Application.StartupPath + "\export.xls"
        Dim FileToSave As String

        FileToSave = ExportFilePath
        Dim Exapp = CreateObject("Excel.Application", "")
        Dim ExBook = Exapp.Workbooks.Add(Excelfile)
        Exapp.DisplayAlerts = False
        ExBook.SaveAs(FileToSave, -4158)
        ExBook.Close()
        ExBook = Nothing
        Exapp.Quit()
        Exapp = Nothing
        MessageBox.Show("Export to Excel is Complete", "RecBest", MessageBoxButtons.OK, MessageBoxIcon.Information)
        ProgressBar1.Value = 0
        Kill(Excelfile)
    End Sub
    Private Sub LoadSourceData(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        Button6.Enabled = True
        ActionButton.Enabled = True
        Dim DatabaseConnection As MySqlConnection = New MySqlConnection
        Dim DatabaseCommand As MySqlCommand = New MySqlCommand
        Dim DatabaseAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim query As String

        MainTable.Clear()
        DatabaseConnection.ConnectionString = "server='" + App.Controls.LoginForm._lastServerBox.Text + "';" & _
                                   "user id ='" + App.Controls.LoginForm._lastUserBox.Text + "';" & _
                                   "password='" + App.Controls.LoginForm._lastPasswordBox.Text + "';" & _
                                   "database=QUANOVANACCOUNTS;Convert Zero Datetime=yes"
        Dim fnm As String = "SELECT distinct dpa.ID, dpa.Name, dpa.SSN, dpa.DOB, dpa.ACHNumber, dpa.Reference, dpa.Address1, dpa.Address2, dpa.City, dpa.State, dpa.Zip FROM detailpaymenttbl dpa, leadstbl lds, clientstbl cls, paymenttbl pts WHERE "
        query = fnm & "cls.businessname = @BusinessName AND cls.businessnumber = @BusinessNumber AND dpa.LeadID = lds.ID AND lds.ClientNumber = cls.ClientNumber AND pts.PaymentReceivingACHaccount = dpa.ACHNumber AND pts.PaymentReceivingRoutingnumber = dpa.Reference ORDER BY State"
        DatabaseCommand.Parameters.AddWithValue("@BusinessName", ClientBox.Text)
        DatabaseCommand.Parameters.AddWithValue("@BusinessNumber", PortfolioBox.Text)
        DatabaseConnection.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & "; " & _
                                        "User Id=" & App.Controls.LoginForm._lastUserBox.Text & "; " & _
                                        "Password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & _
                                        "database=QUANOVANACCOUNTS;Convert Zero Datetime=yes"
        Try
            DatabaseConnection.Open()
            Try
                DatabaseCommand.Connection = DatabaseConnection
                DatabaseCommand.CommandText = query
                DatabaseAdapter.SelectCommand = DatabaseCommand
                DatabaseAdapter.Fill(MainTable)
            Catch mysqlex As MySqlException
                MsgBox("Rec1 - Error On Client Statistics Database: " & mysqlex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Unable to Connect to Database: " + myerror.Message)
        Finally
            If DatabaseConnection.State <> ConnectionState.Closed Then
                DatabaseConnection.Close()
            End If
        End Try

        Dim rowCount As Integer = Me.BindingContext(MainTable).Count
        Dim num As Integer = CInt(rowCount.ToString)
        If num = 0 Then
            MessageBox.Show("No Cards Have Been Issued to this Client. Please Issue Cards to Clients and Come Back." & vbNewLine & _
                "Make sure that the Client Will Accept the Cards and Deliver the Cards to the Client Before Clicking The > Issue To Client < Button", _
                "Issue To Client", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        UpdateRecordCount2()
    End Sub
    Private Sub OnUnusedClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActionButton.Click
    End Sub
    Private Sub LoadReportData(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        CancelButton.Enabled = True
        ResetButton.Enabled = True
        If ShowHiddenCheckBox.Checked And FilterTextBox.Text.Trim = "Select Name" Then
            MessageBox.Show("Select a Client's Location to Perform this Operation")
            FilterTextBox.Focus()
            Exit Sub
        End If
        If EnableCheckBox.Checked = True Then
            LoadFilteredReport()
            Exit Sub
        End If
        Dim DatabaseConnection As MySqlConnection = New MySqlConnection
        Dim DatabaseCommand As MySqlCommand = New MySqlCommand
        Dim DatabaseAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim filter As String

        DetailTable.Clear()
        filter = "SELECT distinct dpa.ID, dpa.Name, dpa.SSN, dpa.DOB, dpa.ACHNumber, dpa.Reference, dpa.Address1, dpa.Address2, dpa.City, dpa.State, dpa.Zip FROM detailpaymenttbl dpa, leadstbl lds, clientstbl cls, paymenttbl pts WHERE 1 " & _
            "AND pts.PaymentReceivingACHaccount = dpa.ACHNumber AND pts.PaymentReceivingRoutingnumber = dpa.Reference " & _
            "AND lds.BusinessLocation = cls.State AND dpa.LeadID = lds.ID " & _
            "AND lds.ClientNumber = cls.ClientNumber "

        If ShowHiddenCheckBox.Checked Then
            filter = filter & "AND cls.state = @State"
            DatabaseCommand.Parameters.AddWithValue("@State", FilterTextBox.Text)
        End If
        DatabaseConnection.ConnectionString = "server='" + App.Controls.LoginForm._lastServerBox.Text + "';" & _
                                  "user id ='" + App.Controls.LoginForm._lastUserBox.Text + "';" & _
                                  "password='" + App.Controls.LoginForm._lastPasswordBox.Text + "';" & _
                                  "database=QUANOVANACCOUNTS;Convert Zero Datetime=yes"
        Try
            DatabaseConnection.Open()
            Try
                DatabaseCommand.Connection = DatabaseConnection
                DatabaseCommand.CommandText = filter
                DatabaseAdapter.SelectCommand = DatabaseCommand
                DatabaseAdapter.Fill(DetailTable)
            Catch mysqlex As MySqlException
                MsgBox("Rec6 - Error On Client Statistics Database: " & mysqlex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Unable to Connect to Database: " + myerror.Message)
        Finally
            If DatabaseConnection.State <> ConnectionState.Closed Then
                DatabaseConnection.Close()
            End If
        End Try

        Dim rowCount As Integer = Me.BindingContext(DetailTable).Count
        Dim num As Integer = CInt(rowCount.ToString)
        If num = 0 Then
            MessageBox.Show("No Cards Have Been Issued to this Client. Please Issue Cards to Clients and Come Back." & vbNewLine & _
                "Make sure that the Client Will Accept the Cards and Deliver the Cards to the Client Before Clicking The > Issue To Client < Button", _
                "Issue To Client", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        UpdateRecordCount()
    End Sub
    Public Sub UpdateRecordCount()
        StatusLabel.Text = Me.BindingContext(DetailTable).Count & " Records Found"
    End Sub
    Public Sub UpdateRecordCount2()
        CounterLabel.Text = Me.BindingContext(MainTable).Count & " Records Found"
    End Sub
    Private Sub SelectSaveFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        Select Case AppState.ExportType
            Case ""
                MessageBox.Show("Please Select An Export Type (Excel or Word) To Export Data", _
                                "Select Export Type", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            Case Else
                Dim strt As New SaveFileDialog
                If Not strt.ShowDialog() = Windows.Forms.DialogResult.OK Then Return
                ExportFilePath = strt.FileName
                Timer5.Start()
        End Select
    End Sub
    Private Sub ProcessSavedFile(ByVal sender As Object, ByVal e As System.EventArgs) Handles IdleTimer.Tick
        IdleTimer.Stop()
        Dim Excelfile As String
        Excelfile = Application.StartupPath + "\export.xls"
        Dim FileToSave As String

        FileToSave = ExportFilePath
        Dim Exapp = CreateObject("Excel.Application", "")
        Dim ExBook = Exapp.Workbooks.Add(Excelfile)
        Exapp.DisplayAlerts = False
        ExBook.SaveAs(FileToSave, -4158)
        ExBook.Close()
        ExBook = Nothing
        Exapp.Quit()
        Exapp = Nothing
        MessageBox.Show("Export to Excel is Complete", "RecBest", MessageBoxButtons.OK, MessageBoxIcon.Information)
        SecondaryProgress.Value = 0
        Kill(Excelfile)
    End Sub
    Private Sub RemoveSelectedRow(ByVal sender As Object, ByVal e As System.EventArgs) Handles CancelButton.Click
        If Me.BindingContext(DetailTable).Count > 0 Then
            Dim currentCell As DataGridCell = ResultsGrid.CurrentCell
            Dim rowIdx As Integer = currentCell.RowNumber ''gets the current index of the datarow based on the current cell.
            DetailTable.Rows.Remove(DetailTable.DefaultView(rowIdx).Row) ''Removes the row.
        End If
        UpdateRecordCount()
    End Sub
    Private Sub UpdateControlStates(ByVal sender As Object, ByVal e As System.EventArgs) Handles EnableCheckBox.CheckedChanged
        If EnableCheckBox.Checked Then
            PasswordTextBox.Enabled = True
            LogTextBox.Enabled = True
        Else
            PasswordTextBox.Enabled = False
            LogTextBox.Enabled = False
        End If
    End Sub
    Private Sub LoadFilteredReport()
        If PasswordTextBox.Text.Trim = "Select First Name" Then
            MessageBox.Show("Select a First Name to Perform this Operation")
            PasswordTextBox.Focus()
            Exit Sub
        End If


        If LogTextBox.Text.Trim = "Select Last Name" Then
            MessageBox.Show("Select a Last Name to Perform this Operation")
            LogTextBox.Focus()
            Exit Sub
        End If
        Dim DatabaseConnection As MySqlConnection = New MySqlConnection
        Dim DatabaseCommand As MySqlCommand = New MySqlCommand
        Dim DatabaseAdapter As MySqlDataAdapter = New MySqlDataAdapter
        Dim filter As String

        DetailTable.Clear()
        filter = "SELECT distinct dpa.ID, dpa.Name, dpa.SSN, dpa.DOB, dpa.ACHNumber, dpa.Reference, dpa.Address1, dpa.Address2, dpa.City, dpa.State, dpa.Zip FROM detailpaymenttbl dpa, leadstbl lds, clientstbl cls, paymenttbl pts WHERE " _
        & "cls.PostedBy = @PostedBy AND cls.PostedByLast = @PostedByLast"
        DatabaseCommand.Parameters.AddWithValue("@PostedBy", PasswordTextBox.Text)
        DatabaseCommand.Parameters.AddWithValue("@PostedByLast", LogTextBox.Text)
        If ShowHiddenCheckBox.Checked Then
            filter = filter & " AND cls.state = @State"
            DatabaseCommand.Parameters.AddWithValue("@State", FilterTextBox.Text)
        End If

        DatabaseConnection.ConnectionString = "server='" + App.Controls.LoginForm._lastServerBox.Text + "';" & _
                                  "user id ='" + App.Controls.LoginForm._lastUserBox.Text + "';" & _
                                  "password='" + App.Controls.LoginForm._lastPasswordBox.Text + "';" & _
                                  "database=QUANOVANACCOUNTS;Convert Zero Datetime=yes"
        Try
            DatabaseConnection.Open()
            Try
                DatabaseCommand.Connection = DatabaseConnection
                DatabaseCommand.CommandText = filter
                DatabaseAdapter.SelectCommand = DatabaseCommand
                DatabaseAdapter.Fill(DetailTable)
            Catch mysqlex As MySqlException
                MsgBox("Rec7 - Error On Client Statistics Database: " & mysqlex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show("Unable to Connect to Database: " + myerror.Message)
        Finally
            If DatabaseConnection.State <> ConnectionState.Closed Then
                DatabaseConnection.Close()
            End If
        End Try
        Dim rowCount As Integer = Me.BindingContext(DetailTable).Count
        Dim num As Integer = CInt(rowCount.ToString)
        If num = 0 Then
            MessageBox.Show("No Cards Have Been Issued to this Client. Please Issue Cards to Clients and Come Back." & vbNewLine & _
                "Make sure that the Client Will Accept the Cards and Deliver the Cards to the Client Before Clicking The > Issue To Client < Button", _
                "Issue To Client", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        UpdateRecordCount()
    End Sub
End Class
End Namespace
