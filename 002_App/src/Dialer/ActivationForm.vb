' Shows a license activation screen that identifies the machine by a disk volume serial number,
' then looks that serial up in a MySQL database. Work is chained through one-shot timers: loading
' the form starts DataLoadTimer, which reads the serial and starts CheckDelayTimer, which runs the
' queries and, on a positive count, starts RefreshTimer to copy the bound results into labels.
' Each tick handler stops its own timer first, so each step runs once. VolumeSerial is the state
' shared between the serial read and the queries.
Namespace Dialer
Friend NotInheritable Class ActivationForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Set by DriveNumber and read by UpdateTimeStartedToLicenseUsers. It keeps its previous value,
    ''' Nothing at first, if the volume query fails.
    ''' </summary>
    Public Shared VolumeSerial As String
    ''' <summary>
    ''' The ANSI entry point is used, so the String buffers are marshalled as byte buffers that the
    ''' API can fill in.
    ''' </summary>
    Private Declare Ansi Function GetVolumeInformation Lib "kernel32" Alias "GetVolumeInformationA" (ByVal rootPathName As String, ByVal volumeNameBuffer As String, ByVal volumeNameSize As Integer, ByRef volumeSerialNumber As Integer, ByRef maximumComponentLength As Integer, ByRef fileSystemFlags As Integer, ByVal fileSystemNameBuffer As String, ByVal fileSystemNameSize As Integer) As Integer

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' End terminates the whole process, not just this form.
    ''' </summary>
    Private Sub ExitButton_Click() Handles ExitButton.Click
        Me.Hide()
        End
    End Sub

    Private Sub ActivationForm_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        DataLoadTimer.Start()
    End Sub
    Private Sub DriveNumber()
        Dim serialNumber As Integer
        Dim maxComponentLength As Integer
        Dim fileSystemFlags As Integer
        Dim rootPath As String = App.Text.StringDecoder3.DecodeString(41962258)
        ' Space-padded buffers give the API room to write; their lengths are passed as the buffer
        ' sizes.
        Dim volumeName As String = Space(1024)
        Dim fileSystemName As String = Space(1024)
        Dim result As Integer
        result = ActivationForm.GetVolumeInformation(rootPath, volumeName, Len(volumeName), serialNumber, _
        maxComponentLength, fileSystemFlags, fileSystemName, Len(fileSystemName))
        ' A zero return means the call failed. After the message the serial is left unchanged, but
        ' DataLoadTimer_Tick still starts the query step.
        If result = 0 Then
            MessageBox.Show(App.Text.StringTable.Decode(41962351), App.Text.StringDecryptor.DecryptString(41962247), MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        Dim position As Integer
        ' The API writes a null-terminated name into the padded buffer, so only the text before
        ' the first ChrW(0) is kept.
        position = volumeName.IndexOf(ChrW(0))
        volumeName = volumeName.Substring(0, position)

        position = fileSystemName.IndexOf(ChrW(0))
        fileSystemName = fileSystemName.Substring(0, position)
        Dim serialText As String

        ' The serial arrives as a signed Integer, so a value with its top bit set prints as
        ' negative: &H80000001 becomes "-2147483647".
        serialText = serialNumber.ToString

        VolumeSerial = serialText
    End Sub

    Private Sub DataLoadTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles DataLoadTimer.Tick
        DataLoadTimer.Stop()
        DriveNumber()
        CheckDelayTimer.Start()
    End Sub

    Private Sub CheckDelayTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles CheckDelayTimer.Tick
        CheckDelayTimer.Stop()
        UpdateTimeStartedToLicenseUsers()
    End Sub
    Private Sub UpdateTimeStartedToLicenseUsers()
        Dim sqlConnect As New MySql.Data.MySqlClient.MySqlConnection
        Dim sqlCommand As New MySql.Data.MySqlClient.MySqlCommand
        Dim sqlAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
        Dim objddtable As New DataTable
        sqlConnect.ConnectionString = App.Text.StringDecryptor.DecryptString(41962240)
        Dim secondpart As String = App.Text.StringDecryptor.DecryptString(41961788)
        Dim sqlSelectString As String = App.Text.LookupTables2.Decode(41962316)
        Dim sqlDatabindString As String = App.Text.StringDecoder2.GetString(41962247)
        ' Both queries are built as a fixed prefix, then the serial text, then a shared suffix.
        sqlSelectString = sqlSelectString & VolumeSerial & secondpart
        sqlDatabindString = sqlDatabindString & VolumeSerial & secondpart
        Dim Sqlresult As Integer
        Try
            sqlConnect.Open()
            sqlCommand.Connection = sqlConnect
            sqlCommand.CommandText = sqlSelectString
            sqlAdapter.SelectCommand = sqlCommand
            ' The scalar result is converted to Integer and later decides whether the license data
            ' is shown.
            Sqlresult = sqlCommand.ExecuteScalar()
            sqlCommand.Connection = sqlConnect
            sqlCommand.CommandText = sqlDatabindString
            sqlAdapter.SelectCommand = sqlCommand
            sqlAdapter.Fill(objddtable)
        Catch ex As MySql.Data.MySqlClient.MySqlException
            ' Each known MySQL error number selects its own status message. Every other number
            ' falls to the generic message.
            Select Case ex.Number
                Case 0
                    StatusLabel.Text = App.Text.StringTable.Decode(41962344)
                    Me.Cursor = Cursors.Default
                Case 1045
                    StatusLabel.Text = App.Text.StringDecoder2.GetString(41962240)
                Case 2000
                    StatusLabel.Text = App.Text.StringDecoder3.DecodeString(41962259)
                    Me.Cursor = Cursors.Default
                Case 2001
                    StatusLabel.Text = App.Text.LookupTables.Decode(41962334)
                    Me.Cursor = Cursors.Default
                Case 2002
                    StatusLabel.Text = App.Text.StringDecryptor.DecryptString(41962241)
                    Me.Cursor = Cursors.Default
                Case 2003
                    StatusLabel.Text = App.Text.LookupTables4.Decode(41962324)
                    Me.Cursor = Cursors.Default
                Case Else
                    StatusLabel.Text = App.Text.StringDecoder.GetString(41962262)
                    Me.Cursor = Cursors.Default

            End Select
            ' The Finally block still disposes the connection after this early exit.
            Exit Sub
        Finally
            sqlConnect.Dispose()
        End Try

        ' The text boxes bind to columns of the filled table and serve as holders that
        ' RefreshTimer_Tick reads from.
        LicenseNumberBox.DataBindings.Add(New Binding(App.Text.LookupTables.Decode(41961971), objddtable, App.Text.LookupTables2.Decode(41962317)))
        DateActivatedBox.DataBindings.Add(New Binding(App.Text.StringDecryptor2.GetString(41961956), objddtable, App.Text.LookupTables4.Decode(41962325)))
        ' Only a positive count schedules the refresh. Zero or less shows a status message on a
        ' blue background instead.
        If Sqlresult > 0 Then
            RefreshTimer.Start()
        Else
            StatusLabel.Text = App.Text.StringDecoder2.GetString(41962241)
            StatusLabel.BackColor = Color.Blue
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Copies the bound license number and activation date into the visible labels, then hides the
    ''' status label.
    ''' </summary>
    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles RefreshTimer.Tick
        RefreshTimer.Stop()
        InstructionLabel.Text = LicenseNumberBox.Text
        DateLabel.Text = DateActivatedBox.Text
        StatusLabel.Visible = False
    End Sub
End Class
End Namespace
