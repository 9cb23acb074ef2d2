Imports MySql.Data.MySqlClient
Imports App.Text

Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits Form

    Private Sub OpenLeadsEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button21.Click
        CommandText = WatchedBox16.Text

        OutputBox = TextBox02
        DialPrefix = "Leads"
        StatusText = ZipTextBox.Text
        ActiveFormName = "LID"
        StatusLabel = RecordLabel
        ContextBox = SearchInput




        If WatchedBox16.Text.Trim = "Natural" Or WatchedBox16.Text.Trim = "Purchases" Or WatchedBox16.Text.Trim = "Consignment" Then
            Dim passwordDialog As New App.Forms.LoginForm
            passwordDialog.ShowInTaskbar = False
            passwordDialog.ShowDialog()
            Exit Sub
        End If

        If WatchedBox16.Text.Trim = "Repairs Online" Or WatchedBox16.Text.Trim = "Repairs Walk In" Or WatchedBox16.Text.Trim = "Quote Form" Then
            Dim loginDialog As New App.Forms.LoginForm
            loginDialog.ShowInTaskbar = False
            loginDialog.ShowDialog()
            Exit Sub
        End If

        Dim paymentDialog As New App.Accounts.PaymentForm
        paymentDialog.ShowInTaskbar = False
        paymentDialog.ShowDialog()

    End Sub
    Private Sub OpenCustomersEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
        CommandText = WatchedBox15.Text
        OutputBox = TextBox01
        DialPrefix = "Customers"
        StatusText = ZipTextBox.Text
        ActiveFormName = "CID"
        StatusLabel = RecordLabel2
        ContextBox = SearchInput


        If WatchedBox15.Text.Trim = "Natural" Or WatchedBox15.Text.Trim = "Purchases" Or WatchedBox15.Text.Trim = "Consignment" Then
            Dim passwordDialog As New App.Forms.LoginForm
            passwordDialog.ShowInTaskbar = False
            passwordDialog.ShowDialog()
            Exit Sub

        End If

        If WatchedBox15.Text.Trim = "Repairs Online" Or WatchedBox15.Text.Trim = "Repairs Walk In" Or WatchedBox15.Text.Trim = "Quote Form" Then
            Dim loginDialog As New App.Forms.LoginForm
            loginDialog.ShowInTaskbar = False
            loginDialog.ShowDialog()
            Exit Sub
        End If

        Dim paymentDialog As New App.Accounts.PaymentForm
        paymentDialog.ShowInTaskbar = False
        paymentDialog.ShowDialog()
    End Sub
    Private Sub OpenAccountStatusEntry(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button23.Click
        CommandText = WatchedBox14.Text
        OutputBox = TextBox03
        DialPrefix = "AccountStatus"
        StatusText = ZipTextBox.Text
        ActiveFormName = "SID"
        StatusLabel = RecordLabel3
        ContextBox = SearchInput

        If WatchedBox14.Text.Trim = "Natural" Or WatchedBox14.Text.Trim = "Purchases" Or WatchedBox14.Text.Trim = "Consignment" Then

            Dim passwordDialog As New App.Forms.LoginForm
            passwordDialog.ShowInTaskbar = False
            passwordDialog.ShowDialog()
            Exit Sub

        End If

        If WatchedBox14.Text.Trim = "Repairs Online" Or WatchedBox14.Text.Trim = "Repairs Walk In" Or WatchedBox14.Text.Trim = "Quote Form" Then
            Dim loginDialog As New App.Forms.LoginForm
            loginDialog.ShowInTaskbar = False
            loginDialog.ShowDialog()
            Exit Sub
        End If


        Dim paymentDialog As New App.Accounts.PaymentForm
        paymentDialog.ShowInTaskbar = False
        paymentDialog.ShowDialog()



    End Sub
    Private Sub OnDaysRemainingCheck(ByVal sender As Object, ByVal e As System.EventArgs) Handles SeventeenthWatchedBox.TextChanged
        Dim currentDate As DateTime = DateTime.Now()
        Dim currentDateText As String = currentDate.ToShortDateString()

        Dim endDateText As String = SeventeenthWatchedBox.Text

        Try
            Dim difference As String = DateDiff("d", currentDateText, endDateText)

            Dim daysLeft As String = difference * -1
            If daysLeft >= 1 Then
                WatchedLabel.Visible = True
            Else
                WatchedLabel.Visible = False
            End If

        Catch ex As Exception
        End Try

    End Sub
    Private Sub SelectDefaultTab() Handles Button37.Click

        MainTabs.SelectedTab = DetailsTab
    End Sub
    Private Sub OnModeSelect(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button24.Click

        CodeBox = TextSlot01
        StatusText = ZipTextBox.Text
        DateBox = SourceBox
        CompanyBox = TextSlot04
        CompanyBox2 = ValueBox
        EmailBox = TextSlot09
        AddressBox = PasswordBox
        FaxBox = PhoneBox2
        ContextBox = SearchInput



        If ErrorInput.Text = StringDecryptor2.GetString(41961717) Then
            ActiveFormName = "sub_new"
            Dim newDialog As New App.Forms.LoginForm
            newDialog.ShowInTaskbar = False
            newDialog.ShowDialog()

        ElseIf ErrorInput.Text = StringDecoder3.DecodeString(41961638) Then

            ActiveFormName = "ord_det"
            Dim orderDialog As New App.Forms.LoginForm
            orderDialog.ShowInTaskbar = False
            orderDialog.ShowDialog()
            Exit Sub
        ElseIf ErrorInput.Text = LookupTables.Decode(41961713) Then

            ActiveFormName = "Add_NewCustomer"
            Dim customerDialog As New App.Forms.LoginForm
            customerDialog.ShowInTaskbar = False
            customerDialog.ShowDialog()
            Exit Sub

        ElseIf ErrorInput.Text = StringDecryptor.DecryptString(41961628) Then
            ActiveFormName = "Part_on_hand"
            Dim partDialog As New App.Forms.LoginForm
            partDialog.ShowInTaskbar = False
            partDialog.ShowDialog()
            Exit Sub
        Else
            Dim aboutDialog As New App.Login.AboutForm
            aboutDialog.ShowInTaskbar = False
            aboutDialog.ShowDialog()
        End If

    End Sub

    Private Sub OnSaveClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveButton.Click

        StatusText = ZipTextBox.Text

        ServerBox = OrderBox
        ExtensionBox = NineteenthWatchedBox
        ContextBox = SearchInput

        Dim registration As New CodeEntry2.RegistrationForm
        registration.ShowInTaskbar = False
        registration.ShowDialog()
    End Sub
    Private Sub SetSilentMode(ByVal silent As Boolean)
        If Not silent Then
            SkypeApi.SilentMode = True
        End If

    End Sub
    Private Sub HangUpAllCalls() Handles HangupButton.Click
        Dim skypeApp As New SKYPE4COMLib.Skype
        If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        If Not (skypeApp.Client.IsRunning) Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        If ActiveCall Is Nothing Then
            Exit Sub
        End If

        If skypeApp.ActiveCalls.Count > 0 Then
            For index As Integer = 1 To skypeApp.ActiveCalls.Count
                skypeApp.ActiveCalls.Item(index).Finish()
            Next
        End If

    End Sub
    Private Sub CheckSkypeAttached() Handles SkypeButton2.Click

        Dim skypeApp As New SKYPE4COMLib.Skype
        If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        If Not (skypeApp.Client.IsRunning) Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        If (skypeApp.ActiveCalls.Count > 0) Then
            Dim launcher As New AttorneyDialer.CallPromptForm
            launcher.ShowInTaskbar = False
            launcher.ShowDialog()
        End If

    End Sub

    Private Sub ControlActiveCall() Handles SkypeButton3.Click
        Dim skypeApp As New SKYPE4COMLib.Skype
        If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show(StringDecoder2.GetString(41962309))
            Exit Sub
        End If

        If Not (skypeApp.Client.IsRunning) Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        If ActiveCall Is Nothing Then
            Exit Sub
        End If


        If ActiveCall.Status = SKYPE4COMLib.TCallStatus.clsInProgress Then
            ActiveCall.Hold()
        End If

        If ActiveCall.Status = SKYPE4COMLib.TCallStatus.clsLocalHold Then
            ActiveCall.Resume()
        End If
    End Sub
    Private Sub ShowSkypeStatus() Handles SkypeButton4.Click
        Dim skypeApp As New SKYPE4COMLib.Skype
        If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If
        If skypeApp.Client.IsRunning = False Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If
        If ActiveCall Is Nothing Then
            Exit Sub
        End If
        If skypeApp.ActiveCalls.Count > 0 Then
            Dim transfer As New AttorneyDialer.TransferForm
            transfer.ShowInTaskbar = False
            transfer.ShowDialog()
        End If


    End Sub

    Private Sub OnStopTimer(ByVal sender As Object, ByVal e As System.EventArgs) Handles CallTimer.Tick
        CallTimer.Stop()
        CurrentMode = "sub_mw"
    End Sub

    Private Sub OnTimerTick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ScrollTimer.Tick
        ActiveIndex = ActiveIndex + 1
        If ActiveIndex = 10 Then
            Hide()
            Dim countdown As New App.Records.CountdownForm
            countdown.ShowInTaskbar = False
            countdown.ShowDialog()
        End If
    End Sub



    Private Sub OnPlaceCall(ByVal sender As Object, ByVal e As System.EventArgs) Handles SkypeCallButton.Click
        If NumberBox.Text.Trim = "No Record found. Please search again" Then
            MessageBox.Show("No record to display", "MySQL", MessageBoxButtons.OK, MessageBoxIcon.Stop)
            Exit Sub
        End If


        If Mode = "RRR" And Dialogs.MainForm.StatusMessage = "Repairs Walk In" Then
            Dim number As String
            Dim appName As String
            Dim calledParty As String
            Dim comment As String
            number = NumberBox.Text
            number = NumberBox.Text
            appName = LookupTables.Decode(41961717)
            calledParty = LookupTables4.Decode(41961805)
            comment = LookupTables2.Decode(41961798)
            TapiRequestMakeCall(number, appName, calledParty, comment)
            Exit Sub
        End If


        If Mode = "CasesWaiting" Then

            Dim prefix As String = StringDecoder2.GetString(41962310)
            Dim number As String
            Dim appName As String
            Dim calledParty As String
            Dim comment As String
            number = NumberBox.Text
            number = prefix + NumberBox.Text
            appName = StringDecoder.GetString(41961634)
            calledParty = StringDecoder2.GetString(41961792)
            comment = StringDecoder3.DecodeString(41961823)
            TapiRequestMakeCall(number, appName, calledParty, comment)
            Exit Sub

        End If

        Dim skypeApp As New SKYPE4COMLib.Skype
        If skypeApp.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable Then
            MessageBox.Show(LookupTables.Decode(41961631))
            Exit Sub
        End If

        If Not (skypeApp.Client.IsRunning) Then
            MessageBox.Show("Skype not running")
            Exit Sub
        End If

        skypeApp.SilentMode = True
        Dim target As String = NumberBox.Text.Replace(LookupTables.Decode(41961939), StringDecoder.GetString(41961796))
        target = LookupTables3.DecodeString(41962331) + target
        Try
            DialPrefix2 = StringDecoder3.DecodeString(41962317)
            DialedNumber = NumberBox.Text
            LogCallToDatabase()
            Dim placedCall As SKYPE4COMLib.Call = skypeApp.PlaceCall(target, LookupTables3.DecodeString(41961797), StringDecryptor2.GetString(41961846), LookupTables3.DecodeString(41961797))
            CallId = placedCall.Id
            ActiveCall = placedCall
        Catch ex As Exception
            MessageBox.Show(StringDecoder3.DecodeString(41962318) + ex.Message + StringDecoder2.GetString(41962311) + ex.Source)
        End Try


    End Sub

    Private Sub LogCallToDatabase()
        Dim connection As New MySqlConnection
        Dim command As New MySqlCommand
        Dim adapter As New MySqlDataAdapter
        Dim callTime As String = DateTime.Now.ToShortTimeString()
        Dim callDate As String = DateTime.Now.ToShortDateString()
        Dim separator As String = LookupTables2.Decode(41961835)
        connection.ConnectionString = StringTable.Decode(41961814) & LoginForm.SavedServerBox.Text & StringDecryptor.DecryptString(41961807) & LoginForm.SavedUsernameBox.Text & StringDecryptor.DecryptString(41961800) & LoginForm.SavedPasswordBox.Text & StringDecryptor.DecryptString(41961801)
        command.Connection = connection
        Dim description As String = StringDecoder3.DecodeString(41962319) & DialPrefix2 & StringDecoder3.DecodeString(41962312) & DialedNumber
        Try
            connection.Open()
            command.CommandText = StringDecoder.GetString(41961750)
            command.Prepare()
            command.Parameters.Add(LookupTables3.DecodeString(41961771), ZipTextBox.Text)
            command.Parameters.Add(StringDecoder.GetString(41961805), LoginForm.SavedUsernameBox.Text)
            command.Parameters.Add(StringDecryptor2.GetString(41961803), DateTime.Now.ToShortTimeString())
            command.Parameters.Add(StringDecryptor2.GetString(41961812), callDate & separator & callTime)
            command.Parameters.Add(LookupTables.Decode(41961804), callDate.ToString())
            command.Parameters.Add(StringTable.Decode(41961813), description)
            command.ExecuteNonQuery()
        Catch ex As MySqlException
            MsgBox(StringDecryptor2.GetString(41961801) & ex.Message)
        Finally
            If connection.State <> ConnectionState.Closed Then
                connection.Close()
            End If
        End Try
    End Sub

    Private Sub OnOpenHelp(ByVal sender As Object, ByVal e As System.EventArgs) Handles HelpButton.Click
        If LinkBox.Text = LookupTables.Decode(41961839) Then
            MessageBox.Show(LookupTables3.DecodeString(41962340), StringDecryptor2.GetString(41961979), MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        Dim target As String
        Dim entry As String
        Dim separator As String
        Dim note As String
        target = LookupTables3.DecodeString(41961797)
        entry = LinkBox.Text
        separator = StringDecoder.GetString(41961796)
        note = StringDecoder3.DecodeString(41961823)
        target = LookupTables3.DecodeString(41962341) + entry
        Process.Start(target)
    End Sub


    Private Sub OpenSearchForm() Handles Button31.Click
        CodeBox = TextSlot01
        StatusText = ZipTextBox.Text
        ContextBox = SearchInput
        Dim clockIn As New AboutBox.ClockInForm


        clockIn.ShowInTaskbar = False
        clockIn.ShowDialog()
    End Sub
    Private Sub OpenReportForm() Handles Button32.Click
        ContextBox = SearchInput
        Dim dateFilter As New AboutBox.DateFilterForm
        dateFilter.ShowInTaskbar = False
        dateFilter.ShowDialog()
    End Sub

    Private Sub OpenAboutForm() Handles Button33.Click
        Dim about As New AboutBox.AboutDialog
        about.ShowInTaskbar = False
        about.ShowDialog()
    End Sub

    ' The menu entries' handlers. Each first points the shared fields its window reads at
    ' this form's boxes, as the handlers above do.
    Private Sub OpenAddressSearchForm() Handles AddressSearchEntry.Click
        StatusText = ZipTextBox.Text
        SharedWebBrowser = Browser
        Dim addressSearch As New AddressLookup.AddressSearchForm
        addressSearch.ShowInTaskbar = False
        addressSearch.ShowDialog()
    End Sub
    Private Sub OpenAddressOptionsDialog() Handles OptionsEntry.Click
        StatusText = ZipTextBox.Text
        SharedWebBrowser = Browser
        Dim options As New AddressLookup.OptionsDialog
        options.ShowInTaskbar = False
        options.ShowDialog()
    End Sub
    Private Sub OpenDateRangeForm() Handles DateRangeEntry.Click
        Dim dateRange As New AddressLookup.DateRangeForm
        dateRange.ShowInTaskbar = False
        dateRange.ShowDialog()
    End Sub
    Private Sub OpenLookupForm() Handles LookupEntry.Click
        ContextBox = SearchInput
        Dim lookup As New AboutBox.LookupForm
        lookup.ShowInTaskbar = False
        lookup.ShowDialog()
    End Sub
    Private Sub OpenQueryResultsForm() Handles QueryResultsEntry.Click
        SharedTextBox63 = TagInput
        SharedTextBox64 = ImportInput
        Dim queryResults As New AboutBox.QueryResultsForm
        queryResults.ShowInTaskbar = False
        queryResults.ShowDialog()
    End Sub
    Private Sub OpenImportForm() Handles ImportEntry.Click
        StatusText = ZipTextBox.Text
        Dim importForm As New App.Accounts.ImportForm
        importForm.ShowInTaskbar = False
        importForm.ShowDialog()
    End Sub
    Private Sub OpenAccountDetailForm() Handles LedgerEntry.Click
        StatusText = ZipTextBox.Text
        Dim ledger As New App.Forms.AccountDetailForm
        ledger.ShowInTaskbar = False
        ledger.ShowDialog()
    End Sub
    Private Sub OpenSplashForm() Handles SplashEntry.Click
        Dim splash As New App.Login.SplashForm
        splash.ShowInTaskbar = False
        splash.ShowDialog()
    End Sub
    Private Sub OpenTransactionSummaryForm() Handles ConnectionEntry.Click
        Dim summary As New App.Login.TransactionSummaryForm
        summary.ShowInTaskbar = False
        summary.ShowDialog()
    End Sub

End Class
End Namespace
