Imports MySql.Data.MySqlClient
Namespace Dialer
Partial NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Private Sub OnCallStatusChanged(ByVal incomingCall As SKYPE4COMLib.Call, ByVal status As SKYPE4COMLib.TCallStatus) Handles SkypeApi.CallStatus
        ' In this mode every Skype call status change is ignored, so no prompt opens for any call.
        If CurrentMode = App.Text.StringDecoder2.GetString(41961883) Then
            Return
        End If
        ' And/Or here do not short-circuit. A P2P call passes only while ringing, but an incoming
        ' PSTN call passes on every status change, so the prompt can open more than once for the
        ' same call.
        If (incomingCall.Status = SKYPE4COMLib.TCallStatus.clsRinging And incomingCall.Type = SKYPE4COMLib.TCallType.cltIncomingP2P) Or incomingCall.Type = SKYPE4COMLib.TCallType.cltIncomingPSTN Then
            If incomingCall.Type = SKYPE4COMLib.TCallType.cltIncomingP2P Then
                CallTarget = App.Text.LookupTables3.DecodeString(41961661) + incomingCall.PartnerHandle
            Else
                If incomingCall.Type = SKYPE4COMLib.TCallType.cltIncomingPSTN Then
                    CallTarget = App.Text.LookupTables.Decode(41961704) + incomingCall.PstnNumber
                End If
            End If
            ' Skype is kept silent while the prompt is shown, so only this form reacts to the
            ' call.
            SkypeApi.SilentMode = True
            ActiveCall = incomingCall
            ' CallId and ActiveCall are shared fields, so they are set before the prompt opens. A
            ' later call overwrites them.
            CallId = ActiveCall.Id
            SkypeApi.SilentMode = True
            Dim callPrompt As New AttorneyDialer.CallPromptForm()
            callPrompt.ShowInTaskbar = False
            ' ShowDialog blocks this event handler until the prompt closes.
            callPrompt.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' Runs three count queries, then either stops the application with a message or starts
    ''' StartupTimer. If the connection or a query fails, the counts stay 0 and the timer still
    ''' starts.
    ''' </summary>
    Private Sub LoadCallCountsAndCheck()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim firstCount, secondCount, thirdCount As Integer
        Dim querySuffix As String = App.Text.LookupTables3.DecodeString(41961951)

        Dim firstQuery As String = App.Text.StringDecoder2.GetString(41961636)
        Dim secondQuery As String = App.Text.LookupTables.Decode(41961705)
        Dim thirdQuery As String = App.Text.LookupTables3.DecodeString(41961662)
        ' The username is escaped before it is spliced into the SQL. The two fixed queries take no
        ' user input.
        thirdQuery += MySqlHelper.EscapeString(LoginForm.SavedUsernameBox.Text) & querySuffix

        ' The connection string is built from the server, user and password boxes on LoginForm.
        connection.ConnectionString = App.Text.StringDecoder.GetString(41961792) & LoginForm.SavedServerBox.Text & App.Text.LookupTables.Decode(41961798) & LoginForm.SavedUsernameBox.Text & App.Text.LookupTables.Decode(41961799) & LoginForm.SavedPasswordBox.Text & App.Text.LookupTables.Decode(41961792)
        Try

            connection.Open()
            Try
                With command
                    .Connection = connection
                    .CommandText = firstQuery
                    adapter.SelectCommand = command
                    ' CInt throws on a null or DBNull result. That exception is not a
                    ' MySqlException, so neither handler below catches it.
                    firstCount = CInt(command.ExecuteScalar())
                End With
                With command
                    .Connection = connection
                    .CommandText = secondQuery
                    adapter.SelectCommand = command
                    secondCount = CInt(command.ExecuteScalar())
                End With
                With command
                    .Connection = connection
                    .CommandText = thirdQuery
                    adapter.SelectCommand = command
                    thirdCount = CInt(command.ExecuteScalar())
                End With
            Catch myex As MySql.Data.MySqlClient.MySqlException
                ' Query errors are caught here, so the connection stays open until Finally closes
                ' it.
                MsgBox(App.Text.StringTable.Decode(41961789) & myex.Message)
            End Try
        Catch myex As MySql.Data.MySqlClient.MySqlException
            ' Open errors are caught here.
            MessageBox.Show(App.Text.LookupTables3.DecodeString(41961950) & myex.Message)
        Finally
            'always close the connection.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' The checks run in this order and only the first that matches shows its message. With a
        ' third count of 250 and a first count of 10, only the third-count message is shown.
        If thirdCount > 200 Then
            ' The form is hidden before the modal dialog opens, and nothing here shows it again.
            Me.Hide()
            ResultMessage = App.Text.LookupTables3.DecodeString(41961663)
            Dim aboutDialog As New AboutBox.AboutDialog()
            aboutDialog.ShowInTaskbar = False
            aboutDialog.ShowDialog()
        ElseIf firstCount > 5 Then
            Me.Hide()
            ResultMessage = App.Text.StringDecoder.GetString(41961639)
            Dim aboutDialog As New AboutBox.AboutDialog
            aboutDialog.ShowInTaskbar = False
            aboutDialog.ShowDialog()
        ElseIf secondCount > 1000 Then
            Me.Hide()
            ResultMessage = App.Text.LookupTables3.DecodeString(41961656)
            Dim aboutDialog As New AboutBox.AboutDialog
            aboutDialog.ShowInTaskbar = False
            aboutDialog.ShowDialog()
        Else
            StartupTimer.Start()
        End If
    End Sub

    ''' <summary>
    ''' The grid is read-only and unsortable. Each column binds by MappingName, so those names must
    ''' match the column names the query returns.
    ''' </summary>
    Public Sub ConfigureGridStyles()
        Dim tableStyle As New DataGridTableStyle
        tableStyle.AlternatingBackColor = Color.GhostWhite
        tableStyle.SelectionBackColor = Color.LightSteelBlue
        tableStyle.SelectionForeColor = Color.Black
        tableStyle.ReadOnly = True
        tableStyle.AllowSorting = False
        Dim firstColumn As New App.Accounts.SelectingTextBoxColumn()
        With firstColumn
            .MappingName = App.Text.LookupTables.Decode(41961706)
            .HeaderText = App.Text.StringDecoder3.DecodeString(41961625)
            .Width = 140
            .NullText = App.Text.StringDecoder2.GetString(41961792)
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
            tableStyle.GridColumnStyles.Add(firstColumn)
        End With
        Dim secondColumn As New App.Accounts.SelectingTextBoxColumn()
        With secondColumn
            .MappingName = App.Text.LookupTables3.DecodeString(41961657)
            .HeaderText = App.Text.LookupTables4.Decode(41961704)
            .Width = 100
            .NullText = App.Text.LookupTables3.DecodeString(41961797)
            .Alignment = HorizontalAlignment.Left
            .ReadOnly = True
            tableStyle.GridColumnStyles.Add(secondColumn)
        End With
        Dim thirdColumn As New App.Forms.GridRowSelectorColumn
        With thirdColumn
            .MappingName = App.Text.StringDecoder.GetString(41961632)
            .HeaderText = App.Text.LookupTables3.DecodeString(41961658)
            .Width = 222
            .ReadOnly = True
            ' Wrapping and multiline let long text fit in the 222-pixel column.
            .TextBox.WordWrap = True
            .TextBox.Multiline = True
            .NullText = App.Text.StringDecoder.GetString(41961796)
            .Alignment = HorizontalAlignment.Left
            tableStyle.GridColumnStyles.Add(thirdColumn)
        End With
        ResultGrid2.TableStyles.Add(tableStyle)
    End Sub
    ''' <summary>
    ''' Loads the user's records for today. If any rows come back, it stores the current inputs in
    ''' the shared fields and opens ResultsForm.
    ''' </summary>
    Private Sub LoadRecordsGrid()
        Dim connection As New MySql.Data.MySqlClient.MySqlConnection()
        Dim command As New MySql.Data.MySqlClient.MySqlCommand()
        Dim adapter As New MySql.Data.MySqlClient.MySqlDataAdapter()
        Dim records As New DataTable()

        connection.ConnectionString = App.Text.LookupTables2.Decode(41961806) & LoginForm.SavedServerBox.Text & App.Text.StringDecoder3.DecodeString(41961805) & LoginForm.SavedUsernameBox.Text & App.Text.StringDecoder3.DecodeString(41961806) & LoginForm.SavedPasswordBox.Text & App.Text.StringDecoder3.DecodeString(41961807)
        Dim today As Date = System.DateTime.Now
        ' ToShortDateString follows the current culture, so the date text placed in the query
        ' changes with the machine's regional settings.
        Dim shortDate = today.ToShortDateString
        Dim separator As String = App.Text.StringDecryptor2.GetString(41961838)
        Dim firstPart As String = App.Text.StringDecryptor.DecryptString(41961616)

        Dim secondPart As String = App.Text.LookupTables2.Decode(41961697)
        ' Only the username is escaped. The date is inserted as formatted.
        Dim query As String = firstPart & shortDate & separator & secondPart & MySqlHelper.EscapeString(LoginForm.SavedUsernameBox.Text) & separator

        ' This assignment replaces the one above. Open uses this connection string.
        connection.ConnectionString = App.Text.StringDecoder.GetString(41961792) & LoginForm.SavedServerBox.Text & App.Text.LookupTables.Decode(41961798) & LoginForm.SavedUsernameBox.Text & App.Text.LookupTables.Decode(41961799) & LoginForm.SavedPasswordBox.Text & App.Text.LookupTables.Decode(41961792)

        Try
            connection.Open()
            Try
                With command
                    .Connection = connection
                    .CommandText = (query)
                    adapter.SelectCommand = command
                    adapter.Fill(records)
                End With
            Catch myex As MySql.Data.MySqlClient.MySqlException
                MsgBox(App.Text.StringDecryptor.DecryptString(41961802) & myex.Message)
            End Try
        Catch myex As MySql.Data.MySqlClient.MySqlException
            MessageBox.Show(App.Text.StringDecryptor2.GetString(41961814) & myex.Message)
        Finally
            'always close the connection.
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
        ' A failed fill leaves the table empty, so the count is 0 and no dialog opens.
        Dim rowCount As Integer = Me.BindingContext(records).Count
        If (rowCount) > 0 Then
            ' The shared fields are filled before ResultsForm opens so they are in place while it
            ' runs.
            StatusText = ZipTextBox.Text
            CountryBox = CountryTextBox
            QuantityBox = NotesTextBox
            EighthBox = ThirdInput
            NinthBox = FourthInput
            CodeBox = TextSlot01
            NameBox = FirstInput
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            ContextBox = SearchInput
            EleventhBox = FilterInput
            Dim resultsForm As New App.Placeholder.ResultsForm
            resultsForm.ShowInTaskbar = False
            resultsForm.ShowDialog()
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole process when this form closes, including any other open forms.
    ''' </summary>
    Private Sub ExitButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Closed, ExitButton.Click
        End
    End Sub
    ''' <summary>
    ''' A click on any cell moves the current cell there and selects the whole row.
    ''' </summary>
    Private Sub GridMouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ResultGrid2.MouseDown
        Dim clickPoint As New Point(e.X, e.Y)
        Dim hitInfo As DataGrid.HitTestInfo
        hitInfo = ResultGrid2.HitTest(clickPoint)
        If hitInfo.Type = DataGrid.HitTestType.Cell Then
            ResultGrid2.CurrentCell = New DataGridCell(hitInfo.Row, hitInfo.Column)
            ResultGrid2.Select(hitInfo.Row)
        End If
    End Sub
    ''' <summary>
    ''' Position is zero-based. On the first of 12 rows the label shows 1, then the separator, then
    ''' 12.
    ''' </summary>
    Public Sub UpdateRecordPosition()
        StatusLabel6.Text = (Me.BindingContext(ArchiveTable).Position + 1).ToString & App.Text.StringDecoder3.DecodeString(41961626) & Me.BindingContext(ArchiveTable).Count.ToString
    End Sub

    Private Sub NameTextBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles NameTextBox.Leave
        If NameTextBox.Text.Trim = App.Text.StringDecoder3.DecodeString(41961823) Then
            CodeBox2.Text = App.Text.StringTable.Decode(41961797)
        Else
            ' The text is converted to Double implicitly using the current culture. Text that is
            ' not a number throws here.
            Dim amount As Double = NameTextBox.Text
            CodeBox2.Text = Format(amount, App.Text.LookupTables4.Decode(41961763))
        End If
    End Sub
    Private Sub EmailTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles EmailTextBox.TextChanged
        ' Runs on every text change, so a partly typed number that does not parse throws during
        ' typing.
        If EmailTextBox.Text.Trim <> App.Text.StringDecryptor2.GetString(41961846) Then
            Dim amount As Double = EmailTextBox.Text
            QueryBox.Text = Format(amount, App.Text.StringDecryptor.DecryptString(41961769))
        Else
            QueryBox.Text = App.Text.StringDecoder.GetString(41961796)
        End If
    End Sub

    Private Sub PhoneTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PhoneTextBox.TextChanged
        If PhoneTextBox.Text.Trim <> App.Text.StringDecoder2.GetString(41961792) Then
            Dim amount As Double = PhoneTextBox.Text
            ReferenceBox.Text = Format(amount, App.Text.LookupTables.Decode(41961751))
        Else
            ReferenceBox.Text = App.Text.LookupTables2.Decode(41961798)
        End If
    End Sub

    Private Sub AddressTextBox_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles AddressTextBox.TextChanged
        Dim amount As Double
        If AddressTextBox.Text.Trim <> App.Text.StringTable.Decode(41961797) Then
            ' This implicit conversion throws on text that is not a number, just like the other
            ' amount handlers.
            amount = AddressTextBox.Text
            UserBox.Text = Format(amount, App.Text.StringDecoder3.DecodeString(41961799))
        Else
            UserBox.Text = App.Text.LookupTables3.DecodeString(41961797)
        End If
    End Sub
    ''' <summary>
    ''' ErrorInput is compared with five values in order. Each match opens LoginForm2 with its own
    ''' ActiveFormName, and any other value opens ClaimStatusForm.
    ''' </summary>
    Private Sub OpenEditorForSelection(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click
        If ErrorInput.Text = App.Text.LookupTables.Decode(41961707) Then
            ' The shared fields are set before each dialog opens, so the dialog sees the current
            ' boxes.
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            ActiveFormName = App.Text.StringDecryptor2.GetString(41961505)
            Dim editor As New App.Forms.LoginForm
            editor.ShowInTaskbar = False
            editor.ShowDialog()
        ElseIf ErrorInput.Text = App.Text.StringTable.Decode(41961600) Then
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            ActiveFormName = App.Text.LookupTables2.Decode(41961698)
            Dim editor As New App.Forms.LoginForm
            editor.ShowInTaskbar = False
            editor.ShowDialog()
        ElseIf ErrorInput.Text = App.Text.LookupTables4.Decode(41961705) Then
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            ActiveFormName = App.Text.LookupTables.Decode(41961499)
            Dim editor As New App.Forms.LoginForm
            editor.ShowInTaskbar = False
            editor.ShowDialog()
        ElseIf ErrorInput.Text = App.Text.StringDecryptor2.GetString(41961705) Then
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            ActiveFormName = App.Text.StringTable.Decode(41961515)
            Dim editor As New App.Forms.LoginForm
            editor.ShowInTaskbar = False
            editor.ShowDialog()
        ElseIf ErrorInput.Text = App.Text.LookupTables2.Decode(41961575) Then
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            ActiveFormName = App.Text.LookupTables4.Decode(41961508)
            Dim editor As New App.Forms.LoginForm
            editor.ShowInTaskbar = False
            editor.ShowDialog()
        Else
            LastSelectedText = CityTextBox.Text
            LastSelectedBox = CityTextBox
            PrimaryBox = ErrorInput
            SecondaryBox = StatusInput
            StatusText = ZipTextBox.Text
            Dim statusForm As New App.Records.ClaimStatusForm
            statusForm.ShowInTaskbar = False
            statusForm.ShowDialog()
        End If
    End Sub

    Private Sub CopyTextToLabel(ByVal sender As Object, ByVal e As EventArgs) Handles CityTextBox.TextChanged
        TimeLabel.Text = CityTextBox.Text
    End Sub
    ''' <summary>
    ''' The shared references are set before MainForm2 opens. The Load event then blocks until that
    ''' dialog closes.
    ''' </summary>
    Private Sub OnMainFormLoad(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        StatusText = ZipTextBox.Text
        ResultGrid = ResultGrid2
        FourthBox = FilterBox
        InfoLabel = StatusLabel5
        ContextBox = SearchInput
        Dim secondForm As New MainForm2
        secondForm.ShowInTaskbar = False
        secondForm.ShowDialog()
    End Sub
    ''' <summary>
    ''' Three routes: TAPI with the plain number, TAPI with a prefix, or Skype. The route depends on
    ''' Mode, and for the first route also on Dialogs.MainForm.StatusMessage.
    ''' </summary>
    Private Sub CallButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CallButton.Click
        ' An empty number box stops here before any dialing.
        If TextSlot02.Text.Trim = App.Text.LookupTables4.Decode(41961805) Then
            MessageBox.Show(App.Text.StringDecoder.GetString(41961633), App.Text.LookupTables.Decode(41961716), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Only this TAPI route also requires the splash status to match.
        If Mode = App.Text.LookupTables.Decode(41961711) And Dialogs.MainForm.StatusMessage = App.Text.StringDecryptor.DecryptString(41961918) Then
            Dim number As String = TextSlot02.Text
            number = TextSlot02.Text
            Dim appName As String = App.Text.StringDecoder.GetString(41961634)
            Dim calledParty As String = App.Text.StringDecoder2.GetString(41961792)
            Dim comment As String = App.Text.StringDecoder3.DecodeString(41961823)
            TapiRequestMakeCall(number, appName, calledParty, comment)
        ElseIf Mode = App.Text.StringDecoder3.DecodeString(41961491) Then
            Dim prefixedNumber As String = App.Text.LookupTables4.Decode(41961706) + TextSlot02.Text
            Dim prefixedAppName As String = App.Text.LookupTables.Decode(41961717)
            Dim prefixedCalledParty As String = App.Text.LookupTables4.Decode(41961805)
            Dim prefixedComment As String = App.Text.LookupTables2.Decode(41961798)
            TapiRequestMakeCall(prefixedNumber, prefixedAppName, prefixedCalledParty, prefixedComment)
        Else
            Dim skypeClient As New SKYPE4COMLib.Skype
            Dim skypeApp As SKYPE4COMLib.Skype = skypeClient
            ' Skype must accept the API attachment and its client must be running. Each failure
            ' shows its own message and returns.
            If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
                MessageBox.Show(App.Text.StringDecoder.GetString(41961635))
                Return
            End If

            If skypeClient.Client.IsRunning = False Then
                MessageBox.Show(App.Text.StringTable.Decode(41961601))
                Return
            End If

            ' Silent mode keeps the Skype client from showing its own windows for this call.
            skypeClient.SilentMode = True

            ' Characters are replaced in the typed number and a prefix is added. The untouched
            ' text is kept separately in DialedNumber.
            Dim dialNumber As String = TextSlot02.Text.Replace(App.Text.StringDecoder.GetString(41961842), App.Text.LookupTables.Decode(41961839))
            dialNumber = App.Text.StringDecryptor2.GetString(41961706) & dialNumber
            Try
                ' DialPrefix2 and DialedNumber are set before LogCallToDatabase runs.
                DialPrefix2 = App.Text.LookupTables2.Decode(41961699)
                DialedNumber = TextSlot02.Text
                ' Logging happens before PlaceCall, so it still happens when placing the call then
                ' fails.
                LogCallToDatabase()
                Dim placedCall As SKYPE4COMLib.Call = skypeClient.PlaceCall(dialNumber, App.Text.StringDecryptor2.GetString(41961846), App.Text.LookupTables3.DecodeString(41961797), App.Text.StringDecryptor2.GetString(41961846))
                ' The placed call is stored in the shared fields, just as an incoming call is in
                ' OnCallStatusChanged.
                CallId = placedCall.Id
                ActiveCall = placedCall
            Catch ex As Exception
                ' Any failure from logging or from placing the call is shown with its message and
                ' source, and the handler then returns normally.
                MessageBox.Show(App.Text.LookupTables2.Decode(41961708) & ex.Message & App.Text.LookupTables4.Decode(41961707) & ex.Source)
            End Try
        End If
    End Sub
    ''' <summary>
    ''' Same flow as CallButton_Click, but for the number in NameBox2 and with its own mode values,
    ''' prefixes and messages.
    ''' </summary>
    Private Sub SendButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SendButton.Click
        If NameBox2.Text.Trim = App.Text.StringDecryptor.DecryptString(41961799) Then
            MessageBox.Show(App.Text.LookupTables2.Decode(41961709), App.Text.StringDecoder3.DecodeString(41961627), MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If
        ' Only this TAPI route also requires the splash status to match.
        If Mode = App.Text.StringDecoder3.DecodeString(41961491) And Dialogs.MainForm.StatusMessage = App.Text.LookupTables.Decode(41961913) Then
            Dim number As String = NameBox2.Text
            number = NameBox2.Text
            Dim appName As String = App.Text.LookupTables2.Decode(41961710)
            Dim calledParty As String = App.Text.StringTable.Decode(41961797)
            Dim comment As String = App.Text.StringDecryptor2.GetString(41961846)
            TapiRequestMakeCall(number, appName, calledParty, comment)
        ElseIf Mode = App.Text.StringDecryptor2.GetString(41961900) Then
            Dim prefixedNumber As String = App.Text.StringDecryptor.DecryptString(41961617) + NameBox2.Text
            Dim prefixedAppName As String = App.Text.StringDecoder3.DecodeString(41961636)
            Dim prefixedCalledParty As String = App.Text.StringDecryptor.DecryptString(41961799)
            Dim prefixedComment As String = App.Text.LookupTables3.DecodeString(41961797)
            TapiRequestMakeCall(prefixedNumber, prefixedAppName, prefixedCalledParty, prefixedComment)
        Else
            Dim skypeClient As New SKYPE4COMLib.Skype
            Dim skypeApp As SKYPE4COMLib.Skype = skypeClient

            If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
                MessageBox.Show(App.Text.LookupTables2.Decode(41961711))
                Return
            End If

            If skypeClient.Client.IsRunning = False Then
                MessageBox.Show(App.Text.StringDecoder.GetString(41961644))
                Return
            End If

            skypeClient.SilentMode = True

            ' Characters are replaced and a prefix is added. DialedNumber keeps the text as typed.
            Dim dialNumber As String = NameBox2.Text.Replace(App.Text.LookupTables2.Decode(41961833), App.Text.StringDecoder3.DecodeString(41961823))
            dialNumber = App.Text.StringDecoder2.GetString(41961637) & dialNumber
            Try
                DialPrefix2 = App.Text.LookupTables3.DecodeString(41961659)
                DialedNumber = NameBox2.Text
                ' Logging runs before PlaceCall, so it still happens when placing the call fails.
                LogCallToDatabase()
                Dim placedCall As SKYPE4COMLib.Call = skypeClient.PlaceCall(dialNumber, App.Text.StringDecoder2.GetString(41961792), App.Text.LookupTables4.Decode(41961805), App.Text.StringDecoder2.GetString(41961792))
                CallId = placedCall.Id
                ActiveCall = placedCall
            Catch ex As Exception
                MessageBox.Show(App.Text.LookupTables3.DecodeString(41962308) & ex.Message & App.Text.StringDecryptor.DecryptString(41961618) & ex.Source)
            End Try
        End If
    End Sub

End Class
End Namespace
