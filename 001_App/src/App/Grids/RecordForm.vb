Namespace App.Grids
    ''' <summary>
    ''' Written from its callers (PatientIntakeForm opens it with New, ShowInTaskbar and ShowDialog
    ''' once a statement run ends or is skipped): a plain closing window with one OK button.
    ''' </summary>
    Public Class RecordForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents OkButton As System.Windows.Forms.Button

        Public Sub New()
            Me.OkButton = New System.Windows.Forms.Button
            Me.OkButton.Location = New System.Drawing.Point(100, 40)
            Me.OkButton.Name = "OkButton"
            Me.OkButton.Text = "OK"
            Me.ClientSize = New System.Drawing.Size(280, 100)
            Me.Controls.Add(Me.OkButton)
            Me.Name = "RecordForm"
            Me.Text = Application.ProductName
        End Sub

        Private Sub OkButton_Click() Handles OkButton.Click
            Me.Close()
        End Sub
    End Class
End Namespace
