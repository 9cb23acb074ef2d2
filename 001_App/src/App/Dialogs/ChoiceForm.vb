Namespace App.Dialogs
Public NotInheritable Class ChoiceForm

    Public Sub New()
        MyBase.New()

        'Dieser Aufruf ist für den Windows Form-Designer erforderlich.
        InitializeComponent()

    End Sub

#Region "Methods"
    ''' <summary>
    ''' Hides without changing the export path.
    ''' </summary>
    Private Sub ImageButton2_Click() Handles ImageButton2.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Writes the chosen export path to the main form; if no option is checked, the dialog stays
    ''' open.
    ''' </summary>
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        If RadioButton1.Checked = True Then
            MainForm.ExportPathBox.Text = App.Lookup.LookupTables.GetString(393195981)
            Me.Hide()
        ElseIf RadioButton2.Checked = True Then
            MainForm.ExportPathBox.Text = App.Lookup.Lexicon.GetString(393195980)
            Me.Hide()
        End If

    End Sub

#End Region

End Class
End Namespace
