' Loads lookup tables and two grids when the form opens, and lets the user delete rows from, or
' re-query, the second grid's table. On Load, one connection built from the login form's server,
' user and password boxes fills seven DataTables. The combo and list boxes are each bound to their
' own table, while DataGrid2 and most text boxes are bound to the one table that RecordTable then
' refers to. RunSearch later refills that same table with payment agreements matching ClientBox
' and PortfolioBox, which Load bound to DataGrid1's table, and DeleteCurrentRow removes
' DataGrid2's current row from it. Both end by calling UpdateRowCount, which shows the table's
' bound row count.
Option Explicit On
Imports MySql.Data.MySqlClient
Namespace App.Controls
Partial Public NotInheritable Class CodebtorAttorneyForm
    Inherits Form

    ''' <summary>
    ''' Runs once on form Load: it sets up both grids' column styles, fills the tables, then binds
    ''' controls. The bindings come after the Try, so they are reached only when the open and every
    ''' Fill succeeded.
    ''' </summary>
    Private Sub LoadGridData(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim abc As New MySqlConnection
        Dim xyz As New MySqlCommand
        Dim zzz As New MySqlDataAdapter
        Dim dsBal As New DataTable
        Dim dsmst As New DataTable
        Dim dsS As New DataTable
        Dim dsD As New DataTable
        Dim ds1 As New DataTable
        Dim ds2 As New DataTable
        Dim ds3 As New DataTable
        ' Column style for DataGrid1; each DataGridTextBoxColumn shows the table column named by
        ' its MappingName, and NullText is what a cell shows for a DBNull value.
        Dim dtSTBLSTYLE As New DataGridTableStyle
        dtSTBLSTYLE.AlternatingBackColor = System.Drawing.Color.GhostWhite
        dtSTBLSTYLE.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Dim cnmpeproposaldate As New DataGridTextBoxColumn
        cnmpeproposaldate.MappingName = "proposaldate"
        cnmpeproposaldate.HeaderText = "proposaldate"
        cnmpeproposaldate.Width = 130
        cnmpeproposaldate.NullText = "No more"
        cnmpeproposaldate.Alignment = HorizontalAlignment.Left
        cnmpeproposaldate.ReadOnly = True
        dtSTBLSTYLE.GridColumnStyles.Add(cnmpeproposaldate)
        ' The style is added to DataGrid1 before its last four columns; this still works because
        ' the grid holds this same object, so the later GridColumnStyles.Add calls show up in it.
        DataGrid1.TableStyles.Add(dtSTBLSTYLE)

        Dim Cmname As New DataGridTextBoxColumn
        Cmname.MappingName = "customerid"
        Cmname.HeaderText = "Customer name"
        Cmname.Width = 125
        Cmname.NullText = "No more  cust !"
        Cmname.Alignment = HorizontalAlignment.Left
        Cmname.ReadOnly = True
        dtSTBLSTYLE.GridColumnStyles.Add(Cmname)


        Dim Camt As New DataGridTextBoxColumn
        Camt.MappingName = "paymentagreementamount"
        Camt.HeaderText = "paymentagreementamount"
        Camt.Width = 115
        Camt.NullText = "no more  !"
        Camt.Alignment = HorizontalAlignment.Left
        Camt.ReadOnly = True
        dtSTBLSTYLE.GridColumnStyles.Add(Camt)


        Dim Cpayment As New DataGridTextBoxColumn
        Cpayment.Alignment = HorizontalAlignment.Left
        Cpayment.ReadOnly = True
        Cpayment.MappingName = "paymentagreementfrequencyid"
        Cpayment.HeaderText = "paymentagreementfrequencyid"
        Cpayment.Width = 130
        Cpayment.NullText = "no more  !"
        dtSTBLSTYLE.GridColumnStyles.Add(Cpayment)

        Dim Cstartup As New DataGridTextBoxColumn
        Cstartup.MappingName = "startupfee"
        Cstartup.HeaderText = "Set Start up fee"
        Cstartup.Width = 155
        Cstartup.NullText = "no more  !"
        Cstartup.Alignment = HorizontalAlignment.Left
        Cstartup.ReadOnly = True
        dtSTBLSTYLE.GridColumnStyles.Add(Cstartup)
        ' Second style, for DataGrid2, built the same way with the frequency and agent columns.
        Dim gridstyle As New DataGridTableStyle
        gridstyle.AlternatingBackColor = Color.GhostWhite
        gridstyle.SelectionBackColor = Color.LightSteelBlue

        Dim Cames As New DataGridTextBoxColumn
        Cames.MappingName = "frequencyname"
        Cames.HeaderText = "Frequency Name"
        Cames.Width = 130
        Cames.NullText = "No more ! .............."
        Cames.Alignment = HorizontalAlignment.Left
        Cames.ReadOnly = True
        gridstyle.GridColumnStyles.Add(Cames)
        DataGrid2.TableStyles.Add(gridstyle)

        Dim cOCRAmt As New DataGridTextBoxColumn
        cOCRAmt.MappingName = "frequencynumber"
        cOCRAmt.HeaderText = "Freq Number"
        cOCRAmt.Width = 125
        cOCRAmt.NullText = "No more !"
        cOCRAmt.Alignment = HorizontalAlignment.Left
        cOCRAmt.ReadOnly = True
        gridstyle.GridColumnStyles.Add(cOCRAmt)
        Dim cother As New DataGridTextBoxColumn
        cother.MappingName = ""
        cother.HeaderText = ""
        cother.Width = 110
        cother.NullText = ""
        cother.Alignment = HorizontalAlignment.Left
        cother.ReadOnly = True
        gridstyle.GridColumnStyles.Add(cother)
        Dim ces As New DataGridTextBoxColumn
        ces.Alignment = HorizontalAlignment.Left
        ces.ReadOnly = True
        ces.MappingName = "agentname"
        ces.HeaderText = "agent name"
        ces.Width = 130
        ces.NullText = "No more !"
        gridstyle.GridColumnStyles.Add(ces)

        Dim cs As New DataGridTextBoxColumn
        cs.Alignment = HorizontalAlignment.Left
        cs.ReadOnly = True
        cs.MappingName = "adjustfeeagentpercentage"
        cs.HeaderText = "adjust fee agent percentage"
        cs.Width = 160
        cs.NullText = "no more  !"
        gridstyle.GridColumnStyles.Add(cs)
        ' The database name is the login user name and the port is fixed at 3306; the string is
        ' assigned again below with identical text.
        abc.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                               & "uid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                               & "port=3306;" & "pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text

        ' Customer, paymentagreement and agent are each queried more than once so that each bound
        ' control gets its own DataTable. A shared table would share one currency manager in the
        ' form's BindingContext, and picking a row in one combo would move the others.
        Dim comeadd As String = ("SELECT * FROM customer")
        Dim comecnt As String = ("SELECT * FROM paymentagreement")
        Dim comecom As String = ("SELECT * FROM paymentagreementfrequency")
        Dim comecomon As String = ("SELECT * FROM agent")
        Dim comecomonn As String = ("SELECT * FROM customer")
        Dim comecomonon As String = ("SELECT * FROM agent")
        Dim comecomonont As String = ("SELECT * FROM paymentagreement")
        Dim comecomononet As String = ("SELECT * FROM agent")
        abc.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                               & "uid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                               & "port=3306;" & "pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        ' the outer Catch handles a failed Open, the inner one a failed query; Finally closes the
        ' connection either way, and after either failure the handler returns without binding.
        Try
            'opens the mysqlconnection
            abc.Open()
            Try

                'perform select query to retrieve the administration  table details 
                xyz.Connection = abc
                ' One command and one adapter are reused: changing CommandText before each Fill
                ' makes the adapter run the new query on the already open connection. The order is
                ' paymentagreement, paymentagreementfrequency, agent, customer, agent,
                ' paymentagreement, agent.
                xyz.CommandText = comecnt
                zzz.SelectCommand = xyz
                zzz.Fill(dsmst)

                xyz.Connection = abc
                xyz.CommandText = comecom
                zzz.SelectCommand = xyz
                zzz.Fill(dsBal)
                xyz.Connection = abc
                xyz.CommandText = comecomon
                zzz.SelectCommand = xyz
                zzz.Fill(dsS)


                xyz.Connection = abc
                xyz.CommandText = comecomonn
                zzz.SelectCommand = xyz
                zzz.Fill(dsD)
                xyz.Connection = abc
                xyz.CommandText = comecomonon
                zzz.SelectCommand = xyz
                zzz.Fill(ds1)
                xyz.Connection = abc
                xyz.CommandText = comecomonont
                zzz.SelectCommand = xyz
                zzz.Fill(ds2)
                xyz.Connection = abc
                xyz.CommandText = comecomononet
                zzz.SelectCommand = xyz
                zzz.Fill(ds3)
                ' DisplayMember and ValueMember name the same column, so SelectedValue returns the
                ' shown text itself, such as the agent name.
                ComboBox1.DataSource = dsS
                ComboBox1.DisplayMember = "agentname"
                ComboBox1.ValueMember = "agentname"
                ButtonCmdCode.DataSource = dsD
                ButtonCmdCode.DisplayMember = "customerid"
                ButtonCmdCode.ValueMember = "customerid"
                lstCityname.DataSource = ds1
                lstCityname.DisplayMember = "agentname"
                lstCityname.ValueMember = "agentname"
                lstCitycontact.DataSource = ds2
                lstCitycontact.DisplayMember = "customerid"
                lstCitycontact.ValueMember = "customerid"
                cmbCreatedDate.DataSource = ds3
                cmbCreatedDate.DisplayMember = "agentname"
                cmbCreatedDate.ValueMember = "agentname"
            Catch myerror As MySqlException
                'display error message
                MsgBox("Error " & myerror.Message)
                Return
            End Try
        Catch myerror As MySqlException
            'display error message
            MessageBox.Show("Error " & myerror.Message)
            Return
        Finally
            If abc.State <> ConnectionState.Closed Then
                abc.Close()
            End If

        End Try
        ' DataGrid1 shows paymentagreement rows and DataGrid2 shows paymentagreementfrequency
        ' rows.
        DataGrid1.DataSource = dsmst
        DataGrid2.DataSource = dsBal

        ' RecordTable and dsBal are the same DataTable object, so rows that RunSearch or
        ' DeleteCurrentRow put into or take out of RecordTable appear in DataGrid2 and in every
        ' box bound to dsBal.
        AccountTable = dsmst
        RecordTable = dsBal


        ' ClientBox and PortfolioBox follow DataGrid1's current row, since both use dsmst through
        ' the form's BindingContext; RunSearch reads their text as its two filter values.
        ClientBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsmst, "proposaldate"))

        PortfolioBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsmst, "customerid"))
        ' All bindings from here down use dsBal, so moving DataGrid2's current row refreshes each
        ' of these boxes together.
        IdBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementamount"))
        FileNumberBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementfrequencyid"))
        Title.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        FirstNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "frequencyname"))
        LastNameBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        Me.TextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        AddressBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        Me.TextBox3.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "frequencynumber"))
        CityBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementfrequencyid"))
        TextBox4.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "agentname"))
        TextBox5.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        TextBox6.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        TextBox7.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        TextBox8.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementfrequencyid"))
        TextBox9.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        TextBox10.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        TextBox11.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        TextBox12.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        TextBox13.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "agentname"))
        TextBox14.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        Me.TextBox15.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementamount"))
        StatusName.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        Me.TextBox16.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        Me.TextBox17.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementamount"))
        Me.TextBox18.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementfrequencyid"))
        Me.TextBox19.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        Me.TextBox20.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "agentname"))
        TextBox21.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        TextBox22.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        TextBox23.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        TextBox24.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        TextBox25.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        TextBox26.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        Codebtor2City.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementamount"))
        Codebtor2State.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        Codebtor2Zip.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        Codebtor2FirstName.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "startupfee"))
        Codebtor2MiddleName.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "paymentagreementfrequencyid"))
        Codebtor2LastName.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "proposaldate"))
        Codebtor2SocialSecurityNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, "customerid"))
        AttorneyName.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))
        AttorneyAddress.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))
        AttorneyAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))
        AttorneyCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))
        AttorneyState.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))
        AttorneyZip.DataBindings.Add(New System.Windows.Forms.Binding("Text", dsBal, ""))

        AccountTable = dsmst
        RecordTable = dsBal
        ' Text receives the date converted to a string; a picker on the 1st of a month gives the
        ' 15th.
        DatePicker.Text = DateTimePicker1.Value.AddDays(14)

    End Sub
    ''' <summary>
    ''' Count comes from the currency manager for RecordTable, which lists the rows of its default
    ''' view; with three rows the label reads 3 Records Found.....
    ''' </summary>
    Public Sub UpdateRowCount()

        CounterLabel.Text = Me.BindingContext(RecordTable).Count.ToString + " Records Found....."

    End Sub
    ''' <summary>
    ''' Deletes the row selected in DataGrid2, then refreshes the count label; with no rows nothing
    ''' is removed, but the label is still updated.
    ''' </summary>
    Private Sub DeleteCurrentRow(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i As Integer = Me.BindingContext(RecordTable).Count
        Select Case i
            Case Is > 0
                ' RowNumber is a position in DataGrid2's view, so the row is taken from that
                ' view rather than by its index in Rows.
                Dim cr As DataGridCell = Me.DataGrid2.CurrentCell
                ' Rows.Remove takes the row out of the table instead of flagging it Deleted, so
                ' the removal exists only in the in-memory table.
                RecordTable.Rows.Remove(RecordTable.DefaultView(cr.RowNumber).Row)
            Case Else

        End Select
        UpdateRowCount()
    End Sub
    ''' <summary>
    ''' Re-queries paymentagreement by the date and customer in ClientBox and PortfolioBox and loads
    ''' the result into RecordTable, replacing its rows.
    ''' </summary>
    Private Sub RunSearch(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Delete, save and Button6 become usable once a search has been started.
        Button2.Enabled = True
        SaveButton.Enabled = True
        Button6.Enabled = True

        Dim abc As New MySqlConnection
        Dim xyz As New MySqlCommand
        Dim zzz As New MySqlDataAdapter
        ' Clear removes rows but keeps columns, so the grid and text box bindings on this table
        ' stay attached while it is refilled.
        RecordTable.Clear()
        ' Clearing first means DataGrid2 keeps no table style from Load or an earlier search other
        ' than what BuildSecondaryGridStyle gives it.
        DataGrid2.TableStyles.Clear()
        BuildSecondaryGridStyle()
        abc.ConnectionString = "datasource=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                               & "port=3306;" & "username=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                               & "password=" & App.Controls.LoginForm._lastPasswordBox.Text & "" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Dim sqlQuery As String = "SELECT * FROM paymentagreement where proposaldate = ?proposaldate and customerid = ?customerid "
        ' The filter texts are stored in FirstFilter and CurrentUserName before the query runs, so
        ' they are kept even when the query later fails.
        FirstFilter = ClientBox.Text
        CurrentUserName = PortfolioBox.Text
        ' This second assignment replaces the first, so Open uses the server, uid and pwd form.
        abc.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";" _
                               & "uid=" & App.Controls.LoginForm._lastUserBox.Text & ";" _
                               & "port=3306;" & "pwd=" & App.Controls.LoginForm._lastPasswordBox.Text & ";" & ";database=" & App.Controls.LoginForm._lastUserBox.Text
        Try
            'opens the mysqlconnection
            abc.Open()
            Try

                'perform select query to retrieve the administration  table details 
                xyz.Connection = abc
                xyz.CommandText = sqlQuery
                Dim proposalDate As Date
                ' Date.TryParse uses the current culture. Text it accepts is sent as a Date; other
                ' text, such as an empty box, is sent unchanged as a string and compared by the
                ' server.
                If Date.TryParse(ClientBox.Text, proposalDate) Then
                    xyz.Parameters.AddWithValue("?proposaldate", proposalDate)
                Else
                    xyz.Parameters.AddWithValue("?proposaldate", ClientBox.Text)
                End If
                xyz.Parameters.AddWithValue("?customerid", PortfolioBox.Text)
                zzz.SelectCommand = xyz
                ' With no primary key the adapter appends rows, which is why the table was cleared
                ' first; with default adapter settings, any paymentagreement columns the table
                ' lacks are added to it.
                zzz.Fill(RecordTable)


            Catch myerror As MySqlException
                'display error message
                MsgBox("Error " & myerror.Message)
            End Try
        Catch myerror As MySqlException
            'display error message
            MessageBox.Show("Error " & myerror.Message)
        Finally
            If abc.State <> ConnectionState.Closed Then
                abc.Close()
            End If
        End Try
        ' Unlike Load, a failed open or query does not return here, so the cleared table is
        ' counted and the zero-row alert also appears after an error.
        Dim meHead As Integer = Me.BindingContext(RecordTable).Count
        Dim meexp As Integer = CInt(meHead.ToString)
        If meexp = 0 Then
            MessageBox.Show("No more agent found                                           ", "Alert", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

        UpdateRowCount()

    End Sub


End Class
End Namespace
