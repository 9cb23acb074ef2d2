' Loads a tab-separated file the user picks into a DataTable, shows it in a styled DataGrid and
' binds five of its columns to ten text boxes, then runs one pass per record that calls save and
' log routines depending on which bound boxes read MISSING. Control goes from the Browse click to
' the Timer3 tick to BindImportedData, which styles the grid, parses the file and sets the
' bindings. The Run click then runs OnRunClick. ImportedData is the shared state: BindImportedData
' sets it last, and OnRunClick reads it to get the record count from the form's BindingContext.
' Each log routine opens its own MySQL connection from the login form's last-entered values and
' inserts one archive row.
Imports System.IO
Imports System.Text.RegularExpressions
Imports MySql.Data.MySqlClient
Namespace DataEntry
  Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Keeps the filter box enabled exactly when the show-hidden box is checked.
    ''' </summary>
    Private Sub OnEnableCheckChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ShowHiddenCheckBox.CheckedChanged
      If ShowHiddenCheckBox.Checked = True Then
        FilterTextBox.Enabled = True
      Else
        FilterTextBox.Enabled = False
      End If
    End Sub
    ''' <summary>
    ''' Lists every file type. A cancelled dialog or a blank file name does nothing.
    ''' </summary>
    Private Sub OnBrowseClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BrowseButton.Click
      FileDialog.Filter = "All Files (*.*)|*.*"
      If FileDialog.ShowDialog() = DialogResult.OK And FileDialog.FileName.Trim <> "" Then
        ' The file is not read here. Timer3 is started instead, and its tick handler loads the
        ' file once this click handler has returned, with the wait cursor already showing.
        Cursor = Cursors.WaitCursor
        Timer3.Start()
      End If
    End Sub
    ''' <summary>
    ''' Applies the grid style, loads the chosen file and shows it, then binds the boxes that
    ''' OnRunClick reads. The header line must contain DonorID, First_Name, Last_Name, SSN and Sex,
    ''' because the bindings name those columns.
    ''' </summary>
    Private Sub BindImportedData()
      BuildGridStyle()
      Dim importTable As DataTable = LoadCsv(FileDialog.FileName)
      DetailGrid.DataSource = importTable
      Cursor = Cursors.Default
      ' Each of the five columns feeds two boxes: this group of five and the next group of five
      ' bind the same columns in the same order. All of them follow the current row of the same
      ' binding, so they change together when the position moves.
      DEBTORIDBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "DonorID"))
      NEWADDRESSFLAGBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "First_Name"))
      MRTFLAGBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "Last_Name"))
      MAILTO1ADDRESSBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "SSN"))
      MAILTO2ADDRESSBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "Sex"))
      MAILTOCITYBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "DonorID"))
      MAILTOSTATEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "First_Name"))
      MAILTOZIPBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "Last_Name"))
      DPVBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "SSN"))
      ZIP4UPDATEBOX.DataBindings.Add(New System.Windows.Forms.Binding("Text", importTable, "Sex"))
      ' Stored last so OnRunClick can find the same binding through BindingContext.
      ImportedData = importTable

    End Sub

    ''' <summary>
    ''' Builds one editable style of text columns and adds it to DetailGrid. Columns appear in the
    ''' order they are added, so Last Name comes first, and each one is tied to a data column only
    ''' by its MappingName.
    ''' </summary>
    Private Sub BuildGridStyle()
      Dim newDataGridTableStyle1 As New DataGridTableStyle
      newDataGridTableStyle1.AlternatingBackColor = Color.AliceBlue
      newDataGridTableStyle1.SelectionBackColor = Color.LightSteelBlue

      Dim boolCol As New DataGridTextBoxColumn
      boolCol.MappingName = "Last_Name"
      boolCol.HeaderText = "Last Name"
      boolCol.Width = 120
      ' Cells whose value is DBNull show MISSING. This is the same word that OnRunClick tests for
      ' in the bound boxes.
      boolCol.NullText = "MISSING"
      boolCol.Alignment = HorizontalAlignment.Left
      boolCol.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(boolCol)

      Dim intCol As New DataGridTextBoxColumn()
      intCol.MappingName = "First_Name"
      intCol.HeaderText = "First Name"
      intCol.Width = 120
      intCol.NullText = "MISSING"
      intCol.Alignment = HorizontalAlignment.Left
      intCol.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(intCol)

      Dim strCol As New DataGridTextBoxColumn()
      strCol.MappingName = "Address_1"
      strCol.HeaderText = "Address1"
      strCol.Width = 200
      strCol.NullText = "MISSING"
      strCol.Alignment = HorizontalAlignment.Left
      strCol.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(strCol)

      Dim City As New DataGridTextBoxColumn()
      City.MappingName = "City"
      City.HeaderText = "City"
      City.Width = 150
      City.NullText = "MISSING"
      City.Alignment = HorizontalAlignment.Left
      City.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(City)

      Dim State As New DataGridTextBoxColumn()
      State.MappingName = "State"
      State.HeaderText = "State"
      State.Width = 120
      State.NullText = "MISSING"
      State.Alignment = HorizontalAlignment.Left
      State.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(State)

      Dim Zip As New DataGridTextBoxColumn()
      Zip.MappingName = "Zip"
      Zip.HeaderText = "Zip"
      Zip.Width = 100
      Zip.NullText = "MISSING"
      Zip.Alignment = HorizontalAlignment.Left
      Zip.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Zip)

      Dim Extra_1 As New DataGridTextBoxColumn()
      Extra_1.MappingName = "Extra_1"
      Extra_1.HeaderText = "Extra 1"
      Extra_1.Width = 100
      Extra_1.NullText = "MISSING"
      Extra_1.Alignment = HorizontalAlignment.Left
      Extra_1.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Extra_1)


      Dim date2 As New DataGridTextBoxColumn()
      date2.MappingName = "Date"
      date2.HeaderText = "Date"
      date2.Width = 75
      date2.NullText = "MISSING"
      date2.Alignment = HorizontalAlignment.Left
      date2.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(date2)

      Dim Donation As New DataGridTextBoxColumn()
      Donation.MappingName = "Donation"
      Donation.HeaderText = "Donation"
      Donation.Width = 180
      Donation.NullText = "MISSING"
      Donation.Alignment = HorizontalAlignment.Left
      Donation.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Donation)

      Dim Home_Phone As New DataGridTextBoxColumn()
      Home_Phone.MappingName = "Home_Phone"
      Home_Phone.HeaderText = "Home_Phone"
      Home_Phone.Width = 120
      Home_Phone.NullText = "MISSING"
      Home_Phone.Alignment = HorizontalAlignment.Left
      Home_Phone.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Home_Phone)

      Dim Company As New DataGridTextBoxColumn()
      Company.MappingName = "Company"
      Company.HeaderText = "Company"
      Company.Width = 200
      Company.NullText = "MISSING"
      Company.Alignment = HorizontalAlignment.Left
      Company.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Company)

      Dim Address_2 As New DataGridTextBoxColumn()
      Address_2.MappingName = "Address_2"
      Address_2.HeaderText = "Address 2"
      Address_2.Width = 175
      Address_2.NullText = "MISSING"
      Address_2.Alignment = HorizontalAlignment.Left
      Address_2.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Address_2)

      Dim Country As New DataGridTextBoxColumn()
      Country.MappingName = "Country"
      Country.HeaderText = "Country"
      Country.Width = 150
      Country.NullText = "MISSING"
      Country.Alignment = HorizontalAlignment.Left
      Country.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Country)

      Dim Status As New DataGridTextBoxColumn()
      Status.MappingName = "Status"
      Status.HeaderText = "Status"
      Status.Width = 150
      Status.NullText = "MISSING"
      Status.Alignment = HorizontalAlignment.Left
      Status.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Status)

      Dim Memo As New DataGridTextBoxColumn()
      Memo.MappingName = "Memo"
      Memo.HeaderText = "Memo"
      Memo.Width = 150
      Memo.NullText = "MISSING"
      Memo.Alignment = HorizontalAlignment.Left
      Memo.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Memo)

      Dim Extra_2 As New DataGridTextBoxColumn()
      Extra_2.MappingName = "Extra_2"
      Extra_2.HeaderText = "Extra 2"
      Extra_2.Width = 150
      Extra_2.NullText = "MISSING"
      Extra_2.Alignment = HorizontalAlignment.Left
      Extra_2.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Extra_2)

      Dim Extra_3 As New DataGridTextBoxColumn()
      Extra_3.MappingName = "Extra_3"
      Extra_3.HeaderText = "Extra 3"
      Extra_3.Width = 150
      Extra_3.NullText = "MISSING"
      Extra_3.Alignment = HorizontalAlignment.Left
      Extra_3.ReadOnly = False
      newDataGridTableStyle1.GridColumnStyles.Add(Extra_3)

      DetailGrid.TableStyles.Add(newDataGridTableStyle1)
    End Sub


    ''' <summary>
    ''' Passes Chr(9), the tab character, as the delimiter, so the file must be tab-separated even
    ''' though the method is named for CSV.
    ''' </summary>
    Public Function LoadCsv(ByVal path As String) As DataTable
      Return ParseCsv(path, Chr(9))
    End Function

    ''' <summary>
    ''' Reads the file line by line: the first line gives the column names, and every later line
    ''' becomes one row. The delimiter is used as a regular expression, and quotes get no special
    ''' treatment.
    ''' </summary>
    Public Function ParseCsv(ByVal path As String, ByVal delimiter As String) As DataTable
      Dim table As New DataTable
      Dim headerRead As Boolean = False
      Using reader As New StreamReader(path)
        ' Peek returns -1 at end of stream, so the loop stops after the last line. An empty file
        ' gives a table with no columns and no rows.
        While reader.Peek >= 0
          Dim current As String() = Regex.Split(reader.ReadLine, delimiter)
          If headerRead = False Then
            For Each column In current
              ' A repeated header name makes Columns.Add throw a DuplicateNameException, which
              ' ends the load.
              table.Columns.Add(column)
            Next
            headerRead = True
          Else
            Dim row As DataRow = table.NewRow
            ' Fields are taken up to the header's column count. Extra fields on a line are
            ' dropped, and a line with fewer fields throws IndexOutOfRangeException.
            For i As Integer = 0 To table.Columns.Count - 1
              row(i) = current(i)
            Next
            table.Rows.Add(row)
          End If
        End While
      End Using

      Return table

    End Function

    Private Sub OnProgressComplete(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer3.Tick
      ' The timer is stopped first so the tick fires only once per Browse.
      Timer3.Stop()
      BindImportedData()
    End Sub
    ''' <summary>
    ''' Goes back to the first record, then repeats the checks once per record. The checks read the
    ''' bound boxes, which show the current row of ImportedData's binding, and the progress bar
    ''' advances by one per pass.
    ''' </summary>
    Private Sub OnRunClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ExecuteRouteButton.Click
      DetailGrid.CurrentRowIndex = 0
      DetailGrid.Select(0)
      ' recordCount, dgRowCount and rows all hold the same binding count. With no rows the loop
      ' body never runs and the bar's Maximum is 0.
      Dim recordCount As Integer = Me.BindingContext.Item(ImportedData).Count
      Dim dgRowCount As Integer = Integer.Parse(recordCount.ToString())
      Dim rows As Integer = Me.BindingContext.Item(ImportedData).Count
      ProgressBar3.Maximum = rows
      ProgressBar3.Value = 0

      For i = 1 To dgRowCount
        ' Each check below has the same shape: if the box text, trimmed and upper-cased, equals
        ' MISSING, the block under the first label runs; otherwise control jumps to the next
        ' check. For example, " missing " matches.
        If NEWADDRESSFLAGBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo fname
        Else
          GoTo phn
        End If
