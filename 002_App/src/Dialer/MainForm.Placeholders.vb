Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' The account key that the section handlers copy from ZipTextBox into StatusText right before
        ''' they open a dialog (MainForm.RecordActions.vb:474, MainForm.AccountForms.vb:54); the dialogs read it under this
        ''' name.
        ''' </summary>
        Public Shared ReadOnly Property CurrentUserId As String
            Get
                Return StatusText
            End Get
        End Property

        ' Called by RefreshStatsPanel (MainForm.QueueCounts.vb:129, 199-201) and StopAndApplyScheduleRules
        ' (MainForm.AccountForms.vb:221); no file holds their bodies or says what they did.
        Private Sub LoadTables()
        End Sub

        Private Sub DepositLogic()
        End Sub

        Private Sub DepositScheduling()
        End Sub

        Private Sub DisplayPublicRecords()
        End Sub

        Private Sub ApplyScheduleRules()
        End Sub

    End Class
End Namespace
