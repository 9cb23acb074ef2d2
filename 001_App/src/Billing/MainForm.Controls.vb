Namespace Billing
Partial Public NotInheritable Class MainForm

    Inherits System.Windows.Forms.Form

    Friend WithEvents StartDatePicker As DateTimePicker
    Friend WithEvents StatusLabel2 As Label
    Friend WithEvents EndDatePicker As DateTimePicker
    Friend WithEvents SubmitButton As Button
    Friend WithEvents ResultsGrid As DataGrid
    Friend WithEvents ResetButton As Button
    Friend WithEvents NameTextBox As TextBox
    Friend WithEvents NameLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents HeaderLabel As Label
    Friend WithEvents FooterLabel As Label
    Friend WithEvents CountLabel As Label
    Friend WithEvents DescriptionLabel As Label
    Friend WithEvents DateLabel As Label
    Friend WithEvents TotalLabel2 As Label
    Friend WithEvents SummaryLabel As Label
    Friend WithEvents HistoryGrid As DataGrid
    Friend WithEvents ValueLabel As Label
    Friend WithEvents UnitLabel As Label
    Friend WithEvents SearchTextBox As TextBox
    Friend WithEvents CodeTextBox As TextBox
    Friend WithEvents AmountTextBox As TextBox
    Friend WithEvents NotesTextBox As TextBox
    Friend WithEvents EmailTextBox As TextBox
    Friend WithEvents PhoneTextBox As TextBox
    Friend WithEvents SaveButton As Button
    ''' <summary>
    ''' Hides the inherited Form.HelpButton Boolean; reach that property through MyBase.
    ''' </summary>
    Friend WithEvents HelpButton As Button
    ''' <summary>
    ''' This field hides the inherited Form.CancelButton property, so in this class the name means
    ''' this Button; the form's Esc-key button is set through MyBase.CancelButton.
    ''' </summary>
    Friend WithEvents CancelButton As Button
    Friend WithEvents PrintButton As Button
    Friend WithEvents SubjectTextBox As TextBox
End Class
End Namespace