fname:  SaveRecordWithFields()
        SaveRecordWithDateKey()
        SaveConcatenatedRecord()
phn:    If MRTFLAGBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo lname
        Else
          GoTo ss
        End If

lname:  SaveStatusRecord()
        SaveTimestampedEntry()
' This check and the next one both test DPVBOX, so a MISSING value there runs both the ssn block
' and the sta block.
ss:     If DPVBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo ssn
        Else
          GoTo stat
        End If

ssn:    SaveStatusRecord()
        SaveTimestampedEntry()
stat:   If DPVBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo sta
        Else
          GoTo hmc
        End If
sta:    SaveRecordWithValue()
        SaveDatedRecord()
' The next six checks all test ZIP4UPDATEBOX. When it reads MISSING, the hmscd, hms, sex, a, b,
' asd and upd blocks all run in order within the same pass, and when it does not, none of them
' runs.
hmc:    If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo hmscd
        Else
          GoTo hmscd1

        End If

hmscd:  SaveTwoFieldRecord()
        SaveRecordWithDateKey()
        SaveTimestampedRecord()
hmscd1: If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo hms
        Else
          GoTo hmscd11
        End If
hms:    SaveTwoFieldRecord()
        SaveNamedRecord()
        SaveRecordWithDateKey()
        LogSummaryToDatabase()
        SaveTimestampedRecord()
