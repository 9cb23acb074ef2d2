' Declares the labels, date picker, group boxes, radio buttons, text boxes and buttons of the main
' form as Friend WithEvents fields. Because the class is Partial, these fields merge with the
' form's other declarations into one type. WithEvents lets the class's methods bind to each
' control's events with Handles clauses, and assigning a new control to a field moves those
' bindings to it.
Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Friend scope makes each field reachable from any code in the same assembly, not only from
    ''' this form.
    ''' </summary>
    Friend WithEvents HeaderLabel2 As System.Windows.Forms.Label
    Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel2 As System.Windows.Forms.Label
    Friend WithEvents NoteLabel2 As System.Windows.Forms.Label
    Friend WithEvents StartDatePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' WinForms treats radio buttons that share one parent container as a single exclusive choice,
    ''' so the group box each option radio is added to decides which options switch one another off.
    ''' </summary>
    Friend WithEvents SettingsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel2 As System.Windows.Forms.Label
    Friend WithEvents SaveButton2 As System.Windows.Forms.Button
    Friend WithEvents ErrorLabel2 As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup2 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Checking one of these radios clears the others only when they share a parent.
    ''' </summary>
    Friend WithEvents OptionAllRadio As System.Windows.Forms.RadioButton
    Friend WithEvents SearchTextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OptionPagesRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionSelectedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionNoneRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionDefaultRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FilterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    Friend WithEvents UnitLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents DescriptionLabel As System.Windows.Forms.Label
    Friend WithEvents SortGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionFixedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionCustomRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionLatestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionOldestRadio As System.Windows.Forms.RadioButton
    Friend WithEvents OptionMixedRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DisplayGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents PriceLabel As System.Windows.Forms.Label
    Friend WithEvents ActionButton As System.Windows.Forms.Button

End Class
End Namespace
