Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Grids
''' <summary>
''' Batch screen. It loads client rows into the shared table, shows them in the grid and in hidden
''' bound text boxes, then walks every row and writes its phones, address and a note.
''' </summary>
Public NotInheritable Class CreditIntakeForm
    ''' <summary>
    ''' One table for every instance of this form. The grid, the bound text boxes, the delete button
    ''' and the refresh button all use this same object, so it must be refilled in place and never
    ''' replaced while the form is open.
    ''' </summary>
    Public Shared Records As DataTable

#Region " SUB NEW "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region

#Region " LOAD "

    ''' <summary>
    ''' Builds the grid style, fills the table, then binds the text boxes. The bindings must come
    ''' last because they need the columns that the query returns.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Starts the title blink. Each blink timer stops itself and starts the other.
        RedPhaseTimer.Start()

        Dim tablestyle6 As New DataGridTableStyle
        tablestyle6.AlternatingBackColor = Color.GhostWhite
        tablestyle6.SelectionBackColor = Color.LightSteelBlue
        Dim IDColumn As New DataGridTextBoxColumn
        IDColumn.MappingName = "id"
        IDColumn.HeaderText = "ID"
        IDColumn.Width = 90
        ' An empty NullText shows DBNull cells as blank instead of the grid's default null text.
        IDColumn.NullText = ""
        IDColumn.Alignment = HorizontalAlignment.Left
        IDColumn.ReadOnly = True
        tablestyle6.GridColumnStyles.Add(IDColumn)
        Me.ResultsGrid.TableStyles.Add(tablestyle6)
        Dim FirstNameColumn As New DataGridTextBoxColumn
        FirstNameColumn.MappingName = "firstname"
        FirstNameColumn.HeaderText = "First"
        FirstNameColumn.Width = 80
        FirstNameColumn.NullText = ""
        FirstNameColumn.Alignment = HorizontalAlignment.Left
        FirstNameColumn.ReadOnly = True
        tablestyle6.GridColumnStyles.Add(FirstNameColumn)
        Dim LastNameColumn As New DataGridTextBoxColumn
        LastNameColumn.Alignment = HorizontalAlignment.Left
        LastNameColumn.ReadOnly = True
        LastNameColumn.MappingName = "laststatusworked"
        LastNameColumn.HeaderText = "Laststatus"
        LastNameColumn.Width = 80
        LastNameColumn.NullText = ""
        tablestyle6.GridColumnStyles.Add(LastNameColumn)
        Dim BalanceColumn As New DataGridTextBoxColumn
        BalanceColumn.Alignment = HorizontalAlignment.Left
        BalanceColumn.ReadOnly = True
        BalanceColumn.MappingName = "status"
        BalanceColumn.HeaderText = "Status"
        BalanceColumn.Width = 90
        BalanceColumn.NullText = ""
        tablestyle6.GridColumnStyles.Add(BalanceColumn)
        Dim OriginalBalanceColumn As New DataGridTextBoxColumn
        OriginalBalanceColumn.Alignment = HorizontalAlignment.Left
        OriginalBalanceColumn.ReadOnly = True
        OriginalBalanceColumn.MappingName = "originalbalance"
        OriginalBalanceColumn.HeaderText = "Balance"
        OriginalBalanceColumn.Width = 95
        OriginalBalanceColumn.NullText = ""
        tablestyle6.GridColumnStyles.Add(OriginalBalanceColumn)

        Dim componentconnector As New MySqlConnection

        Dim command As New MySqlCommand
        Dim dataadapter As New MySqlDataAdapter
        Dim table As New DataTable
        Dim clientsid As String

        ' The key value comes from MainForm.LastRowCount. One row is returned for each matching
        ' client.
        clientsid = "Select * from client where firstname = @firstname"
        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"
        Try
            componentconnector.Open()

            Try
                command.Connection = componentconnector
                command.CommandText = clientsid
                ' The parameter type is taken from the value's own type.
                command.Parameters.Add("@firstname", MainForm.LastRowCount)
                dataadapter.SelectCommand = command
                dataadapter.Fill(table)
            Catch myerror As MySqlException
                MsgBox("An error has occured. Error Details: " + myerror.Message)
            End Try

        Catch myerror As MySqlException
            MsgBox("Error connecting to the server." + myerror.Message)
        Finally
            ' The connection is closed on every path. With pooling=false, closing ends the server
            ' session.
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try
        ' Grid and text boxes share the same table with no DataMember, so they share one
        ' BindingContext position. Moving the grid row changes what every box shows, and the
        ' reverse is also true.
        ResultsGrid.DataSource = table
        ' The batch loop, delete and refresh work through Records, so it has to be this same table
        ' instance.
        Records = table

        ' Each box holds one column of the current row. The insert methods read these boxes, not
        ' the DataTable, so the current row is the one that gets written.
        Me.IdBox.DataBindings.Add(New Binding("Text", table, "id"))
        Me.AddressBox.DataBindings.Add(New Binding("Text", table, "address"))
        Me.Address2Box.DataBindings.Add(New Binding("Text", table, "address2"))
        Me.CityBox.DataBindings.Add(New Binding("Text", table, "city"))
        Me.StateBox.DataBindings.Add(New Binding("Text", table, "state"))
        Me.ZipBox.DataBindings.Add(New Binding("Text", table, "zip"))
        Me.AssignedToBox.DataBindings.Add(New Binding("Text", table, "assignedto"))
        Me.FirstNameBox.DataBindings.Add(New Binding("Text", table, "firstname"))
        Me.LastNameBox.DataBindings.Add(New Binding("Text", table, "laststatusworked"))
        Me.OriginalBalanceBox.DataBindings.Add(New Binding("Text", table, "originalbalance"))
        Me.DebtTypeBox.DataBindings.Add(New Binding("Text", table, "typeofdebt"))
        Me.PrimaryPhoneBox.DataBindings.Add(New Binding("Text", table, "primaryphone"))
        Me.WorkPhoneBox.DataBindings.Add(New Binding("Text", table, "workphone"))
        Me.SpouseWorkPhoneBox.DataBindings.Add(New Binding("Text", table, "spouseworkphone"))
        Me.BeeperNumberBox.DataBindings.Add(New Binding("Text", table, "beepernumber"))
        Me.CellPhoneBox.DataBindings.Add(New Binding("Text", table, "cellphone"))
        Me.Codebtor1PrimaryPhoneBox.DataBindings.Add(New Binding("Text", table, "codebtor1primaryphone"))
        Me.Codebtor2PrimaryPhoneBox.DataBindings.Add(New Binding("Text", table, "codebtor2primaryphone"))
        Me.Codebtor1SecondaryPhoneBox.DataBindings.Add(New Binding("Text", table, "codebtor1secondaryphone"))
        Me.Codebtor2SecondaryPhoneBox.DataBindings.Add(New Binding("Text", table, "codebtor2secondaryphone"))
        Me.JointPrimaryPhoneBox.DataBindings.Add(New Binding("Text", table, "jointprimaryphone"))
        Me.JointSecondaryPhoneBox.DataBindings.Add(New Binding("Text", table, "jointsecondaryphone"))

    End Sub

