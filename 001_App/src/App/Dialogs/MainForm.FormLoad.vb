' When the main form loads, one handler sets up column layouts for four data grids and opens a
' single MySQL connection. The connection is built from the server, user and password text held on
' the login form. Eight in-memory tables are then filled one query after another, and handed to
' the grids, to seven combo boxes and to many text boxes. Controls bound to the same table
' instance share one row position, so each grid's selection drives the text boxes bound to its
' table. Three of the tables are also kept in form fields for other members of the class to use.
Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs on the form's Load event. MySQL failures are shown in a message box and do not stop the
    ''' form from loading. The binding steps after the Try block run either way, on whatever rows
    ''' arrived, so the form opens even when grids and lists end up empty. Exceptions of other types
    ''' are not caught here. The Finally block still closes the connection before such an exception
    ''' leaves the handler.
    ''' </summary>
    Private Sub LoadGridData(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Create the connection
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        ' Create the command
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        ' Create the Adapter
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Every table starts with no columns and no rows. Fill creates the columns from the query
        ' result and adds the rows. A table whose query never runs, because an earlier one failed,
        ' stays empty but is still bound further down.
        Dim codeTable As New DataTable
        Dim recordTable As New DataTable
        Dim groupTable As New DataTable
        ' This single instance is given to four combo boxes below. As a result, those four share
        ' one row position.
        Dim lookupTable As New DataTable
        ' sortTable and optionTable are separate instances. SortCombo and OptionCombo therefore
        ' keep independent positions even if their rows match.
        Dim sortTable As New DataTable
        Dim optionTable As New DataTable
        Dim filterTable As New DataTable
        ' Feeds ResultsGrid and every text box bound from ServerBox to the end of the handler, so
        ' it carries by far the most bindings.
        Dim detailTable As New DataTable

        ' Layout for CodesGrid. Rows alternate between the default back color and AliceBlue, and
        ' the selected row shows LightSteelBlue. A grid with a matching table style displays only
        ' the columns added to that style, in the order added. CodesGrid therefore shows three
        ' columns however many the query returns.
        Dim style1 As New DataGridTableStyle
        style1.AlternatingBackColor = Color.AliceBlue
        style1.SelectionBackColor = Color.LightSteelBlue
        ' A column style finds its data by MappingName, which must equal a column name in the
        ' bound table. Width is in pixels. NullText is what a database null cell displays.
        ' ReadOnly blocks editing inside the grid.
        Dim column1 As New DataGridTextBoxColumn
        column1.MappingName = LookupTables.GetString(393195795)
        column1.HeaderText = StringTable.GetString(393195831)
        column1.Width = 190
        column1.NullText = StringTables.GetString(1577521140)
        column1.Alignment = HorizontalAlignment.Left
        column1.ReadOnly = True
        style1.GridColumnStyles.Add(column1)
        ' The style is attached after its first column but before the other two. GridColumnStyles
        ' is a live collection, so column2 and column3 added afterwards still appear in CodesGrid.
        Me.CodesGrid.TableStyles.Add(style1)
        Dim column2 As New DataGridTextBoxColumn
        column2.MappingName = LookupTables3.GetString(393196858)
        column2.HeaderText = LookupTables7.GetString(393196747)
        column2.Width = 150
        column2.NullText = LookupTables2.GetString(393197357)
        column2.Alignment = HorizontalAlignment.Left
        column2.ReadOnly = True
        style1.GridColumnStyles.Add(column2)
        Dim column3 As New DataGridTextBoxColumn
        column3.MappingName = LookupTables2.GetString(393195914)
        column3.HeaderText = LookupTables5.GetString(393195907)
        column3.Width = 90
        column3.NullText = LookupTables4.GetString(393197363)
        column3.Alignment = HorizontalAlignment.Left
        column3.ReadOnly = True
        style1.GridColumnStyles.Add(column3)

        ' Layout for RecordsGrid, with nine columns from column4 through column12. Colors match
        ' the CodesGrid style.
        Dim style2 As New DataGridTableStyle
        style2.AlternatingBackColor = Color.AliceBlue
        style2.SelectionBackColor = Color.LightSteelBlue
        ' Attached before any of its columns exist. The columns added below still take effect
        ' because the grid holds the same style object.
        Me.RecordsGrid.TableStyles.Add(style2)
        ' Clicking a header does not reorder rows, so the grid keeps the row order the query
        ' returned.
        style2.AllowSorting = False
        Dim column4 As New DataGridTextBoxColumn
        column4.MappingName = StringTable.GetString(393197309)
        column4.HeaderText = LookupTables4.GetString(393197070)
        column4.Width = 125
        column4.NullText = LookupTables3.GetString(393197369)
        column4.Alignment = HorizontalAlignment.Left
        column4.ReadOnly = True
        style2.GridColumnStyles.Add(column4)
        Dim column5 As New DataGridTextBoxColumn
        column5.MappingName = LookupTables3.GetString(393197402)
        column5.HeaderText = LookupTables7.GetString(393197345)
        column5.Width = 150
        column5.NullText = LookupTables2.GetString(393197357)
        column5.Alignment = HorizontalAlignment.Left
        column5.ReadOnly = True
        style2.GridColumnStyles.Add(column5)
        Dim column6 As New DataGridTextBoxColumn
        column6.MappingName = LookupTables2.GetString(393197420)
        column6.HeaderText = LookupTables5.GetString(393197297)
        column6.Width = 150
        column6.NullText = LookupTables7.GetString(393197369)
        column6.Alignment = HorizontalAlignment.Left
        column6.ReadOnly = True
        style2.GridColumnStyles.Add(column6)
        Dim column7 As New DataGridTextBoxColumn
        column7.MappingName = LookupTables7.GetString(393197105)
        column7.HeaderText = LookupTables6.GetString(393196442)
        column7.Width = 150
        column7.NullText = LookupTables5.GetString(393197341)
        column7.Alignment = HorizontalAlignment.Left
        column7.ReadOnly = True
        style2.GridColumnStyles.Add(column7)
        Dim column8 As New DataGridTextBoxColumn
        column8.MappingName = LookupTables5.GetString(393196982)
        column8.HeaderText = LookupTables3.GetString(393196966)
        column8.Width = 150
        column8.NullText = LookupTables6.GetString(393197354)
        column8.Alignment = HorizontalAlignment.Left
        column8.ReadOnly = True
        style2.GridColumnStyles.Add(column8)
        Dim column9 As New DataGridTextBoxColumn
        column9.MappingName = LookupTables6.GetString(393195955)
        column9.HeaderText = LookupTables2.GetString(393196870)
        column9.Width = 150
        column9.NullText = LookupTables3.GetString(393197369)
        column9.Alignment = HorizontalAlignment.Left
        column9.ReadOnly = True
        style2.GridColumnStyles.Add(column9)
        Dim column10 As New DataGridTextBoxColumn
        column10.MappingName = LookupTables3.GetString(393195915)
        column10.HeaderText = LookupTables7.GetString(393196649)
        column10.Width = 150
        column10.NullText = LookupTables2.GetString(393197357)
        ' Format is a format string applied to each cell value when it is drawn. It only changes
        ' values whose type accepts a format string; the stored data is untouched.
        column10.Format = LookupTables5.GetString(393197061)
        column10.Alignment = HorizontalAlignment.Left
        column10.ReadOnly = True
        style2.GridColumnStyles.Add(column10)
        Dim column11 As New DataGridTextBoxColumn
        column11.MappingName = LookupTables5.GetString(393195906)
        column11.HeaderText = LookupTables3.GetString(393195914)
        column11.Width = 150
        column11.NullText = LookupTables6.GetString(393197354)
        column11.Alignment = HorizontalAlignment.Left
        column11.ReadOnly = True
        style2.GridColumnStyles.Add(column11)
        Dim column12 As New DataGridTextBoxColumn
        column12.MappingName = LookupTables6.GetString(393195954)
        column12.HeaderText = LookupTables2.GetString(393195913)
        column12.Width = 150
        column12.NullText = LookupTables3.GetString(393197369)
        column12.Alignment = HorizontalAlignment.Left
        column12.ReadOnly = True
        style2.GridColumnStyles.Add(column12)

        ' Layout for GroupsGrid, with seven columns from column13 through column19. Alternate rows
        ' use GhostWhite instead of AliceBlue, and header sorting is off.
        Dim style3 As New DataGridTableStyle
        style3.AllowSorting = False
        style3.AlternatingBackColor = Color.GhostWhite
        style3.SelectionBackColor = System.Drawing.Color.LightSteelBlue
        Dim column13 As New DataGridTextBoxColumn
        column13.MappingName = LookupTables4.GetString(393195643)
        column13.HeaderText = StringTables.GetString(1577520628)
        column13.Width = 70
        column13.NullText = LookupTables7.GetString(393197369)
        column13.Alignment = HorizontalAlignment.Left
        column13.ReadOnly = True
        style3.GridColumnStyles.Add(column13)
        ' Attached after its first column. The remaining six are added to the same live collection
        ' and still show.
        GroupsGrid.TableStyles.Add(style3)

        Dim column14 As New DataGridTextBoxColumn
        column14.MappingName = StringTables.GetString(1577519296)
        column14.HeaderText = Lexicon.GetString(393195563)
        column14.Width = 115
        column14.NullText = LookupTables6.GetString(393197354)
        column14.Alignment = HorizontalAlignment.Left
        column14.ReadOnly = True
        style3.GridColumnStyles.Add(column14)

        Dim column15 As New DataGridTextBoxColumn
        column15.MappingName = LookupTables6.GetString(393197297)
        column15.HeaderText = LookupTables2.GetString(393195912)
        column15.Width = 115
        column15.NullText = StringTable.GetString(393197363)
        column15.Alignment = HorizontalAlignment.Left
        column15.ReadOnly = True
        style3.GridColumnStyles.Add(column15)

        ' Property order on a column style does not matter before it is added. Setting Alignment
        ' and ReadOnly first gives the same result as the other columns.
        Dim column16 As New DataGridTextBoxColumn
        column16.Alignment = HorizontalAlignment.Left
        column16.ReadOnly = True
        column16.MappingName = Lexicon.GetString(393195562)
        column16.HeaderText = LookupTables.GetString(393197140)
        column16.Width = 63
        column16.NullText = LookupTables2.GetString(393197357)
        style3.GridColumnStyles.Add(column16)

        Dim column17 As New DataGridTextBoxColumn
        column17.MappingName = LookupTables3.GetString(393195913)
        column17.HeaderText = LookupTables7.GetString(393195848)
        ' Widths in this style vary from 63 to 130 pixels. Adding the seven widths gives 661
        ' pixels before the row header and scroll bar.
        column17.Width = 75
        column17.NullText = Lexicon.GetString(393197374)
        column17.Alignment = HorizontalAlignment.Left
        column17.ReadOnly = True
        style3.GridColumnStyles.Add(column17)

        Dim column18 As New DataGridTextBoxColumn
        column18.MappingName = Lexicon.GetString(393197544)
        column18.HeaderText = LookupTables.GetString(393196966)
        column18.Width = 93
        column18.NullText = LookupTables2.GetString(393197357)
        column18.Alignment = HorizontalAlignment.Left
        column18.ReadOnly = True
        style3.GridColumnStyles.Add(column18)

        Dim column19 As New DataGridTextBoxColumn
        column19.MappingName = LookupTables2.GetString(393197075)
        column19.HeaderText = LookupTables5.GetString(393196666)
        column19.Width = 130
        column19.NullText = LookupTables7.GetString(393197369)
        column19.Alignment = HorizontalAlignment.Left
        column19.ReadOnly = True
        style3.GridColumnStyles.Add(column19)
        ' Layout for ResultsGrid, with ten columns from column20 through column29. The style is
        ' attached first, and header sorting is switched off after attachment.
        Dim style4 As New DataGridTableStyle
        style4.AlternatingBackColor = Color.AliceBlue
        style4.SelectionBackColor = Color.LightSteelBlue
        ResultsGrid.TableStyles.Add(style4)
        style4.AllowSorting = False
        Dim column20 As New DataGridTextBoxColumn
        column20.MappingName = LookupTables3.GetString(393197197)
        column20.HeaderText = LookupTables7.GetString(393195958)
        column20.Width = 125
        column20.NullText = Lexicon.GetString(393197374)
        column20.Alignment = HorizontalAlignment.Left
        column20.ReadOnly = True
        style4.GridColumnStyles.Add(column20)
        Dim column21 As New DataGridTextBoxColumn
        column21.MappingName = Lexicon.GetString(393197425)
        column21.HeaderText = LookupTables.GetString(393196337)
        column21.Width = 150
        column21.NullText = LookupTables4.GetString(393197363)
        column21.Alignment = HorizontalAlignment.Left
        column21.ReadOnly = True
        style4.GridColumnStyles.Add(column21)
        Dim column22 As New DataGridTextBoxColumn
        column22.MappingName = LookupTables4.GetString(393197412)
        column22.HeaderText = StringTables.GetString(1577520630)
        column22.Width = 150
        column22.NullText = LookupTables.GetString(393197369)
        column22.Alignment = HorizontalAlignment.Left
        column22.ReadOnly = True
        style4.GridColumnStyles.Add(column22)
        Dim column23 As New DataGridTextBoxColumn
        column23.MappingName = LookupTables.GetString(393196656)
        column23.HeaderText = StringTable.GetString(393196142)
        column23.Width = 150
        column23.NullText = StringTables.GetString(1577521140)
        column23.Alignment = HorizontalAlignment.Left
        column23.ReadOnly = True
        style4.GridColumnStyles.Add(column23)
        Dim column24 As New DataGridTextBoxColumn
        column24.MappingName = StringTables.GetString(1577520460)
        column24.HeaderText = Lexicon.GetString(393197547)
        column24.Width = 150
        column24.NullText = StringTable.GetString(393197363)
        column24.Alignment = HorizontalAlignment.Left
        column24.ReadOnly = True
        style4.GridColumnStyles.Add(column24)
        Dim column25 As New DataGridTextBoxColumn
        column25.MappingName = StringTable.GetString(393197001)
        column25.HeaderText = LookupTables4.GetString(393196525)
        column25.Width = 150
        column25.NullText = Lexicon.GetString(393197374)
        column25.Alignment = HorizontalAlignment.Left
        column25.ReadOnly = True
        style4.GridColumnStyles.Add(column25)
        Dim column26 As New DataGridTextBoxColumn
        column26.MappingName = Lexicon.GetString(393196993)
        column26.HeaderText = LookupTables.GetString(393195571)
        column26.Width = 150
        column26.NullText = LookupTables4.GetString(393197363)
        column26.Alignment = HorizontalAlignment.Left
        column26.ReadOnly = True
        style4.GridColumnStyles.Add(column26)
        Dim column27 As New DataGridTextBoxColumn
        column27.MappingName = LookupTables4.GetString(393196963)
        column27.HeaderText = StringTables.GetString(1577520825)
        column27.Width = 150
        column27.NullText = LookupTables.GetString(393197369)
        ' The second formatted column in the handler. It is applied the same way as column10's
        ' Format, on display only.
        column27.Format = StringTable.GetString(393197226)
        column27.Alignment = HorizontalAlignment.Left
        column27.ReadOnly = True
        style4.GridColumnStyles.Add(column27)
        Dim column28 As New DataGridTextBoxColumn
        column28.MappingName = StringTable.GetString(393196953)
        column28.HeaderText = LookupTables4.GetString(393196693)
        ' The last two ResultsGrid columns are 100 pixels wide; the others in this style are 125
        ' or 150.
        column28.Width = 100
        column28.NullText = LookupTables3.GetString(393197369)
        column28.Alignment = HorizontalAlignment.Left
        column28.ReadOnly = True
        style4.GridColumnStyles.Add(column28)
        Dim column29 As New DataGridTextBoxColumn
        column29.MappingName = LookupTables3.GetString(393195912)
        column29.HeaderText = LookupTables7.GetString(393196443)
        column29.Width = 100
        column29.NullText = Lexicon.GetString(393197374)
        column29.Alignment = HorizontalAlignment.Left
        column29.ReadOnly = True
        style4.GridColumnStyles.Add(column29)

        ' Query text for each table is looked up once, before the connection is built. The query
        ' blocks below only swap these strings into the shared command.
        Dim codeQuery As String = StringTables.GetString(1577519297)
        Dim recordQuery As String = LookupTables5.GetString(393195905)
        Dim groupQuery As String = LookupTables.GetString(393196858)
        Dim lookupQuery As String = LookupTables7.GetString(393196442)
        Dim sortQuery As String = LookupTables4.GetString(393195642)
        Dim filterQuery As String = LookupTables2.GetString(393195919)
        Dim detailQuery As String = Lexicon.GetString(393195561)
        ' Fixed segments are joined with the current text of three text boxes held as shared
        ' members of LoginForm. The values are whatever was last entered there. Those shared
        ' members must refer to real text boxes by now: reading Text through a Nothing reference
        ' would throw here, outside both Try blocks. The Finally cleanup would then not run.
        connection.ConnectionString = StringTables.GetString(1577521052) & App.Controls.LoginForm._lastServerBox.Text & LookupTables2.GetString(393197433) & App.Controls.LoginForm._lastUserBox.Text & LookupTables2.GetString(393197432) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables2.GetString(393197439)
        ' The outer Try handles MySqlException from Open. Its Finally closes the connection
        ' whether the queries succeed, fail or throw something else.
        Try
            ' Opening once lets all eight fills run on the same connection. When Fill is handed an
            ' already open connection, it leaves it open. The explicit Close in Finally is what
            ' ends it.
            connection.Open()
            ' The first query that raises a MySqlException skips all later fills. For example, if
            ' groupQuery fails, codeTable, recordTable and detailTable keep their rows.
            ' groupTable, lookupTable, sortTable, optionTable and filterTable stay empty, and
            ' their grids and combo boxes show nothing.
            Try
                command.Connection = connection
                command.CommandText = codeQuery
                adapter.SelectCommand = command
                ' Fill adds the result rows to codeTable and creates its columns on this first
                ' call. Each table is filled exactly once in this handler.
                adapter.Fill(codeTable)

                ' Between blocks only CommandText changes. The connection and select command are
                ' set to the same objects every time.
                command.Connection = connection
                command.CommandText = recordQuery
                adapter.SelectCommand = command
                adapter.Fill(recordTable)

                command.Connection = connection
                command.CommandText = detailQuery
                adapter.SelectCommand = command
                ' detailTable is filled third, right after recordTable. It is not last, so a
                ' failure in groupQuery or any later query does not touch it.
                adapter.Fill(detailTable)

                command.Connection = connection
                command.CommandText = groupQuery
                adapter.SelectCommand = command
                adapter.Fill(groupTable)

                command.Connection = connection
                command.CommandText = lookupQuery
                adapter.SelectCommand = command
                adapter.Fill(lookupTable)

                command.Connection = connection
                command.CommandText = sortQuery
                adapter.SelectCommand = command
                adapter.Fill(sortTable)

                command.Connection = connection
                command.CommandText = sortQuery
                adapter.SelectCommand = command
                adapter.Fill(optionTable)

                command.Connection = connection
                command.CommandText = filterQuery
                adapter.SelectCommand = command
                adapter.Fill(filterTable)

            Catch queryError As MySql.Data.MySqlClient.MySqlException
                ' The message is a fixed prefix followed by the provider's error text. MsgBox
                ' blocks until the user closes it, so binding waits until then.
                MsgBox(LookupTables7.GetString(393197385) & queryError.Message)
            End Try
        Catch openError As MySql.Data.MySqlClient.MySqlException
            ' Reached when Open fails, for example from a wrong server name or rejected
            ' credentials. No query has run at that point. All eight tables stay empty, yet they
            ' are still bound below.
            MessageBox.Show(LookupTables.GetString(393197418) & openError.Message)
        Finally
            ' After a failed Open the state can already be Closed. The check avoids calling Close
            ' in that case.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' The form's BindingContext keeps one position per table instance. Each grid and the text
        ' boxes bound to the same table therefore follow the same current row.
        CodesGrid.DataSource = codeTable
        GroupsGrid.DataSource = groupTable
        Me.RecordsGrid.DataSource = recordTable
        ResultsGrid.DataSource = detailTable
        ' CategoryComboBox, SortComboBox, GroupCombo and TypeCombo all receive lookupTable.
        ' Because they share its position, choosing an item in one of them moves the selection in
        ' the other three.
        CategoryComboBox.DataSource = lookupTable
        ' DisplayMember names the column whose text is shown. ValueMember names the column
        ' returned by SelectedValue. Both must be columns of the bound table.
        CategoryComboBox.DisplayMember = StringTable.GetString(393197549)
        CategoryComboBox.ValueMember = Lexicon.GetString(393197544)
        ' SortComboBox and TypeCombo use one display and value pair. CategoryComboBox and
        ' GroupCombo use another, so the shared rows appear under different columns.
        SortComboBox.DataSource = lookupTable
        SortComboBox.DisplayMember = LookupTables7.GetString(393197105)
        SortComboBox.ValueMember = LookupTables5.GetString(393196581)
        GroupCombo.DataSource = lookupTable
        GroupCombo.DisplayMember = StringTable.GetString(393197549)
        GroupCombo.ValueMember = Lexicon.GetString(393197544)
        TypeCombo.DataSource = lookupTable
        TypeCombo.DisplayMember = LookupTables7.GetString(393197105)
        TypeCombo.ValueMember = LookupTables5.GetString(393196581)
        ' SortCombo, OptionCombo and FilterCombo each have a table of their own. Their selections
        ' move independently of each other and of the four lookupTable combos.
        SortCombo.DataSource = sortTable
        SortCombo.DisplayMember = StringTable.GetString(393197408)
        SortCombo.ValueMember = Lexicon.GetString(393197383)
        OptionCombo.DataSource = optionTable
        OptionCombo.DisplayMember = LookupTables7.GetString(393196563)
        OptionCombo.ValueMember = LookupTables5.GetString(393196976)
        FilterCombo.DataSource = filterTable
        FilterCombo.DisplayMember = StringTable.GetString(393196006)
        FilterCombo.ValueMember = Lexicon.GetString(393196183)

        ' DataTable is a reference type, so these fields point at the same objects the grids
        ' display. Rows changed through the fields show up in the bound controls, and edits in
        ' those controls show up in the fields.
        ResultTable = recordTable
        ResultTable2 = groupTable
        ResultTable3 = detailTable

        ' Each Binding pairs a property of the control with a column of the table's current row.
        ' CodeBox and CodeDescriptionBox therefore change whenever the CodesGrid selection moves.
        CodeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), codeTable, StringTables.GetString(1577521002)))
        CodeDescriptionBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), codeTable, Lexicon.GetString(393196615)))
        ' RecordBox1 to RecordBox4 and NameTextBox share recordTable's position with RecordsGrid,
        ' so they show the row selected there.
        RecordBox1.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), recordTable, LookupTables2.GetString(393197234)))
        RecordBox2.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), recordTable, LookupTables4.GetString(393197412)))
        RecordBox3.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), recordTable, LookupTables7.GetString(393197381)))
        RecordBox4.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), recordTable, LookupTables.GetString(393197408)))
        ' Bindings write back by default when the control validates. An edit here changes
        ' recordTable's current row in memory, and nothing in this handler sends it to the
        ' database.
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), recordTable, LookupTables5.GetString(393197331)))
        ' From here to the end, every control is bound to detailTable and follows ResultsGrid. For
        ' example, if detailTable holds three rows and the second is selected, every box shows
        ' values from that second row. With zero rows the boxes show nothing.
        ServerBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577520872)))
        UserBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195953)))
        PasswordBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393197438)))
        PortBox.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195919)))
        DomainBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195560)))
        PathBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393197056)))
        FilterBox2.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393197179)))
        NoteBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195957)))
        ' Like the other controls here, these name boxes show the current detailTable row only.
        ' They change as soon as the ResultsGrid selection moves.
        DIALERJOINTFIRSTNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195570)))
        DIALERJOINTLASTNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393196081)))
        TagBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519298)))
        LimitBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195952)))
        SearchBox2.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393197408)))
        ScopeBox.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195912)))
        ModeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195567)))
        LabelBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393196703)))
        KeyBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195641)))
        TokenBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195956)))
        QueryBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195569)))
        ValueBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393195904)))
        HostBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519299)))
        RootBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195959)))
        MaskBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196005)))
        ExtraBox.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195918)))
        ' The order in which bindings are added has no effect on what they display. Every one
        ' reads the same current row of detailTable.
        DIALERCODEBTOR1FULLNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195566)))
        DIALERCODEBTOR2FULLNAMEBOX.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195918)))
        ' The seventeen numbered CUSTOMBOX controls continue the same pattern. Each one receives
        ' one column of detailTable's current row.
        CUSTOMBOX1.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195640)))
        CUSTOMBOX2.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195947)))
        CUSTOMBOX3.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195568)))
        CUSTOMBOX4.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393195911)))
        CUSTOMBOX5.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519308)))
        CUSTOMBOX6.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195958)))
        CUSTOMBOX7.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196598)))
        CUSTOMBOX8.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195917)))
        CUSTOMBOX9.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195565)))
        CUSTOMBOX10.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195917)))
        CUSTOMBOX11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195647)))
        CUSTOMBOX12.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195946)))
        CUSTOMBOX13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195575)))
        CUSTOMBOX14.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393195910)))
        CUSTOMBOX15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519309)))
        CUSTOMBOX16.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195957)))
        CUSTOMBOX17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196584)))
        ' The InputBox controls are bound from 38 down to 01. Descending order changes nothing,
        ' since all of them read one shared position.
        InputBox38.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195916)))
        InputBox37.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195564)))
        InputBox36.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195916)))
        InputBox35.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195646)))
        InputBox34.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195945)))
        InputBox33.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195574)))
        InputBox32.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393195909)))
        InputBox31.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519310)))
        InputBox30.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195956)))
        InputBox29.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196578)))
        InputBox28.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195907)))
        InputBox27.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195555)))
        InputBox26.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195907)))
        InputBox25.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195645)))
        InputBox24.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195944)))
        InputBox23.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195573)))
        InputBox22.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393195908)))
        InputBox21.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519311)))
        InputBox20.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195947)))
        InputBox19.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196580)))
        InputBox18.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195906)))
        InputBox17.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195554)))
        InputBox16.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195906)))
        InputBox15.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195644)))
        InputBox14.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195951)))
        InputBox13.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195572)))
        InputBox12.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393196027)))
        InputBox11.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519304)))
        InputBox10.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195946)))
        InputBox09.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196574)))
        InputBox08.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195905)))
        InputBox07.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195553)))
        InputBox06.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195905)))
        InputBox05.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables7.GetString(393197338), detailTable, LookupTables4.GetString(393195635)))
        InputBox04.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables.GetString(393197328), detailTable, LookupTables7.GetString(393195950)))
        InputBox03.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables5.GetString(393197330), detailTable, LookupTables.GetString(393195563)))
        InputBox02.DataBindings.Add(New System.Windows.Forms.Binding(StringTables.GetString(1577521111), detailTable, LookupTables5.GetString(393196026)))
        InputBox01.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables6.GetString(393197342), detailTable, StringTables.GetString(1577519305)))
        ' The last six text boxes are bound the same way as the InputBox controls, to further
        ' columns of the same detailTable row.
        AliasBox.DataBindings.Add(New System.Windows.Forms.Binding(StringTable.GetString(393197328), detailTable, LookupTables6.GetString(393195945)))
        RetryBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables3.GetString(393197340), detailTable, StringTable.GetString(393196560)))
        TimeoutBox.DataBindings.Add(New System.Windows.Forms.Binding(Lexicon.GetString(393197367), detailTable, LookupTables3.GetString(393195904)))
        ColorBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables2.GetString(393197344), detailTable, Lexicon.GetString(393195552)))
        ' Binding ends here. Every table starts at its first row, or at no row when empty, until
        ' the user selects a different row in a grid or combo box.
        ThemeBox.DataBindings.Add(New System.Windows.Forms.Binding(LookupTables4.GetString(393197368), detailTable, LookupTables2.GetString(393195904)))
    End Sub
End Class
End Namespace
