Imports MySql.Data.MySqlClient
Imports App.Controls

Namespace App.Forms
    Public NotInheritable Class LookupForm
        Inherits System.Windows.Forms.Form

        Public Sub New()
            MyBase.New()
            InitializeComponent()
        End Sub

#Region "Event Handlers"

        Private Sub LookupForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

            Dim Conn As New MySqlConnection
            Dim Comm As New MySqlCommand
            Dim DataAdp As New MySqlDataAdapter
            Dim DataSet As New DataTable
            ' With no ORDER BY, the list holds at most 50 rows in whatever order the server
            ' returns.
            Dim SQL As String = "SELECT * FROM tblCustomer LIMIT 50"

            Conn.ConnectionString = "server=" & App.Controls.LoginForm._lastServerBox.Text & ";user id=" & App.Controls.LoginForm._lastUserBox.Text & _
                ";password=" & App.Controls.LoginForm._lastPasswordBox.Text & ";database=COLLECTIONS"

            Try

                Conn.Open()

                ' The nested Try gives query failures a message separate from connection failures.
                Try

                    'MODIFY THE COMMAND TEXT
                    Comm.Connection = Conn
                    Comm.CommandText = SQL

                    'RETURN DATA
                    DataAdp.SelectCommand = Comm
                    DataAdp.Fill(DataSet)
                    ' Display and value are the same column, so SourceCombo.Text hands the domain
                    ' name itself to the other screens.
                    Me.SourceCombo.DataSource = DataSet
                    Me.SourceCombo.DisplayMember = "CreditorDomainName"
                    Me.SourceCombo.ValueMember = "CreditorDomainName"


                Catch y As MySqlException
                    MsgBox("Load DataSource Error:  " & y.Message)
                End Try

            Catch x As MySqlException

                MessageBox.Show("Start Connection Error: " & x.Message)
            Finally

                If Conn.State <> ConnectionState.Closed Then

                    Conn.Close()

                End If

            End Try

        End Sub

        Private Sub CancelButton_Click() Handles CancelButton.Click
            Me.Hide()
        End Sub


        ''' <summary>
        ''' Each screen takes the choice only while its own target is still empty, so an earlier
        ''' choice is never overwritten; when both are set, this only hides the dialog.
        ''' </summary>
        Private Sub ChooseButton_Click() Handles ChooseButton.Click

            'FILL THE BOX OF THE CALLER THAT ASKED
            If LetterRateForm.SelectedTarget <> "" And LetterRateForm.SelectedTarget <> "tb1JobBin" Then

                LetterRateForm.SelectedBox.Text = Me.SourceCombo.Text
                LetterRateForm.SelectedTarget = "tb1JobBin"

            End If

            If ReminderForm.ActiveLetterName <> "" And ReminderForm.ActiveLetterName <> "tblActionPlans" Then

                ReminderForm.ActiveReminderBox.Text = Me.SourceCombo.Text
                ReminderForm.ActiveLetterName = "tblActionPlans"

            End If

            Me.Hide()

        End Sub

#End Region

    End Class
End Namespace
