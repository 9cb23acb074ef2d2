' Loads one record set from MySQL when the form loads and spreads it over the form's boxes and
' labels. A connection string is built from the login boxes read through LoginForm, one fixed
' query fills a DataTable, and the connection is closed. Seventy boxes are then bound to that
' table. Each box's text is then tested and, where the test passes, copied once into a paired
' label. A MySqlException from opening or filling shows a message and ends the handler before any
' binding, label or shared assignment takes place.
Imports MySql.Data.MySqlClient
Imports App.Controls
Imports App.Lookup
Imports Messages

Namespace App.Forms2
Partial Public Class MainForm2
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Handles the form's Load event and ignores sender and e. Its three stages must keep their
    ''' order: the table is filled, then the bindings are added, and then the label checks read each
    ''' box's Text. Moving the checks above the bindings would make them test the boxes before any
    ''' column value reached them.
    ''' </summary>
    Private Sub LoadRecords(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Of these four objects only MyTable outlives the handler, because every Binding below
        ' holds it as its data source. The connection is closed in Finally, and the command and
        ' adapter are not used after Fill.
        Dim MyConnection As New MySqlConnection
        Dim MyCmd As New MySqlCommand
        Dim MyAdp As New MySqlDataAdapter
        Dim MyTable As New DataTable


        ' The string is built in a fixed order: a lookup, then the server box text, a lookup, the
        ' user box text, a lookup, the password box text, and a closing lookup. The three login
        ' boxes are read untrimmed. This runs outside the Try, so a NullReferenceException from a
        ' missing box reference leaves the handler without reaching either MySqlException handler.
        MyConnection.ConnectionString = _
        LookupTables6.GetString(393197373) & App.Controls.LoginForm._lastServerBox.Text & LookupTables4.GetString(393197375) & _
        App.Controls.LoginForm._lastUserBox.Text & LookupTables4.GetString(393197374) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables4.GetString(393197373)

        Dim MyDbConn As String = LookupTables6.GetString(393197362)

        ' The whole query comes from one lookup and the command is given no parameters, so nothing
        ' typed on this form changes what is selected.
        Dim MySelect As String = StringTables.GetString(1577519617)
        MySelect = MySelect

        ' Two nested Try blocks separate the failure points. A MySqlException from Open lands in
        ' the outer Catch, and one from the command setup or Fill lands in the inner Catch. Both
        ' show a message and Return. The outer Finally still runs on either Return, so the
        ' connection is checked and closed however the block is left.
        Try
            MyConnection.Open()
            Try
                ' Fill uses the adapter's SelectCommand, so the command needs its connection and
                ' text set and must be assigned as SelectCommand before Fill is called.
                MyCmd.Connection = MyConnection
                MyCmd.CommandText = MySelect
                MyAdp.SelectCommand = MyCmd
                ' Fill leaves the connection in the state it found it, and here that state is
                ' open, so closing is left to the Finally block below. If Fill fails, MyTable
                ' stays without columns, so the handler returns before the bindings.
                MyAdp.Fill(MyTable)
            Catch myerror As MySqlException
                ' Reached only after Open succeeded, so the connection is still open here and the
                ' outer Finally closes it. This message starts with a different lookup from the
                ' outer handler's, which tells a failed query apart from a failed connection.
                MsgBox(LookupTables2.Lookup(393197373) & myerror.Message)
                Return
            End Try
        Catch myerror As MySqlException
            ' Reached when Open itself throws, so no query has run. An exception of any type other
            ' than MySqlException is caught by neither handler and leaves the Load handler once
            ' Finally has run.
            MessageBox.Show(LookupTables4.GetString(393197372) & myerror.Message)
            Return
        Finally
            ' Close is called only when the connection is not already closed, which covers an Open
            ' that failed before the connection left the closed state. On a successful load, this
            ' is where the connection that Fill left open gets closed.
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try


        ' The table is a disconnected copy, so binding after the connection has closed is fine.
        ' Each box shows the table's current row, which is the first row after Fill. Any extra
        ' rows are never shown, and with zero rows every Text stays empty. A failed load has
        ' returned above, so the bindings are never added to a table without columns. Within each
        ' group of five, the bound property names come from the same five lookups in the same
        ' order, so moving a line within its group changes which property is bound.
        ReferenceBox.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196148)))
        CodeBox.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196042)))
        PasswordBox.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196048)))
        UserBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196058)))
        SearchBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196041)))

        CompanyBox.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196139)))
        TitleBox2.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196041)))
        NotesBox.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196055)))
        CountryBox.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196057)))
        PostalBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196040)))

        CityBox2.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196138)))
        EmailBox.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196040)))
        PhoneBox.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196054)))
        AddressBox2.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196056)))
        RegionBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196047)))

        DataBox01.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196137)))
        DataBox02.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196047)))
        DataBox03.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196053)))
        DataBox04.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196063)))
        NameBox.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196046)))

        DataBox05.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196136)))
        DataBox06.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196046)))
        DataBox07.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196052)))
        DataBox08.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196062)))
        DataBox09.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196045)))

        DataBox10.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196143)))
        DataBox11.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196045)))
        DataBox12.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196043)))
        DataBox13.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196061)))
        DataBox14.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196044)))

        DataBox15.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196142)))
        DataBox16.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196044)))
        DataBox17.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196042)))
        DataBox18.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196060)))
        DataBox19.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196035)))

        DataBox20.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196141)))
        DataBox21.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196035)))
        DataBox22.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196041)))
        DataBox23.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196051)))
        DataBox24.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196034)))

        DataBox25.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196140)))
        DataBox26.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196034)))
        DataBox27.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196040)))
        DataBox28.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196050)))
        DataBox29.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196033)))

        DataBox30.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196131)))
        DataBox31.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196033)))
        DataBox32.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196047)))
        DataBox33.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196049)))
        DataBox34.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196032)))

        InputCode.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196130)))
        InputZip.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196032)))
        InputNotes.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196046)))
        InputSearch.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196048)))
        ' DataBox35 is bound among the Input boxes, so it takes the fifth property lookup of that
        ' group. Its label check further down sits in the matching place among the Input blocks.
        DataBox35.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196039)))

        InputAddress.DataBindings.Add(New Binding(LookupTables7.GetString(393197338), MyTable, LookupTables5.GetString(393196129)))
        InputName.DataBindings.Add(New Binding(LookupTables6.GetString(393197342), MyTable, LookupTables3.GetString(393196039)))
        InputEmail.DataBindings.Add(New Binding(LookupTables2.Lookup(393197344), MyTable, LookupTables7.GetString(393196045)))
        InputPhone.DataBindings.Add(New Binding(LookupTables5.GetString(393197330), MyTable, LookupTables6.GetString(393196055)))
        InputCity.DataBindings.Add(New Binding(LookupTables3.GetString(393197340), MyTable, LookupTables2.Lookup(393196038)))


        ' Each of the seventy blocks below compares the box's trimmed Text with a looked-up
        ' string. When they differ, it copies the untrimmed Text into the paired label and tints
        ' the label LightSteelBlue. For example, a box holding "  A12 " trims to "A12"; if that
        ' differs from the lookup, the label shows "  A12 " with its spaces kept. On a match, the
        ' label keeps whatever Text and BackColor it had before Load. The copy is made once, so
        ' later edits to the box never reach the label.
        If ReferenceBox.Text.Trim <> StringTable.GetString(393197363) Then
            DisplayLabel1.Text = ReferenceBox.Text
            DisplayLabel1.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If CodeBox.Text.Trim <> LookupTables5.GetString(393197341) Then
            DisplayLabel2.Text = CodeBox.Text
            DisplayLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If PasswordBox.Text.Trim <> LookupTables4.GetString(393197363) Then
            DisplayLabel3.Text = PasswordBox.Text
            DisplayLabel3.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If UserBox.Text.Trim <> LookupTables3.GetString(393197369) Then
            DisplayLabel4.Text = UserBox.Text
            DisplayLabel4.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If SearchBox.Text.Trim <> StringTables.GetString(1577521140) Then
            DisplayLabel5.Text = SearchBox.Text
            DisplayLabel5.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If CompanyBox.Text.Trim <> LookupTables7.GetString(393197369) Then
            DisplayLabel6.Text = CompanyBox.Text
            DisplayLabel6.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' TitleBox2 feeds ExtraLabel, which falls between DisplayLabel6 and DisplayLabel7. Label
        ' names therefore do not give the pairing; only the order of these blocks does.
        If TitleBox2.Text.Trim <> Lexicon.GetString(393197374) Then
            ExtraLabel.Text = TitleBox2.Text
            ExtraLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If NotesBox.Text.Trim <> LookupTables6.GetString(393197354) Then
            DisplayLabel7.Text = NotesBox.Text
            DisplayLabel7.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If CountryBox.Text.Trim <> LookupTables.GetString(393197369) Then
            DisplayLabel8.Text = CountryBox.Text
            DisplayLabel8.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If PostalBox.Text.Trim <> LookupTables2.Lookup(393197357) Then
            DisplayLabel9.Text = PostalBox.Text
            DisplayLabel9.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' The comparison lookups start over here. Blocks ten apart use the same table and key, in
        ' a cycle of ten that repeats seven times over the seventy boxes. The lookup is written
        ' into each block by its place in that cycle, not chosen by its box, so a block copied as
        ' a template brings its neighbour's lookup with it.
        If CityBox2.Text.Trim <> StringTable.GetString(393197363) Then
            DetailLabel.Text = CityBox2.Text
            DetailLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If EmailBox.Text.Trim <> LookupTables5.GetString(393197341) Then
            StatusLabel2.Text = EmailBox.Text
            StatusLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' PhoneBox pairs with ReferenceLabel, and many later blocks pair a box with a label whose
        ' name looks unrelated. When adding or moving a block, match the box to its label by
        ' position in this sequence, not by name.
        If PhoneBox.Text.Trim <> LookupTables4.GetString(393197363) Then
            ReferenceLabel.Text = PhoneBox.Text
            ReferenceLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If AddressBox2.Text.Trim <> LookupTables3.GetString(393197369) Then
            CodeLabel.Text = AddressBox2.Text
            CodeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If RegionBox.Text.Trim <> StringTables.GetString(1577521140) Then
            PasswordLabel.Text = RegionBox.Text
            PasswordLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox01.Text.Trim <> LookupTables7.GetString(393197369) Then
            UserLabel.Text = DataBox01.Text
            UserLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox02.Text.Trim <> Lexicon.GetString(393197374) Then
            SearchLabel.Text = DataBox02.Text
            SearchLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox03.Text.Trim <> LookupTables6.GetString(393197354) Then
            CompanyLabel.Text = DataBox03.Text
            CompanyLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox04.Text.Trim <> LookupTables.GetString(393197369) Then
            TitleLabel2.Text = DataBox04.Text
            TitleLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If NameBox.Text.Trim <> LookupTables2.Lookup(393197357) Then
            NotesLabel.Text = NameBox.Text
            NotesLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox05.Text.Trim <> StringTable.GetString(393197363) Then
            CountryLabel.Text = DataBox05.Text
            CountryLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox06.Text.Trim <> LookupTables5.GetString(393197341) Then
            PostalLabel.Text = DataBox06.Text
            PostalLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox07.Text.Trim <> LookupTables4.GetString(393197363) Then
            RegionLabel.Text = DataBox07.Text
            RegionLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox08.Text.Trim <> LookupTables3.GetString(393197369) Then
            CityLabel.Text = DataBox08.Text
            CityLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox09.Text.Trim <> StringTables.GetString(1577521140) Then
            AddressLabel.Text = DataBox09.Text
            AddressLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox10.Text.Trim <> LookupTables7.GetString(393197369) Then
            PhoneLabel.Text = DataBox10.Text
            PhoneLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox11.Text.Trim <> Lexicon.GetString(393197374) Then
            EmailLabel.Text = DataBox11.Text
            EmailLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox12.Text.Trim <> LookupTables6.GetString(393197354) Then
            NameLabel.Text = DataBox12.Text
            NameLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox13.Text.Trim <> LookupTables.GetString(393197369) Then
            FooterLabel2.Text = DataBox13.Text
            FooterLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox14.Text.Trim <> LookupTables2.Lookup(393197357) Then
            HeaderLabel2.Text = DataBox14.Text
            HeaderLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox15.Text.Trim <> StringTable.GetString(393197363) Then
            QuantityLabel.Text = DataBox15.Text
            QuantityLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox16.Text.Trim <> LookupTables5.GetString(393197341) Then
            TotalLabel.Text = DataBox16.Text
            TotalLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox17.Text.Trim <> LookupTables4.GetString(393197363) Then
            TimeLabel.Text = DataBox17.Text
            TimeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox18.Text.Trim <> LookupTables3.GetString(393197369) Then
            DateLabel.Text = DataBox18.Text
            DateLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' Each label is written by exactly one block, and no block reads a label or changes a box.
        ' The outcome therefore does not depend on the order of these blocks, as long as all of
        ' them stay after the bindings.
        If DataBox19.Text.Trim <> StringTables.GetString(1577521140) Then
            CountryLabel2.Text = DataBox19.Text
            CountryLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox20.Text.Trim <> LookupTables7.GetString(393197369) Then
            RegionLabel2.Text = DataBox20.Text
            RegionLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox21.Text.Trim <> Lexicon.GetString(393197374) Then
            CityLabel2.Text = DataBox21.Text
            CityLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox22.Text.Trim <> LookupTables6.GetString(393197354) Then
            ZipLabel.Text = DataBox22.Text
            ZipLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox23.Text.Trim <> LookupTables.GetString(393197369) Then
            EmailLabel2.Text = DataBox23.Text
            EmailLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox24.Text.Trim <> LookupTables2.Lookup(393197357) Then
            PhoneLabel2.Text = DataBox24.Text
            PhoneLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox25.Text.Trim <> StringTable.GetString(393197363) Then
            AddressLabel2.Text = DataBox25.Text
            AddressLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox26.Text.Trim <> LookupTables5.GetString(393197341) Then
            NameLabel2.Text = DataBox26.Text
            NameLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox27.Text.Trim <> LookupTables4.GetString(393197363) Then
            ValueLabel.Text = DataBox27.Text
            ValueLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox28.Text.Trim <> LookupTables3.GetString(393197369) Then
            ClockLabel.Text = DataBox28.Text
            ClockLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox29.Text.Trim <> StringTables.GetString(1577521140) Then
            CounterLabel.Text = DataBox29.Text
            CounterLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox30.Text.Trim <> LookupTables7.GetString(393197369) Then
            DetailLabel2.Text = DataBox30.Text
            DetailLabel2.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox31.Text.Trim <> Lexicon.GetString(393197374) Then
            SummaryLabel.Text = DataBox31.Text
            SummaryLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox32.Text.Trim <> LookupTables6.GetString(393197354) Then
            InfoLabel.Text = DataBox32.Text
            InfoLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox33.Text.Trim <> LookupTables.GetString(393197369) Then
            WarningLabel.Text = DataBox33.Text
            WarningLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If DataBox34.Text.Trim <> LookupTables2.Lookup(393197357) Then
            ErrorLabel.Text = DataBox34.Text
            ErrorLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' The last two groups of blocks cover the Input boxes and DataBox35, in the same order as
        ' their bindings. InputCode starts a new cycle of lookups, just as ReferenceBox does at
        ' the top.
        If InputCode.Text.Trim <> StringTable.GetString(393197363) Then
            NoticeLabel.Text = InputCode.Text
            NoticeLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputZip.Text.Trim <> LookupTables5.GetString(393197341) Then
            HintLabel.Text = InputZip.Text
            HintLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputNotes.Text.Trim <> LookupTables4.GetString(393197363) Then
            CaptionLabel.Text = InputNotes.Text
            CaptionLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputSearch.Text.Trim <> LookupTables3.GetString(393197369) Then
            TooltipLabel.Text = InputSearch.Text
            TooltipLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' DataBox35 feeds StatusLabel, the same label that is passed on as SharedLabel at the end
        ' of this handler. SharedLabel can therefore already hold DataBox35's text and tint when
        ' it is assigned.
        If DataBox35.Text.Trim <> StringTables.GetString(1577521140) Then
            StatusLabel.Text = DataBox35.Text
            StatusLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputAddress.Text.Trim <> LookupTables7.GetString(393197369) Then
            SidebarLabel.Text = InputAddress.Text
            SidebarLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputName.Text.Trim <> Lexicon.GetString(393197374) Then
            FooterLabel.Text = InputName.Text
            FooterLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputEmail.Text.Trim <> LookupTables6.GetString(393197354) Then
            HeaderLabel.Text = InputEmail.Text
            HeaderLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputPhone.Text.Trim <> LookupTables.GetString(393197369) Then
            SubtitleLabel.Text = InputPhone.Text
            SubtitleLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        If InputCity.Text.Trim <> LookupTables2.Lookup(393197357) Then
            TitleLabel.Text = InputCity.Text
            TitleLabel.BackColor = System.Drawing.Color.LightSteelBlue
        End If

        ' These two assignments run only after a load with no MySqlException, because both catch
        ' blocks Return first. This handler never sets them after a failed load. QueryBox is not
        ' bound above, so SharedTextBox takes no value from the query.
        SharedLabel = StatusLabel
        SharedTextBox = QueryBox


    End Sub

End Class
End Namespace
