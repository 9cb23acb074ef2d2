Namespace AboutBox
Partial Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Declared WithEvents, so handlers in this class with a Handles clause on a field follow
    ''' whichever control the field holds; reassigning it moves them.
    ''' </summary>
    Friend WithEvents SortAscendingButton As System.Windows.Forms.RadioButton
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ShowHiddenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdFilterBox As System.Windows.Forms.ComboBox
    Friend WithEvents GroupComboBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A RadioButton clears its siblings in the same parent on its own, so exclusivity with
    ''' SortAscendingButton depends on placement.
    ''' </summary>
    Friend WithEvents SummaryOptionButton As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' This field hides the form's own CancelButton property, so inside this class the name means
    ''' this button.
    ''' </summary>
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SortComboBox As System.Windows.Forms.ComboBox
    Friend WithEvents PreviewPicture As System.Windows.Forms.PictureBox
    Friend WithEvents SecondFilterBox As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Friend access lets any code in this assembly reach these controls.
    ''' </summary>
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
End Namespace
