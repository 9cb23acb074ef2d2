Imports MySql.Data.MySqlClient
Imports System.IO
Imports App.Text

Namespace App.Forms
''' <summary>
''' Password gate that stands between a request and the form it guards. Callers set shared fields
''' such as Dialer.MainForm.ActiveFormName before showing it. A correct password opens the form that
''' field names, and cancelling resets those shared fields.
''' </summary>
Friend NotInheritable Class LoginForm

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Cancel path. The same decoded value is written into all four shared selection fields, so a
    ''' later comparison of ActiveFormName or ActiveReportName no longer matches the request that
    ''' opened the gate.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        AboutBox.LookupForm._sharedText = StringDecryptor.DecryptString(41961799)
        Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961799)
        App.Records.ClaimStatusForm.SelectedReport = StringDecryptor.DecryptString(41961799)
        App.Accounts.AccountForm.ActiveReportName = StringDecryptor.DecryptString(41961799)
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        Dim countt As Integer
        Dim SQLConCheck As New MySqlConnection
        Dim CmdStoreDir As New MySqlCommand
        Dim Dacount As New MySqlDataAdapter
        ' The password comes from TextBox1, which the user types in or Button1_Click fills from
        ' the first line of a chosen file.
        Dim extractedpassword As String = TextBox1.Text
        Dim encoding() As Byte = {1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13, 14, 15, 16, 17, 18, 19, 20, 21, 22, 23, 24} 'the program's 24-byte 3DES key
        Dim decoding(7) As Byte : decoding(0) = 8 : decoding(1) = 7 : decoding(2) = 6 : decoding(3) = 5 : decoding(4) = 4 : decoding(5) = 3 : decoding(6) = 2 : decoding(7) = 1
        ' The 24-byte array and the 8-byte array are passed to StringCipher as its two constructor
        ' arguments.
        Dim encoder As New App.Accounts.StringCipher(encoding, decoding)
        ' The typed text is encrypted first, so the query is built around the encrypted string
        ' rather than the plain text the user entered.
        extractedpassword = encoder.Encrypt(extractedpassword)

        Dim SecondPasswordinquir As String = StringTable.Decode(41961833)
        Dim Passwordinquir As String = StringDecoder3.DecodeString(41961521) 'Inquiry Statement for checking password
        ' The query is decoded prefix, then the escaped encrypted password, then decoded suffix.
        ' EscapeString keeps quote characters in the cipher text from ending the SQL literal
        ' early.
        Passwordinquir = Passwordinquir & MySqlHelper.EscapeString(extractedpassword) & SecondPasswordinquir

        ' Server, user name and password for the database come from the saved-connection text
        ' boxes on Dialer.LoginForm, joined between decoded fragments of the connection string.
        SQLConCheck.ConnectionString =
   StringDecoder3.DecodeString(41961792) & Dialer.LoginForm.SavedServerBox.Text &
   LookupTables2.Decode(41961793) & Dialer.LoginForm.SavedUsernameBox.Text &
   LookupTables2.Decode(41961794) & Dialer.LoginForm.SavedPasswordBox.Text &
   LookupTables2.Decode(41961795)

        ' The outer Try reports failures to open the connection and the inner Try reports failures
        ' of the query itself. Either way countt keeps its default 0, so an error always falls
        ' through to the wrong-password branch below.
        Try
            SQLConCheck.Open()
            Try
                CmdStoreDir.Connection = SQLConCheck
                CmdStoreDir.CommandText = Passwordinquir
                Dacount.SelectCommand = CmdStoreDir
                ' ExecuteScalar returns the first column of the first row. If there are no rows it
                ' returns Nothing, which CInt turns into 0. For example, a result of 1 becomes
                ' countt = 1 and unlocks the gate.
                countt = CInt(CmdStoreDir.ExecuteScalar())

            Catch Ex As MySqlException
                MsgBox(LookupTables.Decode(41961826) & Ex.Message)
            End Try
        Catch myerror As MySqlException
            MessageBox.Show(StringDecoder2.GetString(41961839) & myerror.Message)
        Finally
            ' The Finally block runs after success and after either caught error, so the
            ' connection is released before any follow-up form opens modally.
            If SQLConCheck.State <> ConnectionState.Closed Then
                SQLConCheck.Close()
            End If
        End Try

        ' Success path. The gate hides itself and enables any buttons that AccountForm handed
        ' over. It then compares ActiveFormName with each decoded name in turn.
        If countt > 0 Then
            Me.Hide()
            EnableHandedButtons()

            ' Each test is a separate If rather than ElseIf, so every comparison runs. A matching
            ' form opens with ShowDialog and blocks this handler until it closes. If no name
            ' matches, the gate is simply hidden.
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961515) Then
                Dim frmClaimStatus As New App.Records.ClaimStatusForm
                frmClaimStatus.ShowInTaskbar = False
                frmClaimStatus.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961498) Then
                Dim frmLauncher As New LauncherForm
                frmLauncher.ShowInTaskbar = False
                frmLauncher.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961527) Then
                Dim frmLogin As New App.Login.LoginForm
                frmLogin.ShowInTaskbar = False
                frmLogin.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961499) Then
                Dim frmAbout As New App.Login.AboutForm
                frmAbout.ShowInTaskbar = False
                frmAbout.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961520) Then
                Dim frmEntry As New App.Dialogs.EntryForm
                frmEntry.ShowInTaskbar = False
                frmEntry.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961501) Then
                Dim frmRecordEntry2 As New App.Login.RecordEntryForm2
                frmRecordEntry2.ShowInTaskbar = False
                frmRecordEntry2.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961521) Then
                Dim frmRecord As New App.Dialogs.RecordForm
                frmRecord.ShowInTaskbar = False
                frmRecord.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961508) Then
                Dim frmRegistration As New AttorneyDialer.RegistrationForm
                frmRegistration.ShowInTaskbar = False
                frmRegistration.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961522) Then
                Dim frmStockEntry As New AboutBox.StockEntryForm
                frmStockEntry.ShowInTaskbar = False
                frmStockEntry.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961509) Then
                Dim frmRecordEntryDialog As New App.Dialogs.RecordEntryDialog
                frmRecordEntryDialog.ShowInTaskbar = False
                frmRecordEntryDialog.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961523) Then
                Dim frmRecordEntry As New AboutBox.RecordEntryForm
                frmRecordEntry.ShowInTaskbar = False
                frmRecordEntry.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961882) Then
                Dim frmDialogLogin As New App.Dialogs.LoginForm
                frmDialogLogin.ShowInTaskbar = False
                frmDialogLogin.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961532) Then
                Dim frmLoginRecordEntry As New App.Login.RecordEntryForm
                frmLoginRecordEntry.ShowInTaskbar = False
                frmLoginRecordEntry.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961510) Then
                Dim frmEntry3 As New App.Dialogs.EntryForm3
                frmEntry3.ShowInTaskbar = False
                frmEntry3.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961911) Then
                Dim frmAboutRecord As New AboutBox.RecordForm
                frmAboutRecord.ShowInTaskbar = False
                frmAboutRecord.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961888) Then
                Dim frmDialogRecordEntry As New App.Dialogs.RecordEntryForm
                frmDialogRecordEntry.ShowInTaskbar = False
                frmDialogRecordEntry.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961533) Then
                Dim frmAttendance As New App.Login.AttendanceForm
                frmAttendance.ShowInTaskbar = False
                frmAttendance.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961511) Then
                Dim frmEntryDialog As New App.Placeholder.EntryDialog
                frmEntryDialog.ShowInTaskbar = False
                frmEntryDialog.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961534) Then
                Dim frmAmountEntry As New App.Dialogs.AmountEntryForm
                frmAmountEntry.ShowInTaskbar = False
                frmAmountEntry.ShowDialog()
            End If
            ' This branch and the one below open ScheduleDialog for two different decoded names,
            ' so either request value leads to the same dialog.
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961504) Then
                Dim frmScheduleDialog As New App.Dialogs.ScheduleDialog
                frmScheduleDialog.ShowInTaskbar = False
                frmScheduleDialog.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961535) Then
                Dim frmEntry2 As New App.Dialogs.EntryForm2
                frmEntry2.ShowInTaskbar = False
                frmEntry2.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961505) Then
                Dim frmLedger As New App.Login.LedgerForm
                frmLedger.ShowInTaskbar = False
                frmLedger.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringTable.Decode(41961528) Then
                Dim frmPayment As New App.Accounts.PaymentForm
                frmPayment.ShowInTaskbar = False
                frmPayment.ShowDialog()
            End If
            If Dialer.MainForm.ActiveFormName = StringDecryptor.DecryptString(41961506) Then
                Dim frmSchedule As New App.Dialogs.ScheduleDialog
                frmSchedule.ShowInTaskbar = False
                frmSchedule.ShowDialog()
            End If
        Else
            ' Failure path. A decoded message is shown, and the box is cleared and focused so the
            ' user can retry without closing the gate.
            Label2.Text = LookupTables.Decode(41961511)
            TextBox1.Clear()
            TextBox1.Focus()
        End If

    End Sub

    ''' <summary>
    ''' AccountForm's ReportButton hands its Details and Add buttons to the gate before it opens it;
    ''' the password's success enables them. A cancel clears ActiveReportName, so they stay off.
    ''' </summary>
    Private Sub EnableHandedButtons()
        ' The buttons are enabled only when ActiveReportName equals this decoded value. Otherwise
        ' they are left as they were, so a request from any other form does not touch
        ' AccountForm's buttons.
        If App.Accounts.AccountForm.ActiveReportName = StringDecoder3.DecodeString(41962471) Then
            App.Accounts.AccountForm.SharedDetailsButton.Enabled = True
            App.Accounts.AccountForm.SharedAddButton.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Fills the password box from a text file instead of the keyboard. Nothing is submitted here;
    ''' the user still has to press ImageButton1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The dialog result is not checked. Whether to read a file depends only on FileName in the
        ' test below.
        OpenFileDialog1.ShowDialog()

        Dim value As String


        '------------------------------------READ
        If OpenFileDialog1.FileName.Trim <> StringDecryptor.DecryptString(41961799) Then

            Dim scrrec As String = OpenFileDialog1.FileName
            ' The array has five slots, but the loop stops once datanum passes 1. Only two
            ' ReadLine calls happen, filling slots 0 and 1.
            Dim datacount As String() = New String(4) {}
            Dim reader As New StreamReader(scrrec)
            Dim datanum As Integer = 0
            ' Trace: for a file with lines "abc" and "def", datanum goes 0 then 1, the loop ends
            ' at 2, and TextBox1 receives "abc". For a one-line file, the second ReadLine just
            ' stores Nothing in slot 1.
            Do

                datacount(datanum) = reader.ReadLine
                datanum = (datanum + 1)
            Loop Until datanum > 1
            ' Only the first line is used as the password. The second line read is never used.
            value = datacount(0)
            reader.Close()
            TextBox1.Text = value

        End If


        '***********END READ
    End Sub
End Class
End Namespace
