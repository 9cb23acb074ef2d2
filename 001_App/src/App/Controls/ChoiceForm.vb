' Lets the user pick one of five report kinds by radio button, stores the choice in shared fields
' and shows it on the export form's label, then hides itself and clicks the export form's shared
' button. Cancelling only hides the form.
Imports App.Export

Namespace App.Controls
Public NotInheritable Class ChoiceForm

    ''' <summary>
    ''' Shared so other forms can read the last confirmed choice; it stays Nothing until one is
    ''' made.
    ''' </summary>
    Public Shared SelectedTitle As String
    Public Shared SelectedDescription As String

    Private Sub SecondImageButton_Click() Handles SecondImageButton.Click
        Me.Hide()
    End Sub

    Private Sub MainReportsForFiles(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub FirstImageButton_Click() Handles FirstImageButton.Click

        If FirstRadio.Checked = True Then
            SelectedTitle = "Details"
            SelectedDescription = "Details"
            ExportForm.SharedLabel.Visible = True
            ExportForm.SharedLabel.Text = "Details"

        End If

        If SecondRadio.Checked = True Then
            SelectedTitle = "Summery"
            SelectedDescription = "Summery"
            ExportForm.SharedLabel.Visible = True
            ExportForm.SharedLabel.Text = "Summery"
        End If

        If ThirdRadio.Checked = True Then
            SelectedTitle = "Expanded"
            SelectedDescription = "Expanded"
            ExportForm.SharedLabel.Visible = True
            ExportForm.SharedLabel.Text = "Expanded"
        End If

        If FourthRadio.Checked = True Then
            SelectedTitle = "Energy"
            SelectedDescription = "Energy"
            ExportForm.SharedLabel.Visible = True
            ExportForm.SharedLabel.Text = "Energy"
        End If

        ' Unlike the other four choices, this one hides the export form's label.
        If FifthRadio.Checked = True Then
            SelectedTitle = "Premium End"
            SelectedDescription = "Premium End"
            ExportForm.SharedLabel.Visible = False
            ExportForm.SharedLabel.Text = "Premim End"
        End If

        ' Runs even when no radio is checked, so the export starts with the previous selection.
        Me.Hide()
        ExportForm.SharedButton.PerformClick()
    End Sub
End Class
End Namespace