#End Region

#Region " TITLE BLINK "

    ''' <summary>
    ''' Half of the blink: red for one interval (500 ms), then BlackPhaseTimer takes over. A full
    ''' red-black cycle lasts one second.
    ''' </summary>
    Private Sub RedPhaseTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RedPhaseTimer.Tick
        ' Stopping first means only one of the two timers is ever running.
        RedPhaseTimer.Stop()
        TitleLabel.ForeColor = Color.Red
        BlackPhaseTimer.Start()
    End Sub

    ''' <summary>
    ''' The other half of the blink: black for 500 ms, then back to red.
    ''' </summary>
    Private Sub BlackPhaseTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BlackPhaseTimer.Tick
        BlackPhaseTimer.Stop()

        TitleLabel.ForeColor = Color.Black

        RedPhaseTimer.Start()
    End Sub

#End Region

#Region " DELETE ROW "

    ''' <summary>
    ''' Removes the row under the grid's current cell from the shared table. The bound boxes then
    ''' move to whatever row is now current.
    ''' </summary>
    Private Sub DeleteButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteButton.Click
        Dim c As DataGridCell = Me.ResultsGrid.CurrentCell
        ' RowNumber is a grid position, so the row is taken from the table's view, which the grid
        ' sorts, rather than by its index in Rows.
        Dim r As Integer = c.RowNumber
        Records.Rows.Remove(Records.DefaultView(r).Row)

    End Sub

#End Region

#Region " FUNCTION "

#Region " RUN JOINT PRIMARY PHONE UPDATE "
    ''' <summary>
    ''' The Do Until with an Exit Do works as an If. The insert runs at most once, and only when the
    ''' box is not blank after trimming. The same pattern is used by every ...function sub below.
    ''' </summary>
    Private Sub jointprimaryphoneupdatefunction()
        Do Until JointPrimaryPhoneBox.Text.Trim = ""
            jointprimaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN JOINT SECONDARY PHONE UPDATE "
    Private Sub jointsecondaryphoneupdatefunction()
        Do Until JointSecondaryPhoneBox.Text.Trim = ""
            jointsecondaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " JOINT SECONDARY PHONE UPDATE "
    ''' <summary>
    ''' Inserts the current row's joint secondary phone as a new phone record. Type is JOINT
    ''' SECONDARY, status NEW, source IMPORT, and the client fields are copied from the bound boxes.
    ''' The other phone inserts below differ only in the type string and the source box.
    ''' </summary>
    Private Sub jointsecondaryphoneupdate()
        Dim phonetype As String = "JOINT SECONDARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        ' Normalises the balance to two decimals before it is sent as text. For example, "1234.5"
        ' becomes "1234.50", and "1234.50" stays the same, so running this in several inserts for
        ' one row gives the same value. A blank balance stays blank.
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            ' CDbl parses with the current culture. Text it cannot parse raises
            ' InvalidCastException, which the MySqlException handler below does not catch.
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        ' Each insert opens its own connection. With pooling=false, every row costs one new server
        ' login for each non-blank phone.
        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.JointSecondaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " JOINT PRIMARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type JOINT PRIMARY and number from
    ''' JointPrimaryPhoneBox.
    ''' </summary>
    Private Sub jointprimaryphoneupdate()
        Dim phonetype As String = "JOINT PRIMARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.JointPrimaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " LOG UPDATE "
    ''' <summary>
    ''' Writes one ACCOUNT IMPORTED note, entered by SYSTEM, for the current row. It runs for every
    ''' row, even when no phone or address was inserted.
    ''' </summary>
    Private Sub logupdate()
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim spacer As String = " "
        Dim notetext As String = "ACCOUNT IMPORTED"
        Dim enteredby As String = "SYSTEM"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO notes (clientid, note, notetime, notedatetime, notedate, enteredby) VALUES (@clientid, @note, @notetime, @notedatetime, @notedate, @enteredby)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@note", notetext)
            ' This reads the clock again, so at a minute boundary notetime can be one minute after
            ' the time inside notedatetime.
            cmds.Parameters.Add("@notetime", System.DateTime.Now.ToShortTimeString)
            ' The short date, a space, then the short time, both in the current culture's format.
            cmds.Parameters.Add("@notedatetime", shortdate & spacer & shortime)
            cmds.Parameters.Add("@notedate", shortdate.ToString)
            cmds.Parameters.Add("@enteredby", enteredby)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured adding the client's note. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " RUN CODEBTOR2 SECONDARY PHONE UPDATE "
    ''' <summary>
    ''' Runs the CODEBTOR2 SECONDARY insert only when that box is not blank.
    ''' </summary>
    Private Sub codebtor2secondaryphoneupdatefunction()
        Do Until Codebtor2SecondaryPhoneBox.Text.Trim = ""
            codebtor2secondaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN CODEBTOR1 SECONDARY PHONE UPDATE "
    Private Sub codebtor1secondaryphoneupdatefunction()
        Do Until Codebtor1SecondaryPhoneBox.Text.Trim = ""
            codebtor1secondaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN CODEBTOR2 PRIMARY PHONE UPDATE "
    Private Sub codebtor2primaryphoneupdatefunction()
        Do Until Codebtor2PrimaryPhoneBox.Text.Trim = ""
            codebtor2primaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN CODEBTOR1 PRIMARY PHONE UPDATE "
    Private Sub codebtor1primaryphoneupdatefunction()
        Do Until Codebtor1PrimaryPhoneBox.Text.Trim = ""
            codebtor1primaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " CODEBTOR2 SECONDARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type CODEBTOR2 SECONDARY.
    ''' </summary>
    Private Sub codebtor2secondaryphoneupdate()
        Dim phonetype As String = "CODEBTOR2 SECONDARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.Codebtor2SecondaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " CODEBTOR1 SECONDARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type CODEBTOR1 SECONDARY.
    ''' </summary>
    Private Sub codebtor1secondaryphoneupdate()
        Dim phonetype As String = "CODEBTOR1 SECONDARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.Codebtor1SecondaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " CODEBTOR2 PRIMARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type CODEBTOR2 PRIMARY.
    ''' </summary>
    Private Sub codebtor2primaryphoneupdate()
        Dim phonetype As String = "CODEBTOR2 PRIMARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.Codebtor2PrimaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " CODEBTOR1 PRIMARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type CODEBTOR1 PRIMARY.
    ''' </summary>
    Private Sub codebtor1primaryphoneupdate()
        Dim phonetype As String = "CODEBTOR1 PRIMARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.Codebtor1PrimaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " RUN CELL PHONE UPDATE "
    Private Sub cellphoneupdatefunction()
        Do Until CellPhoneBox.Text.Trim = ""
            cellphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN BEEPER UPDATE "
    Private Sub beeperupdatefunction()
        Do Until BeeperNumberBox.Text.Trim = ""
            beeperupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN SPOUSE WORK PHONE UPDATE "
    Private Sub spouseworkphoneupdatefunction()
        Do Until SpouseWorkPhoneBox.Text.Trim = ""
            spouseworkphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN WORK PHONE UPDATE "
    Private Sub workphoneupdatefunction()
        Do Until WorkPhoneBox.Text.Trim = ""
            workphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN PRIMARY PHONE UPDATE "
    Private Sub primaryphoneupdatefunction()
        Do Until PrimaryPhoneBox.Text.Trim = ""
            primaryphoneupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " RUN ADDRESS UPDATE "
    Private Sub addressupdatefunction()
        ' The address is written only when street, city, state and zip are all non-blank. Address2
        ' may be blank.
        Do Until AddressBox.Text.Trim = "" Or CityBox.Text.Trim = "" Or StateBox.Text.Trim = "" Or ZipBox.Text.Trim = ""
            addressupdate()
            Exit Do
        Loop
    End Sub
#End Region

#Region " CELL PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type CELL.
    ''' </summary>
    Private Sub cellphoneupdate()
        Dim phonetype As String = "CELL"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.CellPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " BEEPER UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type BEEPER.
    ''' </summary>
    Private Sub beeperupdate()
        Dim phonetype As String = "BEEPER"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.BeeperNumberBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " SPOUSE WORK PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type SPOUSE WORK.
    ''' </summary>
    Private Sub spouseworkphoneupdate()
        Dim phonetype As String = "SPOUSE WORK"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.SpouseWorkPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " WORK PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type WORK.
    ''' </summary>
    Private Sub workphoneupdate()
        Dim phonetype As String = "WORK"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.WorkPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " PRIMARY PHONE UPDATE "
    ''' <summary>
    ''' Same as the joint secondary insert, with type PRIMARY.
    ''' </summary>
    Private Sub primaryphoneupdate()
        Dim phonetype As String = "PRIMARY"
        Dim phonestatus As String = "NEW"
        Dim phonesource As String = "IMPORT"
        Dim balanceamount As Double
        If OriginalBalanceBox.Text.Trim = "" Then
            OriginalBalanceBox.Text = ""
        Else
            balanceamount = CDbl(OriginalBalanceBox.Text)
            OriginalBalanceBox.Text = Format(balanceamount, "0.00")
        End If
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim updatetitle As String = "PHONE UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO phone (clientid, phonenumber, assignedto, phonetype, phonestatus, source, firstname, lastname, originalbalance, typeofdebt) VALUES (@clientid, @phonenumber, @assignedto, @phonetype, @phonestatus, @source, @firstname, @lastname, @originalbalance, @typeofdebt)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@phonenumber", Me.PrimaryPhoneBox.Text)
            cmds.Parameters.Add("@assignedto", Me.AssignedToBox.Text)
            cmds.Parameters.Add("@phonetype", phonetype)
            cmds.Parameters.Add("@phonestatus", phonestatus)
            cmds.Parameters.Add("@source", phonesource)
            cmds.Parameters.Add("@firstname", Me.FirstNameBox.Text)
            cmds.Parameters.Add("@lastname", Me.LastNameBox.Text)
            cmds.Parameters.Add("@originalbalance", Me.OriginalBalanceBox.Text)
            cmds.Parameters.Add("@typeofdebt", Me.DebtTypeBox.Text)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's information. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " ADDRESS UPDATE "
    ''' <summary>
    ''' Inserts the current row's address as a HOME address with status NEW. It stores two dates: a
    ''' culture-independent dateadded and a culture-formatted datestring.
    ''' </summary>
    Private Sub addressupdate()
        Dim addresstype As String = "HOME"
        Dim addressstatus As String = "NEW"
        Dim componentconnector As New MySqlConnection
        Dim cmds As New MySqlCommand
        Dim da As New MySqlDataAdapter
        Dim rightnow As DateTime = System.DateTime.Now
        Dim shortime As String = rightnow.ToShortTimeString
        Dim monthpart As String = System.DateTime.Now.ToString("MM")
        Dim daypart As String = System.DateTime.Now.ToString("dd")
        Dim yearpart As String = System.DateTime.Now.ToString("yyyy")
        Dim shortdate As String = System.DateTime.Now.ToShortDateString
        Dim dash As String = "-"
        ' Four-digit year, two-digit month and two-digit day joined by dashes, the form MySQL
        ' accepts as a date literal in any culture. The three parts come from separate clock
        ' reads, so a run across midnight can mix two days.
        Dim mysqldate As Object = yearpart & dash & monthpart & dash & daypart
        Dim updatetitle As String = "ADDRESS UPDATE"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"

        cmds.Connection = componentconnector

        Try
            componentconnector.Open()
            cmds.CommandText = "INSERT INTO address (clientid, address, address2, city, state, zip, dateadded, datestring, addresstype, addressstatus) VALUES (@clientid, @address, @address2, @city, @state, @zip, @dateadded, @datestring, @addresstype, @addressstatus)"
            cmds.Prepare()
            cmds.Parameters.Add("@clientid", Me.IdBox.Text)
            cmds.Parameters.Add("@address", Me.AddressBox.Text)
            cmds.Parameters.Add("@address2", Me.Address2Box.Text)
            cmds.Parameters.Add("@city", Me.CityBox.Text)
            cmds.Parameters.Add("@state", Me.StateBox.Text)
            cmds.Parameters.Add("@zip", Me.ZipBox.Text)
            cmds.Parameters.Add("@dateadded", mysqldate)
            cmds.Parameters.Add("@datestring", shortdate)
            cmds.Parameters.Add("@addresstype", addresstype)
            cmds.Parameters.Add("@addressstatus", addressstatus)
            cmds.ExecuteNonQuery()
        Catch myerror As MySqlException
            MsgBox("An error has occured updating the client's address. Error Details: " + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#End Region

#Region " MOVE DATAGRID SOURCE TO NEXT ROW "

    ''' <summary>
    ''' Moves the shared position, and so the grid and every bound box, to the next row. On the last
    ''' row the position is clamped to the last index, so the final call in the batch loop leaves it
    ''' there.
    ''' </summary>
    Private Sub Move_Next()
        Me.BindingContext(Records).Position = Me.BindingContext(Records).Position + 1
    End Sub

#End Region

#Region " RELOAD CLIENT ROWS BUTTON "
    ''' <summary>
    ''' Reloads the shared table in place so the grid and bindings stay attached. The key column is
    ''' attorneyssn here, not the one used at load.
    ''' </summary>
    Private Sub RefreshButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshButton.Click
        Dim componentconnector As New MySqlConnection

        Dim command As New MySqlCommand
        Dim dataadapter As New MySqlDataAdapter
        ' The rows are cleared before connecting, so a failed connection or query leaves the grid
        ' empty.
        Records.Clear()
        Dim tablenames As String
        tablenames = "Select * from client where attorneyssn = @attorneyssn"

        componentconnector.ConnectionString = "server=" & LoginForm._lastServerBox.Text & ";" & _
        "user id=" & LoginForm._lastUserBox.Text & ";" & _
        "password=" & LoginForm._lastPasswordBox.Text & ";" & _
        "database=collectionsmax; pooling=false"
        Try
            componentconnector.Open()

            Try
                command.Connection = componentconnector
                command.CommandText = tablenames
                command.Parameters.Add("@attorneyssn", MainForm.LastRowCount)
                dataadapter.SelectCommand = command
                ' Filling Records, not a new table, keeps the same object that the grid, the boxes
                ' and the batch loop use.
                dataadapter.Fill(Records)
            Catch myerror As MySqlException
                MsgBox("An error has occured. Error Details: " + myerror.Message)
            End Try

        Catch myerror As MySqlException
            MessageBox.Show("Error connecting to the server." + myerror.Message)
        Finally
            If componentconnector.State <> ConnectionState.Closed Then
                componentconnector.Close()
            End If
        End Try

    End Sub
#End Region

#Region " NEXT SCREEN "

    ''' <summary>
    ''' Fires once, five seconds after the batch ends. It hides this form and opens the next intake
    ''' screen modally.
    ''' </summary>
    Private Sub DialogTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DialogTimer.Tick
        ' Stopping first keeps the tick from firing again while the modal screen is open.
        DialogTimer.Stop()
        Me.Hide()
        Dim l As New PatientIntakeForm
        l.ShowInTaskbar = False
        ' ShowDialog blocks here until the next screen closes. This form stays hidden.
        l.ShowDialog()
    End Sub

#End Region

#Region " SUBMIT UPDATE BUTTON "

    ''' <summary>
    ''' Only hides the button and sets the message. The batch starts from StartTimer, so this text
    ''' can paint before the long loop blocks the form.
    ''' </summary>
    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        Me.SubmitButton.Visible = False
        Me.MessageLabel.Text = "UPDATING CLIENT CLUSTER"
        StartTimer.Start()

    End Sub

#End Region

#Region " UPDATE CLIENTS "

    ''' <summary>
    ''' Processes every row of Records once, in grid order. For each row it writes the address, up
    ''' to eleven phones and a note, then moves to the next row.
    ''' </summary>
    Private Sub UPDATE_CLIENTS()
        ' Delete and refresh change Records. DoEvents below lets clicks through, so both buttons
        ' are turned off before the loop.
        DeleteButton.Enabled = False
        RefreshButton.Enabled = False
        Dim joe As Integer

        ' The row count at the start fixes both the progress maximum and the number of passes. For
        ' example, 40 rows give 40 passes and a bar from 0 to 40.
        joe = Me.BindingContext(Records).Count

        Me.LoadProgressBar.Maximum = joe
        Me.LoadProgressBar.Value = 0
        ' Every insert reads the current row, so the loop must start at row 0.
        Me.ResultsGrid.CurrentRowIndex = 0
        Me.ResultsGrid.Select(0)
        Dim bmax As Integer = Me.BindingContext(Records).Count

        Dim rowupdatenumber As Integer = CInt(bmax.ToString)
        Dim rowupdateindex As Integer

        ' Every insert for a row must run before Move_Next, because they all read the boxes bound
        ' to the current position.
        For rowupdateindex = 1 To rowupdatenumber
            addressupdatefunction()
            primaryphoneupdatefunction()
            workphoneupdatefunction()
            spouseworkphoneupdatefunction()
            beeperupdatefunction()
            cellphoneupdatefunction()
            codebtor1primaryphoneupdatefunction()
            codebtor2primaryphoneupdatefunction()
            codebtor1secondaryphoneupdatefunction()
            codebtor2secondaryphoneupdatefunction()
            jointprimaryphoneupdatefunction()
            jointsecondaryphoneupdatefunction()
            logupdate()
            Move_Next()

            ' This never goes past Maximum, because the loop runs exactly Maximum times.
            Me.LoadProgressBar.Value = Me.LoadProgressBar.Value + 1
            ' Lets the form repaint the progress bar and blink between rows. The work itself stays
            ' on the UI thread.
            Application.DoEvents()
        Next

        Me.LoadProgressBar.Value = 0

        Me.StatusLabel.Text = "PROCESSING BATCH..."
        Me.MessageLabel.Text = "SYSTEM IDLE"
        Me.StatusLabel.BackColor = Color.Yellow

        ' Hands off to the next screen after DialogTimer's five-second interval.
        DialogTimer.Start()
    End Sub

    ''' <summary>
    ''' A one-shot start, about 500 ms after Submit, so the batch runs only once for each click.
    ''' </summary>
    Private Sub StartTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTimer.Tick
        ' Stopped before the batch, because DoEvents in the loop could otherwise deliver another
        ' tick and start a second batch.
        StartTimer.Stop()
        UPDATE_CLIENTS()

    End Sub

#End Region

End Class
End Namespace
