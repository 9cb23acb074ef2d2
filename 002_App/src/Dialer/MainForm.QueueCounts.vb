' Refreshes the main form's status panel. It builds nine count queries from stored query text plus
' escaped text-box values and runs each as a scalar over one MySQL connection built from the login
' form's server, user and password boxes. Each count above zero turns one button yellow, or red
' for ConnectButton. After the colors it calls a chain of form refresh routines, then copies the
' trimmed text of 33 boxes into the FieldValue fields. The two helpers below set the
' watched-button color and add at most one entry to TrackList.
Imports App.Text
Imports MySql.Data.MySqlClient

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts come first and colors second, so every button reflects the same database snapshot
    ''' taken on one open connection.
    ''' </summary>
    Private Sub RefreshStatsPanel()

        ' Every count starts at 0, so a count whose query never runs leaves its button in the
        ' inactive color.
        Dim nonDeposited As Integer
        Dim myDeposited As Integer
        Dim notDeposited As Integer
        Dim collin As Integer
        Dim todo As Integer
        Dim settlementsLeft As Integer
        Dim collectionsMachineYes As Integer
        Dim settlementsDeposited As Integer
        Dim waiting As Integer

        ' TrackList and the grid styles are emptied here so the ConfigureGridStyles and
        ' PopulateListItems calls rebuild them rather than append duplicates.
        TrackList.Items.Clear()
        ResultGrid2.TableStyles.Clear()

        ConfigureGridStyles()
        Dim con As New MySqlConnection()
        Dim cmd As New MySqlCommand()
        Dim sda As New MySqlDataAdapter()

        ' This text is appended to the end of every other query, so all nine share the same
        ' trailing condition.
        Dim qryADDEFTDelivered As String = StringTable.Decode(41961833)
        Dim qryADDTransDeposited As String = LookupTables.Decode(41961604)
        Dim qryADDACHsNotDeposited As String = LookupTables3.DecodeString(41962312)
        Dim qryADDNotDeposited As String = StringTable.Decode(41961617)
        Dim qryADDDeposited As String = StringDecoder3.DecodeString(41961643)
        Dim qryADDACHsDeposited As String = LookupTables4.Decode(41961720)
        Dim qryADDNewACHs As String = StringDecoder.GetString(41961655)
        Dim qryADDCollin As String = StringDecryptor2.GetString(41961721)
        Dim qryADDToDo As String = StringDecryptor.DecryptString(41961638)
        Dim qryADDSetLeft As String = LookupTables2.Decode(41961725)

        ' Each query gets the escaped box text and then the shared suffix, so a quote typed in the
        ' box stays inside the string literal. Every query filters on ZipTextBox except the
        ' ACHs-deposited query, which uses SixthBox.
        qryADDTransDeposited += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDACHsNotDeposited += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDNotDeposited += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDDeposited += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDACHsDeposited += MySqlHelper.EscapeString(SixthBox.Text) + qryADDEFTDelivered
        qryADDNewACHs += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDCollin += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDToDo += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered
        qryADDSetLeft += MySqlHelper.EscapeString(ZipTextBox.Text) + qryADDEFTDelivered

        ' The connection string is pieced together from fixed parts and the three login form
        ' boxes, in the order server, user, password.
        con.ConnectionString = StringDecoder2.GetString(41961794) + LoginForm.SavedServerBox.Text + LookupTables4.Decode(41961798) + LoginForm.SavedUsernameBox.Text + LookupTables4.Decode(41961799) + LoginForm.SavedPasswordBox.Text + LookupTables4.Decode(41961792)

        ' The outer Try catches a failed Open. The Finally closes the connection only when it is
        ' not already Closed, so it also runs after an Open failure.
        Try
            con.Open()
            ' The queries run one after another on the same command. If one throws, the rest are
            ' skipped. For example, if the third query fails, nonDeposited and every later count
            ' stay 0.
            Try
                cmd.Connection = con
                cmd.CommandText = qryADDTransDeposited
                sda.SelectCommand = cmd
                ' ExecuteScalar returns the first column of the first row, so each query must
                ' yield one value that CInt can convert.
                myDeposited = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDACHsNotDeposited
                sda.SelectCommand = cmd
                notDeposited = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDNotDeposited
                sda.SelectCommand = cmd
                nonDeposited = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDDeposited
                sda.SelectCommand = cmd
                collectionsMachineYes = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDACHsDeposited
                sda.SelectCommand = cmd
                settlementsDeposited = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDNewACHs
                sda.SelectCommand = cmd
                waiting = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDCollin
                sda.SelectCommand = cmd
                collin = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDToDo
                sda.SelectCommand = cmd
                todo = CInt(cmd.ExecuteScalar())

                cmd.Connection = con
                cmd.CommandText = qryADDSetLeft
                sda.SelectCommand = cmd
                settlementsLeft = CInt(cmd.ExecuteScalar())

            Catch ex As MySqlException
                MsgBox(StringDecryptor2.GetString(41961799) + ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder.GetString(41961799) + myerror.Message)
        Finally
            If con.State <> ConnectionState.Closed Then
                con.Close()
            End If
        End Try

        ' TrackList is filled here after the counts, whether or not the queries succeeded.
        PopulateListItems()
        ' A positive transactions-deposited count also triggers LoadTables, in addition to the
        ' yellow highlight.
        If myDeposited > 0 Then
            ButtonSlot04.BackColor = Color.Yellow
            LoadTables()
        Else
            ButtonSlot04.BackColor = Color.Gainsboro
        End If

        If notDeposited > 0 Then
            CancelButton.BackColor = Color.Yellow
        Else
            CancelButton.BackColor = Color.LightSteelBlue
        End If

        If nonDeposited > 0 Then
            DeleteButton.BackColor = Color.Yellow
        Else
            DeleteButton.BackColor = Color.LightSteelBlue
        End If

        If collectionsMachineYes > 0 Then
            ButtonSlot06.BackColor = Color.Yellow
        Else
            ButtonSlot06.BackColor = Color.Gainsboro
        End If

        ' The threshold is greater than 0, so a count of 0 leaves ButtonSlot03 Gainsboro.
        If settlementsDeposited > 0 Then
            ' When SixthBox matches this value, the method returns at once. ButtonSlot03 and every
            ' later button keep their previous colors, and neither the refresh calls nor the
            ' FieldValue copy runs.
            If SixthBox.Text = LookupTables4.Decode(41961805) Then
                Return
            End If
            ButtonSlot03.BackColor = Color.Yellow
            ' LoadStatistics runs only when this count is positive and the early return above was
            ' not taken.
            LoadStatistics()
        Else
            ButtonSlot03.BackColor = Color.Gainsboro
        End If

        If waiting > 0 Then
            SubmitButton2.BackColor = Color.Yellow
        Else
            SubmitButton2.BackColor = Color.LightSteelBlue
        End If

        If collin > 0 Then
            EditButton.BackColor = Color.Yellow
        Else
            EditButton.BackColor = Color.LightSteelBlue
        End If

        If settlementsLeft > 0 Then
            ActionButton.BackColor = Color.Yellow
        Else
            ActionButton.BackColor = Color.LightSteelBlue
        End If

        ' ConnectButton is the one button marked red instead of yellow, and its idle color is
        ' Transparent.
        If todo > 0 Then
            ConnectButton.BackColor = Color.Red
        Else
            ConnectButton.BackColor = Color.Transparent
        End If

        ' SaveButton does not depend on a query. It turns yellow whenever the trimmed address text
        ' differs from the comparison string.
        If AddressInput.Text.Trim <> StringDecoder.GetString(41961796) Then
            SaveButton.BackColor = Color.Yellow
        Else
            SaveButton.BackColor = Color.LightSteelBlue
        End If

        ' These routines run in this fixed order after the button colors are set.
        ApplyStatusHighlight()
        DepositLogic()
        DepositScheduling()
        DisplayPublicRecords()
        HighlightSelectedButton()
        HighlightYellowOrGray()
        PopulateList()
        FillDataTable()
        UpdateControlVisibility()

        ' The trimmed box values are copied only after all the refresh calls, so the fields hold
        ' whatever those calls left in the boxes.
        FieldValue1 = SourceBox.Text.Trim()
        FieldValue2 = CountryTextBox.Text.Trim()
        FieldValue3 = ModeBox.Text.Trim()
        FieldValue4 = NotesTextBox.Text.Trim()
        FieldValue5 = TextSlot04.Text.Trim()
        FieldValue6 = ValueBox.Text.Trim()
        FieldValue7 = TextSlot09.Text.Trim()
        FieldValue8 = PasswordBox.Text.Trim()
        FieldValue9 = PhoneBox2.Text.Trim()
        FieldValue10 = CityTextBox.Text.Trim()
        FieldValue11 = StatusInput.Text.Trim()
        FieldValue12 = ErrorInput.Text.Trim()
        FieldValue13 = TextSlot02.Text.Trim()
        FieldValue14 = TextSlot05.Text.Trim()
        FieldValue15 = TextSlot07.Text.Trim()
        FieldValue16 = NameBox2.Text.Trim()
        FieldValue17 = SearchTextBox.Text.Trim()
        FieldValue18 = NotesBox.Text.Trim()
        FieldValue19 = AddressBox3.Text.Trim()
        FieldValue20 = RemarksTextBox.Text.Trim()
        FieldValue21 = CodeTextBox.Text.Trim()
        FieldValue22 = FilterBox.Text.Trim()
        FieldValue23 = EmailBox3.Text.Trim()
        FieldValue24 = DetailBox.Text.Trim()
        FieldValue25 = TextSlot03.Text.Trim()
        FieldValue26 = TextSlot06.Text.Trim()
        FieldValue27 = TextSlot08.Text.Trim()
        FieldValue28 = EmailTextBox.Text.Trim()
        FieldValue29 = PhoneTextBox.Text.Trim()
        FieldValue30 = SearchBox.Text.Trim()
        FieldValue31 = AddressTextBox.Text.Trim()
        FieldValue32 = TextSlot10.Text.Trim()
        FieldValue33 = TextSlot11.Text.Trim()

    End Sub

    ''' <summary>
    ''' WatchedButton is yellow if either watched box, once trimmed, differs from the comparison
    ''' string. It is Gainsboro only when both match.
    ''' </summary>
    Private Sub ApplyStatusHighlight()
        If NineteenthWatchedBox.Text.Trim() <> StringDecoder.GetString(41961796) Then
            WatchedButton.BackColor = Color.Yellow
            Return
        End If
        If TwentiethWatchedBox.Text.Trim() = StringDecoder.GetString(41961796) Then
            WatchedButton.BackColor = Color.Gainsboro
        Else
            WatchedButton.BackColor = Color.Yellow
        End If
    End Sub

    Private Sub PopulateListItems()
        ' Both branches exit on the first pass, so the loop body runs once and adds at most one
        ' TrackList item, prefixed text plus the box value, when the box differs from the
        ' comparison string.
        For Z = 0 To 2
            If EighteenthWatchedBox.Text = StringDecoder3.DecodeString(41961823) Then
                Exit For
            Else
                TrackList.Items.Add(StringDecryptor.DecryptString(41961639) + EighteenthWatchedBox.Text)
                Exit For
            End If
        Next
    End Sub

End Class
End Namespace