hmscd11: If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo sex
        Else
          GoTo scde
        End If
sex:    SaveThreeFieldRecord()
        SaveRecordWithDateKey()
        LogImportToDatabase()
scde:
        If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo a
        Else
          GoTo scde1
        End If

a:      SaveTwoFieldRecord()
        SaveThreeFieldRecord()
        SaveRecordWithDateKey()
        LogImportToDatabase()
        SaveTimestampedRecord()
scde1:  If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo b
        Else
          GoTo thn
        End If
b:      SaveThreeFieldRecord()
        SaveNamedRecord()
        SaveRecordWithDateKey()
        LogSummaryToDatabase()
        LogImportToDatabase()
thn:    If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo asd
        Else
          GoTo zp
        End If

asd:    SaveThreeFieldRecord()
        SaveNamedRecord()
        SaveTwoFieldRecord()
        SaveRecordWithDateKey()
        SaveConcatenatedRecord()
zp:     If ZIP4UPDATEBOX.Text.Trim.ToUpper = "MISSING" Then
          GoTo upd
        Else
          GoTo brk
        End If

upd:    SaveNamedRecord()
        SaveRecordWithDateKey()
        LogSummaryToDatabase()

' Every path through the checks ends here, so this runs once per pass. After the last pass the bar
' reaches its Maximum and is then reset to 0.
brk:    MoveToNextRecord()
        ProgressBar3.Value = ProgressBar3.Value + 1
      Next
      ProgressBar3.Value = 0
      MessageBox.Show("Completed Executing the process...", "RalvoRia", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    ''' <summary>
    ''' Inserts one archive row for the current record. DonorName gets the fixed text 8, Total gets
    ''' the short date, and ActionTaken is built from MAILTOCITYBOX and MAILTOSTATEBOX, which are
    ''' bound to DonorID and First_Name.
    ''' </summary>
    Private Sub LogImportToDatabase()
      Dim connection As New MySqlConnection
      Dim command As New MySqlCommand
      Dim adapter As New MySqlDataAdapter
      Dim year As String = "8"
      Dim time As String = Date.Now.ToShortTimeString
      Dim day As String = Date.Now.ToShortDateString
      Dim month As String = "20"
      Dim year1 As String = "Reconstructing 100 years old records of" & MAILTOCITYBOX.Text & " due to deletion of >5 years old records." & MAILTOSTATEBOX.Text
      ' The server, user and password are read from the login form's last-entered text boxes, so
      ' that form must still hold them. The database name and the 30-second timeout are fixed.
      connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
      & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
      & "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
      & "database=QUANOVANACCOUNTS; " _
      & "connection timeout=30"
      command.Connection = connection
      Try
        connection.Open()

        command.CommandText = "insert into Eltetoarchive.dbo.[Archive] (DonorId,Donor_Name,Date,Time,Total,Action_Taken) values (@DonorId,@DonorName,@DateTime,@Time,@Total,@ActionTaken)"
        command.Prepare()

        command.Parameters.Add("@DonorId", DEBTORIDBOX.Text)
        command.Parameters.Add("@DonorName", year)
        command.Parameters.Add("@Time", Date.Now.ToShortTimeString)
        ' The DateTime value is the short date, then 20, then the short time, joined with no
        ' separators.
        command.Parameters.Add("@DateTime", day & month & time)
        command.Parameters.Add("@Total", day.ToString)
        command.Parameters.Add("@ActionTaken", year1)
        command.ExecuteNonQuery()

      Catch ex As MySql.Data.MySqlClient.MySqlException
        MsgBox("There was an error inserting a record due to following reason" & ex.Message)
      Finally

        ' Closing in Finally releases the connection whether the insert worked or failed, and a
        ' connection that never opened is left alone.
        If connection.State <> ConnectionState.Closed Then
          connection.Close()

        End If
      End Try

    End Sub
    ''' <summary>
    ''' Same insert as LogImportToDatabase, except that DonorName is 18, the DateTime text has
    ''' Modified between the date and the time, and ActionTaken names the values in
    ''' MAILTO1ADDRESSBOX and MAILTO2ADDRESSBOX, which are bound to SSN and Sex.
    ''' </summary>
    Private Sub LogSummaryToDatabase()
      Dim connection As New MySqlConnection
      Dim command As New MySqlCommand
      Dim adapter As New MySqlDataAdapter
      Dim year As String = "18"
      Dim time As String = Date.Now.ToShortTimeString
      Dim day As String = Date.Now.ToShortDateString
      Dim month As String = "Modified"
      Dim year1 As String = "SSN number is modified for " & MAILTO1ADDRESSBOX.Text & " with " & MAILTO2ADDRESSBOX.Text & " by the user"

      ' Uses the same login-form connection values as LogImportToDatabase. The login form must
      ' therefore hold them whenever OnRunClick reaches a block that calls this method.
      connection.ConnectionString = "user id=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
   & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" _
   & "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
   & "database=QUANOVANACCOUNTS; " _
   & "connection timeout=30"
      command.Connection = connection
      Try
        connection.Open()

        command.CommandText = "insert into Eltetoarchive.dbo.[Archive] (DonorId,Donor_Name,Date,Time,Total,Action_Taken) values (@DonorId,@DonorName,@DateTime,@Time,@Total,@ActionTaken)"
        command.Prepare()

        command.Parameters.Add("@DonorId", DEBTORIDBOX.Text)
        command.Parameters.Add("@DonorName", year)
        command.Parameters.Add("@Time", Date.Now.ToShortTimeString)
        command.Parameters.Add("@DateTime", day & month & time)
        command.Parameters.Add("@Total", day.ToString)
        command.Parameters.Add("@ActionTaken", year1)
        command.ExecuteNonQuery()

      Catch ex As MySql.Data.MySqlClient.MySqlException
        MsgBox("There was an error inserting a record due to following reason" & ex.Message)
      Finally

        If connection.State <> ConnectionState.Closed Then
          connection.Close()

        End If
      End Try
    End Sub
  End Class
End Namespace
