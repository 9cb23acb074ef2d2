Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Loads the figures once when the form opens. A failed read is reported in a message box, and
    ''' the form still opens with the labels left as designed wherever no value arrived.
    ''' </summary>
    Private Sub OnFormLoad(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection
        Dim command As New MySql.Data.MySqlClient.MySqlCommand
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        ' The table is created outside the Try, so the bindings below always get a table, even
        ' when Open or Fill failed and it holds no rows.
        Dim dataTable As New DataTable

        ' Server, database and user are read from the text boxes of LoginForm's default instance,
        ' so they are whatever that form holds when this screen loads. The parts between them come
        ' from lookup tables.
        connection.ConnectionString = StringTable.GetString(393197409) & LoginForm.Server.Text & LookupTables7.GetString(393197499) & LoginForm.Database.Text & LookupTables7.GetString(393197498) & LoginForm.DatabaseBox.Text & LookupTables7.GetString(393197497)

        ' The query text comes from a lookup table, and nothing typed on the login screen is added
        ' to it.
        Dim query As String = LookupTables6.GetString(393196462)

        ' The outer handler reports a failed Open. Failures after the connection is open are
        ' caught by the inner handler, and each handler shows its own message prefix.
        Try
            connection.Open()
            Try

                command.Connection = connection

                command.CommandText = query

                adapter.SelectCommand = command
                ' Fill reads all returned rows into memory, so the table stays usable after the
                ' connection is closed below. The bound boxes show only the row at the current
                ' position, the first one after a fresh bind.
                adapter.Fill(dataTable)
            Catch ex As MySql.Data.MySqlClient.MySqlException

                ' After this message the outer Finally still closes the connection, and loading
                ' goes on with whatever rows Fill had read, possibly none.
                MsgBox(LookupTables4.GetString(393197355) & ex.Message)
            End Try

        Catch ex As MySql.Data.MySqlClient.MySqlException

            ' Only MySqlException is caught. Any other exception still runs the Finally and then
            ' leaves the Load handler, which skips the bindings, the label checks and the button
            ' assignments.
            MessageBox.Show(LookupTables7.GetString(393197361) & ex.Message)
        Finally
            ' Checking State covers both paths: Open may have failed and left the connection
            ' closed, or the inner block may have ended with it still open.
            If connection.State <> ConnectionState.Closed Then connection.Close()
        End Try


        ' Bindings must be added before the checks below, because each check reads the Text that
        ' its binding has just set. Each line pairs one box with one column: the first argument
        ' names the box property to bind and the third names the column. The rows form five blocks
        ' of ten that match, in order, the five blocks of checks below.
        Me.GetTextBox05().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519849)))
        Me.GetTextBox04().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196139)))
        Me.GetTextBox03().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196075)))
        Me.GetTextBox02().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196504)))
        Me.GetInputBox37().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196042)))
        Me.GetInputBox36().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519850)))
        Me.get_TextBoxFour().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196138)))
        Me.get_TextBoxThree().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196074)))
        Me.get_TextBoxTwo().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196511)))
        Me.get_TextBoxOne().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196041)))
        Me.get_TextBoxEight().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519851)))
        Me.get_TextBoxFive().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196137)))
        Me.get_TextBoxSix().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196073)))
        Me.get_TextBoxSeven().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196510)))
        Me.get_TextBoxNine().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196040)))
        Me.get_TextBoxThirteen().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519764)))
        Me.get_TextBoxTen().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196136)))
        Me.get_TextBoxEleven().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196072)))
        Me.get_TextBoxTwelve().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196509)))
        Me.get_TextBoxFourteen().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196047)))
        Me.get_TextBoxEighteen().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519765)))
        Me.get_TextBoxFifteen().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196143)))
        Me.get_TextBoxSixteen().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196079)))
        Me.get_TextBoxSeventeen().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196508)))
        Me.GetInputBox02().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196046)))
        Me.GetInputBox06().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519766)))
        Me.GetInputBox03().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196142)))
        Me.GetInputBox04().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196078)))
        Me.GetInputBox05().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196499)))
        Me.GetInputBox07().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196045)))
        Me.GetInputBox11().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519767)))
        Me.GetInputBox08().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196141)))
        Me.GetInputBox09().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196077)))
        Me.GetInputBox10().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196498)))
        Me.GetInputBox12().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196044)))
        Me.GetInputBox14().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519760)))
        Me.GetInputBox13().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196140)))
        Me.GetTextBox06().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196076)))
        Me.GetTextBox07().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196497)))
        Me.GetInputBox15().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196035)))
        Me.GetInputBox19().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519761)))
        Me.GetInputBox16().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196131)))
        Me.GetInputBox17().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196067)))
        Me.GetInputBox18().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196496)))
        Me.GetInputBox20().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196034)))
        Me.GetInputBox24().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519762)))
        Me.GetInputBox21().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196130)))
        Me.GetInputBox22().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196066)))
        Me.GetInputBox23().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196503)))
        Me.GetInputBox25().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196033)))
        Me.GetInputBox29().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519763)))
        Me.GetInputBox26().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196129)))
        Me.GetInputBox27().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196065)))
        Me.GetInputBox28().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196502)))
        Me.GetInputBox30().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196032)))
        Me.GetInputBox34().DataBindings.Add(New Binding(LookupTables.GetString(393197328), dataTable, StringTables.GetString(1577519772)))
        Me.GetInputBox31().DataBindings.Add(New Binding(StringTable.GetString(393197328), dataTable, Lexicon.GetString(393196128)))
        Me.GetInputBox32().DataBindings.Add(New Binding(LookupTables4.GetString(393197368), dataTable, LookupTables.GetString(393196064)))
        Me.GetInputBox33().DataBindings.Add(New Binding(StringTables.GetString(1577521111), dataTable, StringTable.GetString(393196501)))
        Me.GetInputBox35().DataBindings.Add(New Binding(Lexicon.GetString(393197367), dataTable, LookupTables4.GetString(393196039)))

        ' A box's text is copied onto its label, and the label is coloured, only when the trimmed
        ' text differs from the default looked up for that position. Equal values leave the label
        ' with its designer text and colour. Because of Trim, a value that is the default plus a
        ' trailing space counts as the default, yet any text that is copied keeps its spaces.
        If Me.GetTextBox05().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_StatusLabel29().Text = Me.GetTextBox05().Text
            Me.get_StatusLabel29().BackColor = Color.LightSteelBlue
        End If
        If Me.GetTextBox04().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_StatusLabel28().Text = Me.GetTextBox04().Text
            Me.get_StatusLabel28().BackColor = Color.LightSteelBlue
        End If
        If Me.GetTextBox03().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_StatusLabel27().Text = Me.GetTextBox03().Text
            Me.get_StatusLabel27().BackColor = Color.LightSteelBlue
        End If
        If Me.GetTextBox02().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_StatusLabel26().Text = Me.GetTextBox02().Text
            Me.get_StatusLabel26().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox37().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_StatusLabel25().Text = Me.GetInputBox37().Text
            Me.get_StatusLabel25().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox36().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_StatusLabel24().Text = Me.GetInputBox36().Text
            Me.get_StatusLabel24().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxFour().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_StatusLabel23().Text = Me.get_TextBoxFour().Text
            Me.get_StatusLabel23().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxThree().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_StatusLabel22().Text = Me.get_TextBoxThree().Text
            Me.get_StatusLabel22().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxTwo().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.get_StatusLabel21().Text = Me.get_TextBoxTwo().Text
            Me.get_StatusLabel21().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxOne().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.get_StatusLabel20().Text = Me.get_TextBoxOne().Text
            Me.get_StatusLabel20().BackColor = Color.LightSteelBlue
        End If

        ' Every block of ten checks uses the same ten default lookups in the same order. Moving a
        ' box to another position within a block changes which default it is compared with.
        If Me.get_TextBoxEight().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_StatusLabel19().Text = Me.get_TextBoxEight().Text
            Me.get_StatusLabel19().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxFive().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_StatusLabel18().Text = Me.get_TextBoxFive().Text
            Me.get_StatusLabel18().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxSix().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_StatusLabel17().Text = Me.get_TextBoxSix().Text
            Me.get_StatusLabel17().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxSeven().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_StatusLabel16().Text = Me.get_TextBoxSeven().Text
            Me.get_StatusLabel16().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxNine().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_StatusLabel15().Text = Me.get_TextBoxNine().Text
            Me.get_StatusLabel15().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxThirteen().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_StatusLabel14().Text = Me.get_TextBoxThirteen().Text
            Me.get_StatusLabel14().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxTen().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_StatusLabel13().Text = Me.get_TextBoxTen().Text
            Me.get_StatusLabel13().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxEleven().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_StatusLabel12().Text = Me.get_TextBoxEleven().Text
            Me.get_StatusLabel12().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxTwelve().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.get_StatusLabel11().Text = Me.get_TextBoxTwelve().Text
            Me.get_StatusLabel11().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxFourteen().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.get_StatusLabel10().Text = Me.get_TextBoxFourteen().Text
            Me.get_StatusLabel10().BackColor = Color.LightSteelBlue
        End If

        If Me.get_TextBoxEighteen().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_StatusLabel09().Text = Me.get_TextBoxEighteen().Text
            Me.get_StatusLabel09().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxFifteen().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_StatusLabel08().Text = Me.get_TextBoxFifteen().Text
            Me.get_StatusLabel08().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxSixteen().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_StatusLabel07().Text = Me.get_TextBoxSixteen().Text
            Me.get_StatusLabel07().BackColor = Color.LightSteelBlue
        End If
        If Me.get_TextBoxSeventeen().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_StatusLabel06().Text = Me.get_TextBoxSeventeen().Text
            Me.get_StatusLabel06().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox02().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_StatusLabel05().Text = Me.GetInputBox02().Text
            Me.get_StatusLabel05().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox06().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_StatusLabel04().Text = Me.GetInputBox06().Text
            Me.get_StatusLabel04().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox03().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_StatusLabel03().Text = Me.GetInputBox03().Text
            Me.get_StatusLabel03().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox04().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_StatusLabel02().Text = Me.GetInputBox04().Text
            Me.get_StatusLabel02().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox05().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.GetLabelSlot40().Text = Me.GetInputBox05().Text
            Me.GetLabelSlot40().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox07().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.GetLabelSlot39().Text = Me.GetInputBox07().Text
            Me.GetLabelSlot39().BackColor = Color.LightSteelBlue
        End If

        ' Boxes are not paired with labels in name or number order, so the pairing is set only by
        ' these lines.
        If Me.GetInputBox11().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_LabelTwenty().Text = Me.GetInputBox11().Text
            Me.get_LabelTwenty().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox08().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_LabelNineteen().Text = Me.GetInputBox08().Text
            Me.get_LabelNineteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox09().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_LabelEighteen().Text = Me.GetInputBox09().Text
            Me.get_LabelEighteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox10().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_LabelSeventeen().Text = Me.GetInputBox10().Text
            Me.get_LabelSeventeen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox12().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_LabelSixteen().Text = Me.GetInputBox12().Text
            Me.get_LabelSixteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox14().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_LabelFifteen().Text = Me.GetInputBox14().Text
            Me.get_LabelFifteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox13().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_LabelFourteen().Text = Me.GetInputBox13().Text
            Me.get_LabelFourteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetTextBox06().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_LabelThirteen().Text = Me.GetTextBox06().Text
            Me.get_LabelThirteen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetTextBox07().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.get_LabelTwelve().Text = Me.GetTextBox07().Text
            Me.get_LabelTwelve().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox15().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.get_LabelEleven().Text = Me.GetInputBox15().Text
            Me.get_LabelEleven().BackColor = Color.LightSteelBlue
        End If

        If Me.GetInputBox19().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_LabelTen().Text = Me.GetInputBox19().Text
            Me.get_LabelTen().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox16().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_LabelNine().Text = Me.GetInputBox16().Text
            Me.get_LabelNine().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox17().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_LabelEight().Text = Me.GetInputBox17().Text
            Me.get_LabelEight().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox18().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_LabelSeven().Text = Me.GetInputBox18().Text
            Me.get_LabelSeven().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox20().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_LabelSix().Text = Me.GetInputBox20().Text
            Me.get_LabelSix().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox24().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_LabelFive().Text = Me.GetInputBox24().Text
            Me.get_LabelFive().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox21().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_LabelFour().Text = Me.GetInputBox21().Text
            Me.get_LabelFour().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox22().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_LabelThree().Text = Me.GetInputBox22().Text
            Me.get_LabelThree().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox23().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.get_LabelTwo().Text = Me.GetInputBox23().Text
            Me.get_LabelTwo().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox25().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.get_StatusLabel40().Text = Me.GetInputBox25().Text
            Me.get_StatusLabel40().BackColor = Color.LightSteelBlue
        End If

        If Me.GetInputBox29().Text.Trim <> LookupTables3.GetString(393197369) Then
            Me.get_StatusLabel39().Text = Me.GetInputBox29().Text
            Me.get_StatusLabel39().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox26().Text.Trim <> StringTables.GetString(1577521140) Then
            Me.get_StatusLabel38().Text = Me.GetInputBox26().Text
            Me.get_StatusLabel38().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox27().Text.Trim <> LookupTables7.GetString(393197369) Then
            Me.get_StatusLabel37().Text = Me.GetInputBox27().Text
            Me.get_StatusLabel37().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox28().Text.Trim <> Lexicon.GetString(393197374) Then
            Me.get_StatusLabel36().Text = Me.GetInputBox28().Text
            Me.get_StatusLabel36().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox30().Text.Trim <> LookupTables6.GetString(393197354) Then
            Me.get_StatusLabel35().Text = Me.GetInputBox30().Text
            Me.get_StatusLabel35().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox34().Text.Trim <> LookupTables.GetString(393197369) Then
            Me.get_StatusLabel34().Text = Me.GetInputBox34().Text
            Me.get_StatusLabel34().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox31().Text.Trim <> LookupTables2.GetText(393197357) Then
            Me.get_StatusLabel33().Text = Me.GetInputBox31().Text
            Me.get_StatusLabel33().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox32().Text.Trim <> StringTable.GetString(393197363) Then
            Me.get_StatusLabel32().Text = Me.GetInputBox32().Text
            Me.get_StatusLabel32().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox33().Text.Trim <> LookupTables5.GetString(393197341) Then
            Me.get_StatusLabel31().Text = Me.GetInputBox33().Text
            Me.get_StatusLabel31().BackColor = Color.LightSteelBlue
        End If
        If Me.GetInputBox35().Text.Trim <> LookupTables4.GetString(393197363) Then
            Me.get_StatusLabel30().Text = Me.GetInputBox35().Text
            Me.get_StatusLabel30().BackColor = Color.LightSteelBlue
        End If

        ' These fields are assigned only here, at the end of Load, so they stay Nothing if Load
        ' ends early with an exception.
        _submitButton = SubmitButton
        _cancelButton = GetCancelButton()


    End Sub
End Class
End Namespace
