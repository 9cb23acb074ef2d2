' Loads a contact CSV chosen by the user into a grid and a set of bound text boxes, then writes
' one MySQL receipt row for each contact. Button3 picks the file and starts Timer1, whose tick
' runs push_csv_to_sql: it styles the grid, writes a tmp_contact.csv column listing beside the
' source, reads the source through the ODBC text driver, binds the boxes and rewrites each phone
' number. Button1 then shows Panel1 and starts Timer2, whose tick runs go_, which walks every row
' and calls log_ for each one that has an ID. Both walks move the one shared position of
' fullycombodatatable through next_record, so go_ depends on push_csv_to_sql having filled and
' bound that table.
Imports Chilkat
Imports MySql.Data.MySqlClient
Imports System.ComponentModel
Namespace App.Dialogs
Public NotInheritable Class cv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Table shared by the grid, the bound boxes, go_ and next_record; it is set only after every
    ''' binding in push_csv_to_sql succeeds.
    ''' </summary>
    Public Shared fullycombodatatable As DataTable
    ''' <summary>
    ''' Shared dialog whose FileName is read both here and later by the deferred load, so the chosen
    ''' path must stay unchanged until Timer1 ticks.
    ''' </summary>
    Public Shared myfileDIALOG As OpenFileDialog = New OpenFileDialog


    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Me.Hide()

    End Sub


    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        myfileDIALOG.Filter = "CSV Files (*.csv)|*.csv"

        If myfileDIALOG.ShowDialog() = DialogResult.OK And myfileDIALOG.FileName.Trim <> "" Then

            Me.Cursor = Cursors.WaitCursor
            ' The load is deferred to the next Timer1 tick, so this click handler returns before
            ' the long work starts.
            Timer1.Start()


        Else


            Exit Sub

        End If

    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' Stopped before the work so the load runs once per pick; a running timer would keep
        ' firing and repeat it.
        Timer1.Stop()
        push_csv_to_sql()

    End Sub

    Private Sub push_csv_to_sql()

        ' Grid styles are set up before any data is bound, and they map grid columns to CSV header
        ' names.
        F1()




        Dim justFolder As _
        String = System.IO.Path.GetDirectoryName _
        (myfileDIALOG.FileName)


        Dim justFile As _
        String = System.IO.Path.GetFileName _
        (myfileDIALOG.FileName)

        Dim fullyQualifiedFilenameAndFolderName As _
        String = justFolder & ".\" & "tmp_contact.csv"


        ' Any earlier listing is deleted first; if the delete fails, the error is shown and
        ' nothing is loaded.
        If System.IO.File.Exists(fullyQualifiedFilenameAndFolderName) = True Then

            Try

                FileSystem.Kill(fullyQualifiedFilenameAndFolderName)

            Catch ex As Exception

                MsgBox(ex.Message.ToString)

                Exit Sub

            End Try
        End If


        Dim csv As New Chilkat.Csv()

        ' The 1st row of data in the CSV contains column names (field names),
        ' so let's set the HasColumnNames property = True.  If the 1st row
        ' of the CSV contains data as opposed to column names, then set
        ' the HasColumnNames property = False.
        csv.HasColumnNames = True

        ' Load the CSV to begin working with it.
        Dim success As Boolean

        ' Chilkat is used here only to read the header names; the row data is read again later
        ' through ODBC.
        success = csv.LoadFile(myfileDIALOG.FileName)
        If (success <> True) Then
            MsgBox(csv.LastErrorText)
            Exit Sub
        End If


        Dim p1 As String
        Dim p2 As String
        Dim p3 As String
        Dim Csvfieldname As String

        ' The listing opens with the source file name, a fixed field id of 1 and the Numbertodial
        ' field name, followed by one element per header.
        p1 = "<tblOutFields source=""" & justFile & """>"

        p2 = "<tblOutFieldId>1</tblOutFieldId>"

        p3 = "<tblOutFieldname>Numbertodial</tblOutFieldname>"


        ' Creates or overwrites tmp_contact.csv in the source folder.
        Dim sw As New System.IO.StreamWriter(justFolder & "\" & "tmp_contact.csv")
        sw.WriteLine(p1)
        sw.WriteLine(p2)
        sw.WriteLine(p3)
        Dim r As Integer
        Dim c As Int64

        r = 1
        For c = 0 To (csv.NumColumns - 1)

            Csvfieldname = csv.GetColumnName(CInt(c))


            Dim p4 As String

            p4 = "<tblOutField>" & "<CSVincrementalnumber>" & _
            CStr(r) & "</CSVincrementalnumber>" & "<CSVfieldname>" & Csvfieldname.ToString & _
            "</CSVfieldname>" & "</tblOutField>"

            ' Empty header names are skipped, but r still advances, so the numbers follow column
            ' position: headers A, blank, C are listed as 1 and 3.
            If Csvfieldname.ToString <> "" Then
                sw.WriteLine(p4)
            End If


            r = r + 1


        Next
        sw.Close()
        csv.Dispose()

        Dim justFolder_ As String = System.IO.Path.GetDirectoryName(myfileDIALOG.FileName)


        Dim justFile_ As String = System.IO.Path.GetFileName(myfileDIALOG.FileName)

        Dim fullyQualifiedFilenameAndFolderName_ As String

        fullyQualifiedFilenameAndFolderName_ = justFolder_ & ".\" & "contact.csv"

        Dim myDataTable As DataTable

        Try

            ' pushdatatoform returns an empty table when ODBC fails, so a missing Record_ID,
            ' Numbertodial, Status, Last_Note, Phone_Type or Disposition_Date column makes the binding below fail
            ' and lands in the catch.
            myDataTable = pushdatatoform(justFolder, justFile)

            ' Every box binds to the same table through the form's BindingContext, so each shows
            ' the row at the shared current position that next_record advances.
            IDBOX.DataBindings.Add(New Binding("Text", myDataTable, "Record_ID"))
            PHONEBOX.DataBindings.Add(New Binding("Text", myDataTable, "Numbertodial"))
            STATUSBOX.DataBindings.Add(New Binding("Text", myDataTable, "Status"))
            LASTNOTEBOX.DataBindings.Add(New Binding("Text", myDataTable, "Last_Note"))
            PHONETYPEBOX.DataBindings.Add(New Binding("Text", myDataTable, "Phone_Type"))
            DISPODATEBOX.DataBindings.Add(New Binding("Text", myDataTable, "Disposition_Date"))

            fullycombodatatable = myDataTable
            Me.Cursor = Cursors.Default


        Catch err As Exception

            ' Any binding failure, such as a header that does not match, hides the form and stops
            ' here, so the grid is never filled.
            Me.Hide()
            MsgBox("Columns mismatch.  Please use a Contact_Information report export format for your CVS data.", MsgBoxStyle.Exclamation)
            Me.Cursor = Cursors.Default
            Exit Sub

        End Try



        ' The grid binds to the same table object as the boxes, so it follows the same position as
        ' they move.
        DataGrid1.DataSource = fullycombodatatable
        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)


        Dim thecount_ As Integer = Me.BindingContext(fullycombodatatable).Count


        Dim convertedcount As Integer = thecount_.ToString

        ' Runs once per row; on the last pass next_record asks for a position past the end, and
        ' the binding manager keeps it at the last row.
        For i As Integer = 1 To convertedcount

            If Me.PHONEBOX.Text <> "" Then

                ' The first character is always dropped, then separators are stripped: "+1
                ' 222-333-4444" becomes "1 222-333-4444", then "12223334444", which is numeric and
                ' shows as "NUMBER TO DIAL: 12223334444".
                Dim str As String = PHONEBOX.Text.Remove(0, 1)
                Dim b_ As String = Replace(str, "-", "")
                Dim c_ As String = Replace(b_, "(", "")
                Dim d_ As String = Replace(c_, ")", "")
                Dim e_ As String = Replace(d_, " ", "")
                Dim f As String = Replace(e_, ",", "")

                If IsNumeric(f) Then

                    ' The conversion to Long drops leading zeros, so "x0123" ends up as 123.
                    Dim number As Long = f

                    Dim message As String = String.Format("NUMBER TO DIAL: {0}", number)

                    PHONEBOX.Text = message

                End If

            End If

            next_record()

        Next

        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)
        Me.Cursor = Cursors.Default
        Button3.Visible = False
        Button1.Enabled = True


    End Sub

    ''' <summary>
    ''' Builds one table style with five text columns, each mapped by exact header name. The four
    ''' columns added after the style joins the grid still appear, because the style object is
    ''' shared.
    ''' </summary>
    Private Sub F1()

        Dim fulltable As New DataGridTableStyle

        fulltable.AlternatingBackColor = System.Drawing.Color.AliceBlue
        fulltable.SelectionBackColor = System.Drawing.Color.LightSteelBlue

        Dim PREID As New DataGridTextBoxColumn
        PREID.MappingName = "Record_ID"
        PREID.HeaderText = "ID"
        PREID.Width = 40
        PREID.NullText = ""
        PREID.Alignment = HorizontalAlignment.Left
        PREID.ReadOnly = False


        fulltable.GridColumnStyles.Add(PREID)
        DataGrid1.TableStyles.Add(fulltable)


        Dim Phnber As New DataGridTextBoxColumn
        Phnber.MappingName = "Numbertodial"
        Phnber.HeaderText = "Phone Number"
        Phnber.Width = 80
        Phnber.NullText = ""
        Phnber.Alignment = HorizontalAlignment.Left
        Phnber.ReadOnly = False


        fulltable.GridColumnStyles.Add(Phnber)

        Dim count As New DataGridTextBoxColumn
        count.MappingName = "Phone_Type"
        count.HeaderText = "Phone Type"
        count.Width = 90
        count.NullText = ""
        count.Alignment = HorizontalAlignment.Left
        count.ReadOnly = False


        fulltable.GridColumnStyles.Add(count)

        Dim place As New DataGridTextBoxColumn
        place.MappingName = "Disposition_Date"
        place.HeaderText = "Dispo Date"
        place.Width = 80
        place.NullText = ""
        place.Alignment = HorizontalAlignment.Left
        place.ReadOnly = False


        fulltable.GridColumnStyles.Add(place)

        Dim msg As New DataGridTextBoxColumn
        msg.MappingName = "Status"
        msg.HeaderText = "Status"
        msg.Width = 100
        msg.NullText = ""
        msg.Alignment = HorizontalAlignment.Left
        msg.ReadOnly = False

        fulltable.GridColumnStyles.Add(msg)

    End Sub

    ''' <summary>
    ''' The ODBC text driver treats the folder as the database and the file name as a table. Because
    ''' any error is swallowed, the caller receives an empty table in place of an exception.
    ''' </summary>
    Public Function pushdatatoform(ByVal fileloc As String, ByVal filename As String) As DataTable

        Dim csvdatatable As New DataTable()

        Dim FOLDERLOCATION As String = fileloc
        Dim FILENAME1 As String = filename

        Dim CsvFile As String = "Driver={Microsoft Text Driver (*.txt; *.csv)};" & _
                "Dbq=" & FOLDERLOCATION & ";" & "Extensions=asc,csv,tab,txt;"


        Dim CsvConnection As New Odbc.OdbcConnection(CsvFile)


        Try

            Dim filecol As New Odbc.OdbcDataAdapter("SELECT * FROM [" & FILENAME1 & "]", CsvConnection)
            filecol.Fill(csvdatatable)

        Catch sqlex As Exception



        End Try

        Return csvdatatable

    End Function

    Private Sub next_record()

        ' The shared currency manager moves the grid and all bound boxes together; a position past
        ' the last row stays at the last row.
        Me.BindingContext(fullycombodatatable).Position += 1

    End Sub

    ''' <summary>
    ''' Replays the rows from the first one, logging each through the values shown in the bound
    ''' boxes, so the boxes must be bound before this runs.
    ''' </summary>
    Private Sub go_()

        Button1.Enabled = False

        Dim totalrecords As Integer = Me.BindingContext(fullycombodatatable).Count

        ProgressBar1.Maximum = totalrecords
        ProgressBar1.Value = 0

        DataGrid1.CurrentRowIndex = 0
        DataGrid1.Select(0)


        Dim thecount_ As Integer = Me.BindingContext(fullycombodatatable).Count


        Dim convertedcount As Integer = thecount_.ToString


        For party As Integer = 1 To convertedcount

            ' Rows with an empty ID are not logged, but the position and progress still advance
            ' past them.
            If Me.IDBOX.Text <> "" Then


                'get the data from the form
                'disposition notes
                'call_direction (outbound)
                'setup mysql statement
                'for each record in the datatable

                log_()

            End If

            next_record()

            ' After the last row Value equals Count, which is the Maximum set above, so the bar
            ' never exceeds its range.
            ProgressBar1.Value = ProgressBar1.Value + 1
            ' Lets the progress bar repaint between inserts; other queued UI events can also run
            ' at this point.
            System.Windows.Forms.Application.DoEvents()

        Next

        ProgressBar1.Value = 0
        Panel1.Visible = False

        Me.Hide()

        MessageBox.Show("All phone contacts called and disposed!")

    End Sub

    ''' <summary>
    ''' Inserts one tblcontact_receipt row for the record currently shown in the boxes. Each call
    ''' opens and closes its own unpooled connection.
    ''' </summary>
    Private Sub log_()
        Dim session As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As MySqlCommand
        Dim da As MySqlDataAdapter
        Dim timetime As String


        command = New MySqlCommand
        da = New MySqlDataAdapter

        timetime = Date.Now.ToShortTimeString
        Dim Date_ As String = Date.Now.ToShortDateString()
        Dim time_ As String = "00000000"
        Dim Calldir As String = "outbound"


        ' Summary kept as DISPOSITION_NOTES, for example "Type: Mobile | Phone: NUMBER TO DIAL:
        ' 12223334444 | Dispo: ... | Status: ... | Last Note: ...".
        Dim ultracustomertable____ As String = "Type: " & PHONETYPEBOX.Text & " | Phone: " & PHONEBOX.Text & " | Dispo: " & DISPODATEBOX.Text & " | Status: " & STATUSBOX.Text & " | Last Note: " & LASTNOTEBOX.Text


        ' Server, user and password come from the last login; the user name is also used as the
        ' database name.
        session.ConnectionString = "Server=" & App.Controls.LoginForm._lastServerBox.Text & ";Uid=" & App.Controls.LoginForm._lastUserBox.Text & ";Pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";pooling=false;Database=" & App.Controls.LoginForm._lastUserBox.Text & ";"

        command.Connection = session

        Try
            session.Open()

            ' Values are passed as named parameters and matched to the placeholders by name, so
            ' text from the CSV is never spliced into the SQL.
            command.CommandText = "INSERT into tblcontact_receipt(PHONE_NUMBER,TYPE_DESCRIPTION,STATUS_DESCRIPTION,LASTNOTE_DESCRIPTION,DISPOSITION_NOTES,CALL_TIME,CALL_DATE,CALL_USER,CALL_DIRECTION)values(@tblconsentphone_number,@tbltype_descriptionfield,@tblstatus_descriptionfield,@tblstatus_descriptionfield2,@tbldispoField,@calltime,@calldate,@tbluserIDfield,@calldirectiontable)"
            command.Prepare()

            command.Parameters.Add("@txtidfield", Me.IDBOX.Text)
            command.Parameters.Add("@tblcompanyfield", Calldir)
            command.Parameters.Add("@calltime", Date.Now.ToShortTimeString)
            command.Parameters.Add("@calldatetime", Date_ & time_ & timetime)
            command.Parameters.Add("@calldate", Date_.ToString)
            command.Parameters.Add("@tbluserIDfield", App.Controls.LoginForm._lastUserBox.Text)
            command.Parameters.Add("@tblconsentphone_number", PHONEBOX.Text)
            command.Parameters.Add("@tbltype_descriptionfield", PHONETYPEBOX.Text)
            command.Parameters.Add("@tblstatus_descriptionfield", STATUSBOX.Text)
            command.Parameters.Add("@tblstatus_descriptionfield2", LASTNOTEBOX.Text)
            command.Parameters.Add("@tbldispoField", ultracustomertable____)
            command.Parameters.Add("@calldirectiontable", Calldir)
            command.ExecuteNonQuery()

        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Only MySQL errors are caught here; each failed row shows a message and go_ then
            ' moves on to the next row.
            MsgBox("Query Error:  " & ex.Message)

        Finally
            ' Runs whether the insert succeeded or failed, so no connection is left open between
            ' rows.
            If session.State <> ConnectionState.Closed Then
                session.Close()

            End If
        End Try

    End Sub


    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Panel1.Visible = True
        ' As with Timer1, the run is deferred to the tick so the panel appears before go_ blocks.
        Timer2.Start()

    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick

        ' Stopped first so go_ runs once; its DoEvents calls would otherwise let further ticks
        ' start it again.
        Timer2.Stop()

        go_()
    End Sub



End Class
End Namespace
