' Declares, as fields of one part of the partial MainForm4 form, the fourteen text boxes, nineteen
' labels, two date pickers and one timer that the form's code works with.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods in this class attach to these controls' events with a Handles
    ''' clause. Assigning a different control to a field moves those handlers to the new instance,
    ''' and each field is Nothing until something assigns it.
    ''' </summary>
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NinthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    Friend WithEvents TenthLabel As System.Windows.Forms.Label
    Friend WithEvents EleventhLabel As System.Windows.Forms.Label
    Friend WithEvents TwelfthLabel As System.Windows.Forms.Label
    Friend WithEvents ThirteenthLabel As System.Windows.Forms.Label
    Friend WithEvents FourteenthLabel As System.Windows.Forms.Label
    Friend WithEvents FifteenthLabel As System.Windows.Forms.Label
    Friend WithEvents SixteenthLabel As System.Windows.Forms.Label
    Friend WithEvents SeventeenthLabel As System.Windows.Forms.Label
    Friend WithEvents EighteenthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The date pickers are WithEvents too, so their value-change events can be handled the same
    ''' way as the boxes' events.
    ''' </summary>
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    ''' <summary>
    ''' The order of these fields does not set the tab order or layout, so the later boxes and label
    ''' can sit anywhere on the form.
    ''' </summary>
    Friend WithEvents EleventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwelfthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NineteenthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so a Tick handler can update these
    ''' controls directly. It ticks only once Enabled is True or Start is called.
    ''' </summary>
    Friend WithEvents UpdateTimer As System.Windows.Forms.Timer
    Friend WithEvents ThirteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourteenthTextBox As System.Windows.Forms.TextBox

End Class

End Namespace
