Imports MySql.Data.MySqlClient
Imports App.Lookup
Imports App.Controls
Imports Messages

Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

#Region "Declarations"
    Public Shared NinthTextValue As String
#End Region

    Private Sub CaptureSelections()
        If CheckBoxOne.Checked = True Then
            LookupKeyOne = LookupTables3.GetText(393197334)
            FirstSelectedValue = CStr(ComboBoxThree.SelectedValue)
            SecondSelectedValue = CStr(ComboBoxFour.SelectedValue)
        End If
        If CheckBoxThree.Checked = True Then
            LookupKeyTwo = LookupTables5.GetText(393197333)
            FirstTextValue = InterestPercentageBox.Text
        End If
        If CheckBoxFour.Checked = True Then
            LookupKeyThree = LookupTables3.GetText(393197334)
            SecondTextValue = ContingencyAmountBox.Text
        End If
        If CheckBoxFive.Checked = True Then
            LookupKeyFour = LookupTables7.GetText(393197412)
            SharedTextI = DateAccountOpenedPicker.Text
        End If
        If CheckBoxSix.Checked = True Then
            LookupKeyFive = LookupTables6.GetText(393197430)
            FourthTextValue = DateChargedOffPicker.Text
        End If
        If CheckBoxSeven.Checked = True Then
            LookupKeySix = LookupTables2.FetchText(393197337)
            FifthTextValue = DatePlacedPicker.Text
        End If
        If CheckBoxEight.Checked = True Then
            LookupKeySeven = LookupTables5.GetText(393197333)
            SharedTextO = SoldDatePicker.Text
        End If
        If CheckBoxTwelve.Checked = True Then
            LookupKeyEight = LookupTables3.GetText(393197334)
            SeventhTextValue = TypeOfDebtBox.Text
        End If
        If CheckBoxThirteen.Checked = True Then
            LookupKeyNine = LookupTables7.GetText(393197412)
            EighthTextValue = OriginalCreditorBox.Text
        End If
        If CheckBoxNine.Checked = True Then
            LookupKeyTen = LookupTables6.GetText(393197430)
            NinthTextValue = MakePayableToNameBox.Text
            SharedTextV = MakePayableToAddressBox.Text
            EleventhTextValue = MakePayableToCityBox.Text
            SharedTextX = MakePayableToStateBox.Text
            SharedTextY = MakePayableToZipBox.Text
        End If
        If CheckBoxTen.Checked = True Then
            LookupKeyEleven = LookupTables3.GetText(393197334)
            SharedTextAA = CStr(ComboBoxFive.SelectedValue)
        End If
        If CheckBoxEleven.Checked = True Then
            LookupKeyTwelve = StringTable.GetText(393197437)
            FourteenthTextValue = SalesmanPercentageBox.Text
        End If
        If CheckBoxTwo.Checked = True Then
            LookupKeyThirteen = LookupTables4.GetText(393197418)
        End If
        If CheckBoxFourteen.Checked = True Then
            LookupKeyFourteen = LookupTables.GetText(393197322)
            FifteenthTextValue = DateTimePickerOne.Text
            SharedTextAG = ComboBoxSix.Text
        End If
        MainForm2.ActiveTextBox.Text = LookupTables7.GetText(393197117)
        Me.Hide()
    End Sub
    Private Sub ProcessSelections()
        If CheckBoxThree.Checked = True Then
            InsertEPayment()
        End If
        If CheckBoxFour.Checked = True Then
            InsertMemberPayment()
        End If
        If CheckBoxFive.Checked = True Then
            InsertEPaymentInterest()
        End If
        If CheckBoxSix.Checked = True Then
            RunUpdateWithDescriptionCommand()
        End If
        If CheckBoxSeven.Checked = True Then
            RunUpdateWithCodeCommand()
        End If
        If CheckBoxEight.Checked = True Then
            RunUpdateWithNameCommand()
        End If
        If CheckBoxNine.Checked = True Then
            RunUpdateFullDetailsCommand()
        End If
        If CheckBoxTen.Checked = True Then
            RunRecordWithScheduleCommand()
        End If
        If CheckBoxEleven.Checked = True Then
            RunRecordWithStatusCommand()
        End If
        If CheckBoxTwelve.Checked = True Then
            RunRecordWithLabelCommand()
        End If
        If CheckBoxThirteen.Checked = True Then
            RunRecordWithCodeCommand()
        End If
        If CheckBoxTwo.Checked = True Then
            RouteSelections()
        End If
        If CheckBoxFourteen.Checked = True Then
            RunInsertSteps()
        End If
        If CheckBoxOne.Checked = True Then
            InsertVendorPayment()
        End If
        If MainForm2.ActiveMode = LookupTables5.GetText(393197333) Then
            MainForm2.ActiveButton.PerformClick()
            MainForm2.ActiveMode = LookupTables.GetText(393197369)
        End If

        Me.Hide()
        MessageBox.Show(StringTables.GetText(1577519165), LookupTables2.FetchText(393196938), MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
    Private Sub RunInsertSteps()
        If CheckBoxFour.Checked = True Then
            SaveAccountRecord()
        End If
        If CheckBoxTwelve.Checked = True Then
            SaveAddressRecord()
        End If
        If CheckBoxThirteen.Checked = True Then
            SaveContactRecord()
        End If
        If CheckBoxNine.Checked = True Then
            SaveItemRecord()
        End If
        If CheckBoxOne.Checked = True Then
            SaveOrderRecord()
        End If
    End Sub
    Private Sub SaveOrderRecord()
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter

        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter

        MyConnection.ConnectionString = LookupTables2.FetchText(393197313) & App.Controls.LoginForm._lastServerBox.Text & StringTables.GetText(1577521130) & App.Controls.LoginForm._lastUserBox.Text & StringTables.GetText(1577521131) & App.Controls.LoginForm._lastPasswordBox.Text & StringTables.GetText(1577521044)

        MyCommand.Connection = MyConnection
        Dim SQLUpdate As String = Lexicon.GetText(393197510)
        Dim SQL As String = Nothing
        If ComboBoxSix.Text = LookupTables3.GetText(393195747) Then
            SQL = StringTable.GetText(393195664)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If ComboBoxSix.Text = LookupTables2.FetchText(393195745) Then
            SQL = Lexicon.GetText(393195759)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If SQL Is Nothing Then
            Exit Sub
        End If

        Try
            MyConnection.Open()
            MyCommand.CommandText = SQL
            MyCommand.Parameters.Add(StringTables.GetText(1577519166), ComboBoxThree.SelectedValue)
            MyCommand.Parameters.Add(LookupTables6.GetText(393196990), ComboBoxFour.SelectedValue)
            MyCommand.Parameters.Add(StringTable.GetText(393195671), ComboBoxOne.SelectedValue)
            MyCommand.Parameters.Add(LookupTables3.GetText(393195750), ComboBoxTwo.SelectedValue)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables7.GetText(393197175) & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
    Private Sub SaveItemRecord()
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter

        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter

        MyConnection.ConnectionString = StringTable.GetText(393197409) & App.Controls.LoginForm._lastServerBox.Text & LookupTables7.GetText(393197499) & App.Controls.LoginForm._lastUserBox.Text & LookupTables7.GetText(393197498) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables7.GetText(393197497)

        MyCommand.Connection = MyConnection
        Dim SQLUpdate As String = LookupTables6.GetText(393197362)
        Dim SQL As String = Nothing
        If ComboBoxSix.Text = StringTables.GetText(1577519167) Then
            SQL = LookupTables5.GetText(393195746)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If ComboBoxSix.Text = StringTable.GetText(393195670) Then
            SQL = LookupTables6.GetText(393195653)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If SQL Is Nothing Then
            Exit Sub
        End If

        Try
            MyConnection.Open()
            MyCommand.CommandText = SQL
            MyCommand.Parameters.Add(LookupTables7.GetText(393196981), ComboBoxOne.SelectedValue)
            MyCommand.Parameters.Add(LookupTables.GetText(393196283), ComboBoxTwo.SelectedValue)
            MyCommand.Parameters.Add(LookupTables5.GetText(393195745), MakePayableToNameBox.Text)
            MyCommand.Parameters.Add(LookupTables2.FetchText(393195744), MakePayableToAddressBox.Text)
            MyCommand.Parameters.Add(LookupTables6.GetText(393195652), MakePayableToCityBox.Text)
            MyCommand.Parameters.Add(LookupTables7.GetText(393195672), MakePayableToStateBox.Text)
            MyCommand.Parameters.Add(LookupTables3.GetText(393195834), MakePayableToZipBox.Text)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(StringTable.GetText(393197426) & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
    Private Sub SaveContactRecord()
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter

        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter

        MyConnection.ConnectionString = LookupTables5.GetText(393197375) & App.Controls.LoginForm._lastServerBox.Text & Lexicon.GetText(393197369) & App.Controls.LoginForm._lastUserBox.Text & Lexicon.GetText(393197368) & App.Controls.LoginForm._lastPasswordBox.Text & Lexicon.GetText(393197375)

        MyCommand.Connection = MyConnection
        Dim SQLUpdate As String = LookupTables.GetText(393197329)
        Dim SQL As String = Nothing
        If ComboBoxSix.Text = LookupTables7.GetText(393195679) Then
            SQL = LookupTables4.GetText(393199390)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If ComboBoxSix.Text = LookupTables5.GetText(393195744) Then
            SQL = LookupTables.GetText(393195757)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If SQL Is Nothing Then
            Exit Sub
        End If

        Try
            MyConnection.Open()
            MyCommand.CommandText = SQL
            MyCommand.Parameters.Add(Lexicon.GetText(393195758), ComboBoxOne.SelectedValue)
            MyCommand.Parameters.Add(LookupTables2.FetchText(393196962), ComboBoxTwo.SelectedValue)
            MyCommand.Parameters.Add(LookupTables4.GetText(393196956), OriginalCreditorBox.Text)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables2.FetchText(393197394) & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
    Private Sub SaveAddressRecord()
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter

        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter

        MyConnection.ConnectionString = LookupTables4.GetText(393197369) & App.Controls.LoginForm._lastServerBox.Text & LookupTables6.GetText(393197368) & App.Controls.LoginForm._lastUserBox.Text & LookupTables6.GetText(393197375) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables6.GetText(393197374)

        MyCommand.Connection = MyConnection
        Dim SQLUpdate As String = LookupTables2.FetchText(393197436)
        Dim SQL As String = Nothing
        If ComboBoxSix.Text = Lexicon.GetText(393195757) Then
            SQL = LookupTables3.GetText(393195749)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If ComboBoxSix.Text = LookupTables4.GetText(393199389) Then
            SQL = LookupTables2.FetchText(393195751)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If SQL Is Nothing Then
            Exit Sub
        End If

        Try
            MyConnection.Open()
            MyCommand.CommandText = SQL
            MyCommand.Parameters.Add(LookupTables6.GetText(393196978), ComboBoxOne.SelectedValue)
            MyCommand.Parameters.Add(StringTable.GetText(393195669), ComboBoxTwo.SelectedValue)
            MyCommand.Parameters.Add(LookupTables3.GetText(393196971), TypeOfDebtBox.Text)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(StringTable.GetText(393197426) & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
    Private Sub SaveAccountRecord()
        Dim MyConnection As MySqlConnection
        Dim MyCommand As MySqlCommand
        Dim MyDataAdapter As MySqlDataAdapter

        MyConnection = New MySqlConnection
        MyCommand = New MySqlCommand
        MyDataAdapter = New MySqlDataAdapter

        MyConnection.ConnectionString = LookupTables3.GetText(393197404) & App.Controls.LoginForm._lastServerBox.Text & LookupTables.GetText(393197431) & App.Controls.LoginForm._lastUserBox.Text & LookupTables.GetText(393197430) & App.Controls.LoginForm._lastPasswordBox.Text & LookupTables.GetText(393197429)

        MyCommand.Connection = MyConnection
        Dim SQLUpdate As String = StringTable.GetText(393197427)
        Dim SQL As String = Nothing
        If ComboBoxSix.Text = LookupTables6.GetText(393195771) Then
            SQL = StringTables.GetText(1577519160)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If ComboBoxSix.Text = LookupTables3.GetText(393195748) Then
            SQL = StringTable.GetText(393195668)
            SQL = SQL & DateTimePickerOne.Text & SQLUpdate
        End If
        If SQL Is Nothing Then
            Exit Sub
        End If

        Try
            MyConnection.Open()
            MyCommand.CommandText = SQL
            MyCommand.Parameters.Add(LookupTables.GetText(393195756), ComboBoxOne.SelectedValue)
            MyCommand.Parameters.Add(LookupTables5.GetText(393195751), ComboBoxTwo.SelectedValue)
            MyCommand.Parameters.Add(StringTables.GetText(1577519161), ContingencyAmountBox.Text)
            MyCommand.ExecuteNonQuery()

        Catch myerror As MySqlException
            MsgBox(LookupTables5.GetText(393197373) & myerror.Message)
        Finally
            If MyConnection.State <> ConnectionState.Closed Then
                MyConnection.Close()
            End If
        End Try
    End Sub
    Private Sub RouteSelections()
        If CheckBoxFour.Checked = True Then
            RunRecordWithNoteCommand()
        End If
        If CheckBoxTwelve.Checked = True Then
            RunRecordWithReferenceCommand()
        End If
        If CheckBoxThirteen.Checked = True Then
            RunRecordWithTextCommand()
        End If
        If CheckBoxNine.Checked = True Then
            RunFullDetailsCommand()
        End If
        If CheckBoxOne.Checked = True Then
            RunSelectionsCommand()
        End If
    End Sub

End Class
End Namespace
