' Loads one record set from a MySQL server when the form opens and spreads it across the form's
' boxes and labels. The load handler builds a connection string from the server, user and password
' text left on LoginForm's shared boxes, runs one fixed query and fills a DataTable. Sixty
' controls are then bound to columns of that table, and sixty checks copy each bound box's text
' into a matching label, shaded LightSteelBlue, when the trimmed text differs from a fixed
' comparison value. Query errors only show a message, so the binding and label steps still run on
' an unfilled table. The handler finishes by storing two buttons in the _submitButton and
' _cancelButton fields.
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once on the form's Load event, before it is first shown. The order is fixed: fill the
    ''' table, bind the boxes, then read the boxes into labels. The label checks read Text values
    ''' that only exist once the bindings have pushed the current row into the boxes. The connection
    ''' is closed before binding, so the bindings work from the in-memory DataTable alone.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection, command and adapter live only in this handler. The DataTable they fill
        ' is the one object that outlives the query, because every binding below keeps a reference
        ' to it.
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' Starts with no columns. It gains columns and rows only if Fill succeeds, and every
        ' binding below names one of its columns.
        Dim dataTable As New DataTable

        ' Four fixed fragments are joined with the Text of three boxes read through the LoginForm
        ' class itself, in the order server, user, password. The login form must therefore have
        ' filled those shared boxes before this form loads. The box text goes into the string
        ' exactly as typed, with nothing trimmed.
        connection.ConnectionString = StringTable.GetString(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetString(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetString(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetString(393197497)

        ' The single query whose result feeds every binding. Whatever columns it returns must
        ' include each column name passed to the Binding calls below.
        Dim query As String = LookupTables6.GetString(393196462)

        Try
            ' A MySqlException thrown here, for example for a wrong server or wrong credentials,
            ' skips the inner block and is caught by the outer handler. Any other exception type
            ' is not caught, but the Finally still runs.
            connection.Open()
            ' The inner Try separates failures while running the query from failures while opening
            ' the connection, so each gets its own message prefix.
            Try

                ' The command must carry the open connection before the adapter uses it. Fill then
                ' finds the connection already open and leaves it open, so closing it falls to the
                ' outer Finally.
                command.Connection = connection

                command.CommandText = query

                adapter.SelectCommand = command
                ' Fill adds the result's columns even when the query returns zero rows. In that
                ' case the bindings can attach to the columns, but there is no current row to
                ' show.
                adapter.Fill(dataTable)
            Catch ex As MySql.Data.MySqlClient.MySqlException

                ' Catches failures from running or reading the query. It shows a prefixed message
                ' with the driver's text and then falls through, leaving the table empty or partly
                ' filled.
                MsgBox(LookupTables4.GetString(393197355) & ex.Message)
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' Reached only when Open itself throws a MySqlException. The table stays without
            ' columns, and the handler goes on to the binding step.
            MessageBox.Show(LookupTables7.GetString(393197361) & ex.Message)
        Finally
            ' Closes the connection on every path, including success and exceptions that are not
            ' caught here. The state test skips Close when Open never succeeded.
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try


        ' Each binding names a control property (first argument), takes the shared DataTable as
        ' its source, and names a column (third argument). The form's binding context gives all
        ' sixty bindings one position in the table, which is its first row after a fill. So every
        ' box shows a column of that same record, not of different rows.
        Me.TextBox05.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519849)))
        Me.TextBox04.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196139)))
        Me.TextBox03.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196075)))
        Me.TextBox02.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196504)))
        ' The property names cycle through a repeating set of lookups in the same five-step
        ' pattern down the whole list. The column names are all distinct lookups. Matching a new
        ' box to the right column means adding one more line of the same shape.
        Me.InputBox37.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196042)))
        Me.InputBox36.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519850)))
        Me.TextBoxFour.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196138)))
        Me.TextBoxThree.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196074)))
        Me.TextBoxTwo.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196511)))
        Me.TextBoxOne.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196041)))
        Me.TextBoxEight.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519851)))
        Me.TextBoxFive.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196137)))
        Me.TextBoxSix.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196073)))
        Me.TextBoxSeven.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196510)))
        Me.TextBoxNine.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196040)))
        ' The bindings fall into six groups of ten. Each group feeds a run of ten label checks
        ' further down, in the same box order.
        Me.TextBoxThirteen.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519764)))
        Me.TextBoxTen.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196136)))
        Me.TextBoxEleven.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196072)))
        Me.TextBoxTwelve.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196509)))
        Me.TextBoxFourteen.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196047)))
        Me.TextBoxEighteen.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519765)))
        Me.TextBoxFifteen.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196143)))
        Me.TextBoxSixteen.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196079)))
        Me.TextBoxSeventeen.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196508)))
        Me.InputBox02.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196046)))
        Me.InputBox06.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519766)))
        Me.InputBox03.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196142)))
        Me.InputBox04.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196078)))
        Me.InputBox05.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196499)))
        Me.InputBox07.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196045)))
        Me.InputBox11.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519767)))
        Me.InputBox08.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196141)))
        Me.InputBox09.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196077)))
        Me.InputBox10.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196498)))
        Me.InputBox12.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196044)))
        Me.InputBox14.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519760)))
        Me.InputBox13.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196140)))
        Me.TextBox06.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196076)))
        Me.TextBox07.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196497)))
        Me.InputBox15.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196035)))
        Me.InputBox19.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519761)))
        Me.InputBox16.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196131)))
        Me.InputBox17.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196067)))
        Me.InputBox18.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196496)))
        Me.InputBox20.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196034)))
        Me.InputBox24.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519762)))
        Me.InputBox21.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196130)))
        Me.InputBox22.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196066)))
        Me.InputBox23.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196503)))
        Me.InputBox25.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196033)))
        Me.InputBox29.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519763)))
        Me.InputBox26.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196129)))
        Me.InputBox27.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196065)))
        Me.InputBox28.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196502)))
        Me.InputBox30.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196032)))
        Me.InputBox34.DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519772)))
        Me.InputBox31.DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196128)))
        Me.InputBox32.DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196064)))
        Me.InputBox33.DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196501)))
        ' This is the last binding. Every box read in the checks below has now received its value
        ' from the current row.
        Me.InputBox35.DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196039)))

        ' Each check trims the box text only for the comparison. When the test passes, the
        ' untrimmed text is copied. For example, a box holding " 12 " is compared as "12" but
        ' shows up in the label as " 12 ". When the test fails, the label keeps whatever text and
        ' colour it already had.
        If Me.TextBox05.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.StatusLabel29.Text = Me.TextBox05.Text
            ' The LightSteelBlue shading marks the labels that took a value from the record.
            ' Labels left unshaded are those whose box matched its comparison value.
            Me.StatusLabel29.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBox04.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.StatusLabel28.Text = Me.TextBox04.Text
            Me.StatusLabel28.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBox03.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.StatusLabel27.Text = Me.TextBox03.Text
            Me.StatusLabel27.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBox02.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.StatusLabel26.Text = Me.TextBox02.Text
            Me.StatusLabel26.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox37.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.StatusLabel25.Text = Me.InputBox37.Text
            Me.StatusLabel25.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox36.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.StatusLabel24.Text = Me.InputBox36.Text
            Me.StatusLabel24.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxFour.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.StatusLabel23.Text = Me.TextBoxFour.Text
            Me.StatusLabel23.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxThree.Text.Trim <> StringTable.GetString(393197363) Then
            Me.StatusLabel22.Text = Me.TextBoxThree.Text
            Me.StatusLabel22.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxTwo.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.StatusLabel21.Text = Me.TextBoxTwo.Text
            Me.StatusLabel21.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxOne.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.StatusLabel20.Text = Me.TextBoxOne.Text
            Me.StatusLabel20.BackColor = Color.LightSteelBlue
        End If

        ' The second group of ten checks uses the same ten comparison lookups in the same order as
        ' the first. So the n-th box of every group is tested against the same value, and a change
        ' to one comparison value has to be repeated in all six groups.
        If Me.TextBoxEight.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.StatusLabel19.Text = Me.TextBoxEight.Text
            Me.StatusLabel19.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxFive.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.StatusLabel18.Text = Me.TextBoxFive.Text
            Me.StatusLabel18.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxSix.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.StatusLabel17.Text = Me.TextBoxSix.Text
            Me.StatusLabel17.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxSeven.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.StatusLabel16.Text = Me.TextBoxSeven.Text
            Me.StatusLabel16.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxNine.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.StatusLabel15.Text = Me.TextBoxNine.Text
            Me.StatusLabel15.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxThirteen.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.StatusLabel14.Text = Me.TextBoxThirteen.Text
            Me.StatusLabel14.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxTen.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.StatusLabel13.Text = Me.TextBoxTen.Text
            Me.StatusLabel13.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxEleven.Text.Trim <> StringTable.GetString(393197363) Then
            Me.StatusLabel12.Text = Me.TextBoxEleven.Text
            Me.StatusLabel12.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxTwelve.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.StatusLabel11.Text = Me.TextBoxTwelve.Text
            Me.StatusLabel11.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxFourteen.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.StatusLabel10.Text = Me.TextBoxFourteen.Text
            Me.StatusLabel10.BackColor = Color.LightSteelBlue
        End If

        ' The third group writes into StatusLabel09 down to StatusLabel02 and then continues into
        ' LabelSlot40 and LabelSlot39. The target labels follow the binding order, not their own
        ' numbering.
        If Me.TextBoxEighteen.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.StatusLabel09.Text = Me.TextBoxEighteen.Text
            Me.StatusLabel09.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxFifteen.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.StatusLabel08.Text = Me.TextBoxFifteen.Text
            Me.StatusLabel08.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxSixteen.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.StatusLabel07.Text = Me.TextBoxSixteen.Text
            Me.StatusLabel07.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBoxSeventeen.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.StatusLabel06.Text = Me.TextBoxSeventeen.Text
            Me.StatusLabel06.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox02.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.StatusLabel05.Text = Me.InputBox02.Text
            Me.StatusLabel05.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox06.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.StatusLabel04.Text = Me.InputBox06.Text
            Me.StatusLabel04.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox03.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.StatusLabel03.Text = Me.InputBox03.Text
            Me.StatusLabel03.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox04.Text.Trim <> StringTable.GetString(393197363) Then
            Me.StatusLabel02.Text = Me.InputBox04.Text
            Me.StatusLabel02.BackColor = Color.LightSteelBlue
        End If
        ' LabelSlot40 takes InputBox05's text. The box and label numbers do not line up, so the
        ' pairing can only be read from each block.
        If Me.InputBox05.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.LabelSlot40.Text = Me.InputBox05.Text
            Me.LabelSlot40.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox07.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.LabelSlot39.Text = Me.InputBox07.Text
            Me.LabelSlot39.BackColor = Color.LightSteelBlue
        End If

        ' The fourth group moves to the spelled-out labels, starting at LabelTwenty and counting
        ' down. It reads the boxes in the same order they were bound.
        If Me.InputBox11.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.LabelTwenty.Text = Me.InputBox11.Text
            Me.LabelTwenty.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox08.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.LabelNineteen.Text = Me.InputBox08.Text
            Me.LabelNineteen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox09.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.LabelEighteen.Text = Me.InputBox09.Text
            Me.LabelEighteen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox10.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.LabelSeventeen.Text = Me.InputBox10.Text
            Me.LabelSeventeen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox12.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.LabelSixteen.Text = Me.InputBox12.Text
            Me.LabelSixteen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox14.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.LabelFifteen.Text = Me.InputBox14.Text
            Me.LabelFifteen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox13.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.LabelFourteen.Text = Me.InputBox13.Text
            Me.LabelFourteen.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBox06.Text.Trim <> StringTable.GetString(393197363) Then
            Me.LabelThirteen.Text = Me.TextBox06.Text
            Me.LabelThirteen.BackColor = Color.LightSteelBlue
        End If
        If Me.TextBox07.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.LabelTwelve.Text = Me.TextBox07.Text
            Me.LabelTwelve.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox15.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.LabelEleven.Text = Me.InputBox15.Text
            Me.LabelEleven.BackColor = Color.LightSteelBlue
        End If

        ' The fifth group runs from LabelTen down to LabelTwo, then closes with StatusLabel40.
        ' That label starts the range that the sixth group finishes.
        If Me.InputBox19.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.LabelTen.Text = Me.InputBox19.Text
            Me.LabelTen.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox16.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.LabelNine.Text = Me.InputBox16.Text
            Me.LabelNine.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox17.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.LabelEight.Text = Me.InputBox17.Text
            Me.LabelEight.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox18.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.LabelSeven.Text = Me.InputBox18.Text
            Me.LabelSeven.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox20.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.LabelSix.Text = Me.InputBox20.Text
            Me.LabelSix.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox24.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.LabelFive.Text = Me.InputBox24.Text
            Me.LabelFive.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox21.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.LabelFour.Text = Me.InputBox21.Text
            Me.LabelFour.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox22.Text.Trim <> StringTable.GetString(393197363) Then
            Me.LabelThree.Text = Me.InputBox22.Text
            Me.LabelThree.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox23.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.LabelTwo.Text = Me.InputBox23.Text
            Me.LabelTwo.BackColor = Color.LightSteelBlue
        End If
        ' StatusLabel40 is tested against the tenth comparison lookup of the cycle, like the last
        ' check of every other group.
        If Me.InputBox25.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.StatusLabel40.Text = Me.InputBox25.Text
            Me.StatusLabel40.BackColor = Color.LightSteelBlue
        End If

        ' The sixth group fills StatusLabel39 down to StatusLabel30, completing the StatusLabel
        ' range whose upper end began in the previous group.
        If Me.InputBox29.Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.StatusLabel39.Text = Me.InputBox29.Text
            Me.StatusLabel39.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox26.Text.Trim <> StringTables.GetString(1577521140) Then
            Me.StatusLabel38.Text = Me.InputBox26.Text
            Me.StatusLabel38.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox27.Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.StatusLabel37.Text = Me.InputBox27.Text
            Me.StatusLabel37.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox28.Text.Trim <> Lexicon.GetString(393197374) Then
            Me.StatusLabel36.Text = Me.InputBox28.Text
            Me.StatusLabel36.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox30.Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.StatusLabel35.Text = Me.InputBox30.Text
            Me.StatusLabel35.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox34.Text.Trim <> LookupTables.GetString(393197369) Then
            Me.StatusLabel34.Text = Me.InputBox34.Text
            Me.StatusLabel34.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox31.Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.StatusLabel33.Text = Me.InputBox31.Text
            Me.StatusLabel33.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox32.Text.Trim <> StringTable.GetString(393197363) Then
            Me.StatusLabel32.Text = Me.InputBox32.Text
            Me.StatusLabel32.BackColor = Color.LightSteelBlue
        End If
        If Me.InputBox33.Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.StatusLabel31.Text = Me.InputBox33.Text
            Me.StatusLabel31.BackColor = Color.LightSteelBlue
        End If
        ' InputBox35 was the last box bound. Its check ends the sixty box-to-label copies.
        If Me.InputBox35.Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.StatusLabel30.Text = Me.InputBox35.Text
            Me.StatusLabel30.BackColor = Color.LightSteelBlue
        End If

        ' These assignments run after the query and label steps. They are still reached when the
        ' query failed, because the MySqlException handlers above only show a message and let
        ' execution continue.
        _submitButton = SubmitButton
        _cancelButton = CancelButton


    End Sub
End Class
End Namespace
