' Sets up the main window when it first loads. A MySQL connection string is built from the text of
' LoginForm's SavedServerBox, SavedUsernameBox and SavedPasswordBox. The form's shared DbCommand
' and DbAdapter fill ArchiveTable and DataTable2 through DataTable6, and a long run of control
' properties is then bound to columns of those tables. The connection is closed, rebuilt and
' reopened to fill DataTable7 for ResultGrid2. After that, timers start, the tab control is
' stepped through, and per-session strings are read from a settings file or given one default
' value. Last, the code tries to attach to a running Skype client through SKYPE4COMLib, and on any
' error it hides the Skype buttons instead.
Imports MySql.Data.MySqlClient
Imports System.IO
Imports SKYPE4COMLib
Imports App.Text

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits Form

    ''' <summary>
    ''' Runs once, when the Load event fires before the form is first shown. Everything below
    ''' depends on LoginForm already holding the server, user name and password text, because those
    ''' boxes are read directly. Nothing here takes parameters or returns a value. All results go
    ''' into form fields, shared fields and control bindings.
    ''' </summary>
    Private Sub HandleFormLoad(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The eight toolbar-style buttons get a transparent background at run time. Any image or
        ' colour behind them in their parent shows through.
        HangupButton.BackColor = Color.Transparent
        ExitButton.BackColor = Color.Transparent
        RefreshButton.BackColor = Color.Transparent
        ClearButton.BackColor = Color.Transparent
        CallButton.BackColor = Color.Transparent
        ConnectButton.BackColor = Color.Transparent
        SendButton.BackColor = Color.Transparent
        SearchButton.BackColor = Color.Transparent
        ' Grid styles are applied before any data arrives. ResultGrid2 therefore already has its
        ' styling when its DataSource is set further down.
        ConfigureGridStyles()
        ' baseQuery and backretrieval hold the same text. That one query fills ArchiveTable,
        ' DataTable2 and DataTable6. backretrieval1 fills DataTable3 and DataTable4, and acct
        ' fills DataTable5.
        Dim baseQuery As String = StringDecoder2.GetString(41961709)
        Dim backretrieval As String = baseQuery
        Dim backretrieval1 As String = StringDecoder3.DecodeString(41961708)
        Dim acct As String = LookupTables4.Decode(41961711)

        ' The connection string is concatenated from four fixed fragments and whatever the three
        ' LoginForm boxes contain at this moment. An empty box simply leaves an empty segment
        ' between the fragments. Any error from a malformed result only appears when Open is
        ' called.
        DbConnection.ConnectionString = LookupTables.Decode(41961733) & LoginForm.SavedServerBox.Text & StringDecoder.GetString(41961854) & LoginForm.SavedUsernameBox.Text & StringDecoder.GetString(41961855) & LoginForm.SavedPasswordBox.Text & StringDecoder.GetString(41961848)

        ' li_count receives the row count seen by the form's binding manager for ArchiveTable.
        ' li_count1 is its text form.
        Dim li_count As Integer
        Dim li_count1 As String
        ' There are two levels of Try. The outer Catch handles a MySqlException from Open, and in
        ' that case no table is filled. The inner Catch handles a MySqlException from any query.
        ' Both then reach the Finally, which closes the connection. Exceptions of other types are
        ' not caught here and leave the Load handler.
        Try
            DbConnection.Open()
            Try
                ' Each fill block reassigns Connection, CommandText and SelectCommand on the same
                ' shared objects. The adapter runs whatever text is current when Fill is called,
                ' so each block must set CommandText before its Fill.
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = backretrieval
                DbAdapter.SelectCommand = DbCommand
                ' DataAdapter.Fill adds the returned rows to the table. It also creates columns
                ' the table does not yet have. Where the table has a primary key, rows with
                ' matching keys are refreshed instead of being duplicated.
                DbAdapter.Fill(ArchiveTable)
                ' UpdateRecordPosition runs as soon as ArchiveTable has rows, before the other
                ' tables are filled and before any control is bound.
                UpdateRecordPosition()

                ' BindingContext(ArchiveTable) returns the form's currency manager for that table
                ' and creates one if none exists. Its Count is the number of rows in the table's
                ' default view. For example, a fill that returned 250 rows gives li_count 250 and
                ' li_count1 "250".
                li_count = Me.BindingContext(ArchiveTable).Count
                li_count1 = li_count.ToString()

                ' The same query fills a second, separate table. Controls bound to DataTable2 get
                ' their own currency manager, so their current row moves independently of
                ' ArchiveTable's.
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = backretrieval
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable2)

                ' backretrieval1 runs twice, into DataTable3 and DataTable4. This gives two
                ' independent copies of one result, each with its own current position.
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = backretrieval1
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable3)
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = backretrieval1
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable4)

                ' DataTable5 receives the result of acct. About 120 labels and boxes are bound to
                ' it below.
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = acct
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable5)

                ' DataTable6 is a third independent copy of the baseQuery result. It backs the
                ' TextBox01–29 and ExtraTextBox groups.
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = backretrieval
                DbAdapter.SelectCommand = DbCommand
                DbAdapter.Fill(DataTable6)
            Catch myerror As MySqlException
                MsgBox(StringDecoder3.DecodeString(41961794) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringTable.Decode(41961805) & myerror.Message)
        Finally
            ' The connection must end up closed here because ConnectionString is reassigned
            ' further down. ADO.NET allows that only on a closed connection. The state check
            ' covers the case where Open itself failed.
            If DbConnection.State <> ConnectionState.Closed Then
                DbConnection.Close()
            End If
        End Try
        ' Each Binding ties a control property, named by the first argument, to a column of the
        ' given table, named by the third argument. Controls bound to the same table share that
        ' table's currency manager in the form's BindingContext. Moving ArchiveTable's position
        ' therefore updates every ArchiveTable-bound control at once. Adding a second binding for
        ' the same property of a control throws, so this sequence relies on Load running only
        ' once.
        TextSlot01.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961937)))
        CountryTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961929)))
        SeventhBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961607)))
        ModeBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961710)))
        NotesTextBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961690)))
        SourceBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961705)))
        ' The property argument cycles through the same five helper calls in a fixed order,
        ' StringDecoder, StringDecoder3, LookupTables3, StringDecoder2, then StringDecryptor. Only
        ' the column argument varies from line to line.
        TextSlot04.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961709)))
        ValueBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961600)))
        TextSlot09.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961711)))
        PasswordBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961691)))
        PhoneBox2.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961962)))
        TextSlot02.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961710)))
        TextSlot05.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961601)))
        TextSlot07.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961704)))
        NameBox2.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961700)))
        RecordBox1.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961706)))
        SearchTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961711)))
        NotesBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961602)))
        AddressBox3.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961705)))
        FilterBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961701)))
        DetailBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961707)))
        RecordBox2.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961704)))
        TextSlot03.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961603)))
        TextSlot06.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961706)))
        TextSlot08.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961929)))
        EmailBox3.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961716)))
        EmailTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961705)))
        PhoneTextBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961612)))
        SearchBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961707)))
        AddressTextBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961702)))
        NameTextBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961717)))
        CityTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961924)))
        ErrorInput.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961613)))
        StatusInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961716)))
        ThirdBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961703)))
        EighteenthWatchedBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961718)))
        CodeTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961706)))
        RemarksTextBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961614)))
        FirstInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961717)))
        ThirdInput.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961696)))
        FourthInput.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961719)))
        NineteenthWatchedBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961707)))
        RecordBox3.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961615)))
        TitleInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961718)))
        NoteInput.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961697)))
        CodeInput.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961712)))
        PathInput.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961716)))
        ModeInput.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961608)))
        LabelInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961719)))
        RangeInput.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961698)))
        OwnerInput.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961713)))
        ContactInput.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961717)))
        EmailInput.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961609)))
        PhoneInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961712)))
        AddressInput.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961699)))
        CommentBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961714)))
        RatingBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961718)))
        LyricsBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961610)))
        QueueBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961713)))
        SecondBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961708)))
        VolumeBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961715)))
        CityInput.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961719)))
        ZipInput.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961611)))
        RegionInput.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961714)))
        CountryInput.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961709)))
        ProfileInput.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961724)))
        ArchiveInput.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961712)))
        NameBox3.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961620)))
        TitleBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961715)))
        PathBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961710)))
        SearchBox2.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961725)))
        CountBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961713)))
        NoteBox3.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961621)))
        ExtraBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961724)))
        LeftBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961711)))
        RightBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961726)))
        TopBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), ArchiveTable, StringDecoder3.DecodeString(41961714)))
        BottomBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961622)))
        TwelfthBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961725)))
        EleventhBox2.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961704)))
        TenthBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961727)))
        NinthBox2.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961715)))
        EighthBox2.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961623)))
        FourteenthTextBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961726)))
        ThirteenthTextBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961705)))
        TwelfthTextBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961720)))
        EleventhTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961724)))
        TenthTextBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961616)))
        NinthTextBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961727)))
        EighthTextBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961706)))
        SeventhTextBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961721)))
        SixthTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961725)))
        FifthTextBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961617)))
        FourthTextBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961720)))
        ThirdTextBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961707)))
        SecondTextBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961722)))
        FirstTextBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961726)))
        FifteenthTextBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961618)))
        ExtraTextBox01.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961721)))
        ExtraTextBox02.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961716)))
        ExtraTextBox03.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961723)))
        ExtraTextBox04.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961727)))
        ExtraTextBox05.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961619)))
        ExtraTextBox06.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961722)))
        ExtraTextBox07.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961717)))
        ExtraTextBox08.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961604)))
        ExtraTextBox09.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961720)))
        ' TextBox29 down to TextBox01 are bound in descending order. Binding order does not affect
        ' the values shown, only which binding is created first.
        TextBox29.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961628)))
        TextBox28.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961723)))
        TextBox27.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961718)))
        TextBox26.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961605)))
        TextBox25.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961721)))
        TextBox24.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961629)))
        TextBox23.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961604)))
        TextBox22.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961719)))
        TextBox21.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961606)))
        TextBox20.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961722)))
        ExtraTextBox10.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961630)))
        TextBox19.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961605)))
        TextBox18.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961712)))
        TextBox17.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961607)))
        TextBox16.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961723)))
        TextBox15.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961631)))
        TextBox14.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961606)))
        TextBox13.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961713)))
        TextBox12.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961600)))
        TextBox11.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961604)))
        TextBox10.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961624)))
        TextBox09.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961607)))
        TextBox08.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961714)))
        TextBox07.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961601)))
        TextBox06.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961605)))
        TextBox05.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961625)))
        TextBox04.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable6, StringDecoder2.GetString(41961600)))
        TextBox03.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable6, StringDecryptor.DecryptString(41961715)))
        TextBox02.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable6, StringDecoder.GetString(41961602)))
        TextBox01.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable6, StringDecoder3.DecodeString(41961606)))
        ExtraTextBox11.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable6, LookupTables3.DecodeString(41961626)))
        ' These two bindings return to ArchiveTable. They join the same currency manager as the
        ' first block.
        SeventeenthWatchedBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961601)))
        SixthBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961724)))
        ' TimeBox, ArtistBox and AlbumBox read DataTable2. Its rows come from the same query as
        ' ArchiveTable, but its position is tracked on its own.
        TimeBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable2, StringDecoder.GetString(41961603)))
        ArtistBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable2, StringDecoder3.DecodeString(41961607)))
        AlbumBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable2, LookupTables3.DecodeString(41961627)))
        ' GenreBox and YearBox follow DataTable3. The next two controls follow DataTable4, and the
        ' two tables stay independent even though they hold the same query result.
        GenreBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable3, StringDecoder2.GetString(41961602)))
        YearBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable3, StringDecryptor.DecryptString(41961725)))
        FifthBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable4, StringDecoder.GetString(41961612)))
        FourthBox2.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable4, StringDecoder3.DecodeString(41961600)))
        ' OutputBox2 and ZipTextBox are bound to ArchiveTable. They update together with the first
        ' block when the record position changes.
        OutputBox2.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), ArchiveTable, LookupTables3.DecodeString(41961636)))
        ZipTextBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), ArchiveTable, StringDecoder2.GetString(41961603)))
        TitleLabel2.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961726)))
        SubtitleLabel.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961613)))
        StatusLabel2.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961601)))
        HintLabel.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961637)))
        FooterLabel.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961612)))
        ErrorLabel.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961727)))
        WarningLabel.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961614)))
        InfoLabel2.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961602)))
        NoteLabel.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961638)))
        PrimaryLabel.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961613)))
        SecondaryLabel.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961720)))
        TertiaryLabel.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961615)))
        QuaternaryLabel.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961603)))
        QuinaryLabel.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961639)))
        SenaryLabel.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961614)))
        SeptenaryLabel.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961721)))
        OctonaryLabel.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961608)))
        NonaryLabel.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961612)))
        DenaryLabel.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961632)))
        SixteenthLabel.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961615)))
        DataLabel01.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961722)))
        DataLabel02.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961609)))
        DataLabel03.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961613)))
        DataLabel04.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961633)))
        DataLabel05.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961608)))
        DataLabel06.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961723)))
        DataLabel07.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961610)))
        DataLabel08.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961614)))
        DataLabel09.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961634)))
        DataLabel10.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961609)))
        DataLabel11.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961604)))
        DataLabel12.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961611)))
        DataLabel13.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961615)))
        DataLabel14.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961635)))
        TwentyFirstLabel.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961610)))
        TwentiethLabel.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961605)))
        NineteenthLabel.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961620)))
        EighteenthLabel.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961608)))
        ' The label and box names in this run are not in numeric order. Each is bound to its own
        ' column, so reordering lines is harmless, but changing a column argument changes which
        ' field the control displays.
        SeventeenthLabel.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961644)))
        ExtraTextBox12.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961611)))
        Label06.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961606)))
        Label05.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961621)))
        Label04.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961609)))
        Label03.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961645)))
        Label02.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961620)))
        KeyLabelTwentyEight.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961607)))
        DataLabel15.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961622)))
        DataLabel16.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961610)))
        DataLabel17.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961646)))
        DataLabel18.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961621)))
        DataLabel19.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961600)))
        DataLabel20.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961623)))
        DataLabel21.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961611)))
        DataLabel22.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961647)))
        DataLabel23.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961622)))
        DataLabel24.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961601)))
        DataLabel25.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961616)))
        DataLabel26.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961620)))
        DataLabel27.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961640)))
        StatBox01.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961623)))
        StatBox02.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961602)))
        StatBox03.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961617)))
        StatBox04.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961621)))
        StatBox05.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961641)))
        StatBox06.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961616)))
        StatBox07.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961603)))
        StatBox08.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961618)))
        StatBox09.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961622)))
        StatBox10.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961642)))
        StatBox11.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961617)))
        StatBox12.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961612)))
        StatBox13.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961619)))
        StatBox14.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961623)))
        StatBox15.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961643)))
        StatBox16.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961618)))
        StatBox17.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961613)))
        StatBox18.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961628)))
        WatchedBox01.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961616)))
        WatchedBox02.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961652)))
        WatchedBox03.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961619)))
        WatchedBox04.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961614)))
        WatchedBox05.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961629)))
        WatchedBox06.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961617)))
        WatchedBox07.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961653)))
        WatchedBox08.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961628)))
        WatchedBox09.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961615)))
        WatchedBox10.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961630)))
        WatchedBox11.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961618)))
        WatchedBox12.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961654)))
        WatchedBox13.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961629)))
        SixteenthWatchedBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961608)))
        FifteenthWatchedBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961631)))
        FourteenthWatchedBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961619)))
        ThirteenthWatchedBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961655)))
        TwelfthWatchedBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961630)))
        EleventhWatchedBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961609)))
        TenthWatchedBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961624)))
        NinthWatchedBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961628)))
        EighthWatchedBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961648)))
        SeventhWatchedBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961631)))
        SixthWatchedBox.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961610)))
        FifthWatchedBox.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961625)))
        FourthWatchedBox.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961629)))
        ThirdWatchedBox.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961649)))
        SecondWatchedBox.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961624)))
        WatchedBox28.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961611)))
        WatchedBox27.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961626)))
        WatchedBox26.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961630)))
        WatchedBox25.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961650)))
        WatchedBox24.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961625)))
        WatchedBox23.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961620)))
        WatchedBox22.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961627)))
        WatchedBox21.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961631)))
        WatchedBox20.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961651)))
        WatchedBox19.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961626)))
        WatchedBox18.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), DataTable5, StringDecryptor.DecryptString(41961621)))
        WatchedBox17.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), DataTable5, StringDecoder.GetString(41961636)))
        WatchedBox16.DataBindings.Add(New Binding(StringDecoder3.DecodeString(41961840), DataTable5, StringDecoder3.DecodeString(41961624)))
        WatchedBox15.DataBindings.Add(New Binding(LookupTables3.DecodeString(41961948), DataTable5, LookupTables3.DecodeString(41961660)))
        WatchedBox14.DataBindings.Add(New Binding(StringDecoder2.GetString(41961776), DataTable5, StringDecoder2.GetString(41961627)))
        ' RecordBox4 and RecordBox5 are the last bindings, and both are on ArchiveTable.
        RecordBox4.DataBindings.Add(New Binding(StringDecryptor.DecryptString(41961781), ArchiveTable, StringDecryptor.DecryptString(41961622)))
        RecordBox5.DataBindings.Add(New Binding(StringDecoder.GetString(41961783), ArchiveTable, StringDecoder.GetString(41961637)))

        ' The shared fields receive references to the live controls, not copies of their text.
        ' Code that reads SharedTextBox63 or SharedTextBox64 later sees what TagInput and
        ' ImportInput contain at that time.
        SharedTextBox63 = TagInput
        SharedTextBox64 = ImportInput
        ' The address lookup and the options dialog navigate through this window's browser.
        SharedWebBrowser = Browser
        ' A second connection string is built from other fragments and the same three LoginForm
        ' boxes. Assigning it is allowed only because the Finally above left the connection
        ' closed.
        Dim historyQuery As String = StringDecoder.GetString(41961638)
        DbConnection.ConnectionString = LookupTables3.DecodeString(41961792) & LoginForm.SavedServerBox.Text & StringDecryptor2.GetString(41961793) & LoginForm.SavedUsernameBox.Text & StringDecryptor2.GetString(41961794) & LoginForm.SavedPasswordBox.Text & StringDecryptor2.GetString(41961795)
        Try
            DbConnection.Open()
            Try
                DbCommand.Connection = DbConnection
                DbCommand.CommandText = historyQuery
                DbAdapter.SelectCommand = DbCommand
                ' ResultGrid2 gets DataTable7 as its DataSource only after Fill returns without
                ' error. A failed query leaves the grid's previous source in place.
                DbAdapter.Fill(DataTable7)
                ResultGrid2.DataSource = DataTable7
            Catch myerror As MySqlException
                ' As with the first query, a failure here shows the error text, and the Finally
                ' still closes the connection.
                MsgBox(StringDecryptor.DecryptString(41961802) & myerror.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecryptor2.GetString(41961814) & myerror.Message)
        Finally
            If DbConnection.State <> ConnectionState.Closed Then
                DbConnection.Close()
            End If
        End Try

        ' RefreshStatsPanel runs after every table and binding is set up, so it sees the loaded
        ' data.
        RefreshStatsPanel()
        ' Three timers are started only after the data is in place. SharedTimer1 and SelectedBox
        ' are pointed at ScrollTimer and FilterBox2 so that other code can reach them through the
        ' shared fields.
        RefreshTimer2.Start()
        RefreshTimer.Start()
        RepeatTimer.Start()
        SharedTimer1 = ScrollTimer
        SelectedBox = FilterBox2
        ' Setting the index to 2, then 1, then 0 shows each of the first three tab pages in turn.
        ' Windows Forms creates a page's controls when that page is first shown, which also pushes
        ' their bound values. The user is left on page 0. MainTabs needs at least three pages,
        ' otherwise the first assignment throws ArgumentOutOfRangeException.
        MainTabs.SelectedIndex = 2
        MainTabs.SelectedIndex = 1
        MainTabs.SelectedIndex = 0
        ' LoadCallCountsAndCheck runs after the tabs have been visited and before the settings
        ' file is read.
        LoadCallCountsAndCheck()

        ' The settings path is the executable's folder with a fixed suffix appended. File.Exists
        ' also returns False for a path that is invalid or cannot be accessed, which sends control
        ' to the defaults branch.
        Dim settingsPath As String = System.Windows.Forms.Application.StartupPath & LookupTables.Decode(41961710)
        Dim settingsExist As Boolean = File.Exists(settingsPath)
        If Not settingsExist Then
            ' When there is no settings file, all fifteen shared strings from SharedString49 to
            ' SharedString63, plus ModeText, get the same value.
            SharedString49 = LookupTables4.Decode(41961784)
            SharedString50 = LookupTables4.Decode(41961784)
            SharedString51 = LookupTables4.Decode(41961784)
            SharedString52 = LookupTables4.Decode(41961784)
            SharedString53 = LookupTables4.Decode(41961784)
            SharedString54 = LookupTables4.Decode(41961784)
            SharedString55 = LookupTables4.Decode(41961784)
            SharedString56 = LookupTables4.Decode(41961784)
            SharedString57 = LookupTables4.Decode(41961784)
            SharedString58 = LookupTables4.Decode(41961784)
            SharedString59 = LookupTables4.Decode(41961784)
            SharedString60 = LookupTables4.Decode(41961784)
            SharedString61 = LookupTables4.Decode(41961784)
            SharedString62 = LookupTables4.Decode(41961784)
            SharedString63 = LookupTables4.Decode(41961784)
            ModeText = LookupTables4.Decode(41961784)
        Else
            ' settingLines(16) declares 17 elements, indexes 0 to 16. The loop fills all 17, and
            ' indexes 0 to 15 are copied into the sixteen fields below.
            Dim settingLines(16) As String
            ' The StreamReader is created outside the Try. An error while opening the file, for
            ' example if it is deleted or locked after the Exists check, is not handled by the
            ' Catch below.
            Dim reader As New StreamReader(settingsPath)
            Try
                For lineIndex As Integer = 0 To 16
                    settingLines(lineIndex) = reader.ReadLine()
                Next
                SharedString49 = settingLines(0)
                SharedString50 = settingLines(1)
                SharedString51 = settingLines(2)
                SharedString52 = settingLines(3)
                SharedString53 = settingLines(4)
                SharedString54 = settingLines(5)
                SharedString55 = settingLines(6)
                SharedString56 = settingLines(7)
                SharedString57 = settingLines(8)
                SharedString58 = settingLines(9)
                SharedString59 = settingLines(10)
                SharedString60 = settingLines(11)
                SharedString61 = settingLines(12)
                SharedString62 = settingLines(13)
                SharedString63 = settingLines(14)
                ModeText = settingLines(15)
            Catch ex As Exception
                ' If reading fails, fields assigned before the failure keep their new values,
                ' later fields keep their old ones, and a stop-icon message box is shown.
                MessageBox.Show(StringDecryptor.DecryptString(41961623), StringTable.Decode(41961607), MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End Try
            ' The Catch does not rethrow, so this line is reached after both success and failure
            ' and closes the reader.
            reader.Close()
        End If

        Try
            ' skypeClient is a first Skype instance used only to test whether a client is
            ' reachable. Creating it throws if the COM class cannot be created, and that is
            ' handled by the Catch at the end.
            Dim skypeClient As Skype = New SkypeClass()
            Dim skypeInterface As ISkype = skypeClient
            ' Returning here, or at the IsRunning check below, leaves the Skype buttons visible
            ' and leaves Mode, CurrentMode and SkypeApi unchanged. Only an exception hides the
            ' buttons.
            If skypeInterface.AttachmentStatus = TAttachmentStatus.apiAttachNotAvailable Then
                Return
            End If
            If Not skypeClient.Client.IsRunning Then
                Return
            End If
            ' SkypeApi is a separate, new instance, and Attach is called on it with 5 and True.
            ' SilentMode and the voicemail check below still go through skypeClient, the first
            ' instance.
            SkypeApi = New SkypeClass()
            SkypeApi.Attach(5, True)
            skypeClient.SilentMode = True
            ' SharedString43 gets one of two values, depending on whether the current Skype user
            ' supports voicemail.
            If Not skypeClient.CurrentUser.IsVoicemailCapable Then
                SharedString43 = StringDecoder.GetString(41961881)
            Else
                SharedString43 = LookupTables.Decode(41961913)
            End If
            ' CurrentMode, SharedTimer2 and SharedImageButton are set only on this success path.
            ' Code that reads them later gets these values only when the attach reached this
            ' point.
            CurrentMode = LookupTables.Decode(41961711)
            SharedTimer2 = CallTimer
            SharedImageButton = SkypeCallButton
            Return
        Catch ex As Exception
            Mode = StringDecryptor2.GetString(41961900)
            SkypeCallButton.Visible = False
            SkypeButton2.Visible = False
            SkypeButton3.Visible = False
            SkypeButton4.Visible = False
            Return
        End Try
    End Sub

End Class
End Namespace
