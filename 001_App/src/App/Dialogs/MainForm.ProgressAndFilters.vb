' Declares the main form's controls as fields of one part of a partial class: a content panel,
' labels, text boxes, buttons, two progress bars, two timers, radio buttons and combo boxes. Each
' field is WithEvents, so any part of this class can attach handlers to it with Handles clauses.
Namespace App.Dialogs
    Partial Public NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents ContentPanel2 As System.Windows.Forms.Panel
        Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
        Friend WithEvents SubmitButton2 As System.Windows.Forms.Button
        ''' <summary>
        ''' Windows Forms timers raise Tick on the UI thread, so Tick handlers can update these
        ''' labels and progress bars directly.
        ''' </summary>
        Friend WithEvents RefreshTimer2 As System.Windows.Forms.Timer
        Friend WithEvents LoadProgress As System.Windows.Forms.ProgressBar
        Friend WithEvents PollTimer As System.Windows.Forms.Timer
        Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
        Friend WithEvents ErrorLabel As System.Windows.Forms.Label
        Friend WithEvents ExactMatchRadio As System.Windows.Forms.RadioButton
        Friend WithEvents PrefixMatchRadio As System.Windows.Forms.RadioButton
        Friend WithEvents FilterCombo As System.Windows.Forms.ComboBox
        Friend WithEvents ApplyButton As System.Windows.Forms.Button
        Friend WithEvents BackupProgress As System.Windows.Forms.ProgressBar
        ''' <summary>
        ''' Shadows is needed because Form already has a Boolean HelpButton property. Inside
        ''' MainForm the name now means this button, but code that holds the form as a plain Form
        ''' still reaches the Boolean property.
        ''' </summary>
        Friend Shadows WithEvents HelpButton As System.Windows.Forms.Button
        Friend WithEvents ShowAllRadio As System.Windows.Forms.RadioButton
        Friend WithEvents ShowActiveRadio As System.Windows.Forms.RadioButton
        Friend WithEvents HintLabel As System.Windows.Forms.Label
        Friend WithEvents SearchBox As System.Windows.Forms.TextBox
        Friend WithEvents CountLabel As System.Windows.Forms.Label
        Friend WithEvents DateLabel As System.Windows.Forms.Label
        Friend WithEvents FooterLabel As System.Windows.Forms.Label
        Friend WithEvents NotesBox As System.Windows.Forms.TextBox
        Friend WithEvents SortCombo As System.Windows.Forms.ComboBox
        Friend WithEvents DetailRadio As System.Windows.Forms.RadioButton
        Friend WithEvents GroupCombo As System.Windows.Forms.ComboBox
        Friend WithEvents SummaryRadio As System.Windows.Forms.RadioButton
    End Class
End Namespace
