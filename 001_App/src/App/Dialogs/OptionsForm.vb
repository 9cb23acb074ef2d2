' Declares a set of text box and check box fields on a Windows Forms dialog class. Because each is
' Friend WithEvents, any method in this class marked Handles with one of these fields is attached
' to that control's events, and assigning a new control to the field moves those handlers to it.
Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Like every field here, this is Nothing until a control is assigned, so using its members
    ''' before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents labelBox15 As TextBox
    Friend WithEvents labelBox16 As TextBox
    Friend WithEvents labelBox17 As TextBox
    Friend WithEvents labelBox18 As TextBox
    Friend WithEvents labelBox19 As TextBox
    Friend WithEvents labelBox20 As TextBox
    Friend WithEvents labelBox30 As TextBox
    Friend WithEvents labelBox29 As TextBox
    Friend WithEvents labelBox28 As TextBox
    Friend WithEvents labelBox27 As TextBox
    Friend WithEvents labelBox26 As TextBox
    Friend WithEvents labelBox25 As TextBox
    Friend WithEvents labelBox24 As TextBox
    Friend WithEvents labelBox23 As TextBox
    Friend WithEvents labelBox22 As TextBox
    Friend WithEvents labelBox21 As TextBox
    Friend WithEvents labelBox40 As TextBox
    Friend WithEvents labelBox39 As TextBox
    Friend WithEvents labelBox38 As TextBox
    Friend WithEvents labelBox37 As TextBox
    Friend WithEvents labelBox36 As TextBox
    Friend WithEvents labelBox35 As TextBox
    Friend WithEvents labelBox34 As TextBox
    Friend WithEvents labelBox33 As TextBox
    Friend WithEvents labelBox32 As TextBox
    Friend WithEvents labelBox31 As TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these check boxes directly.
    ''' </summary>
    Friend WithEvents checkBox1 As CheckBox
    Friend WithEvents checkBox2 As CheckBox
    Friend WithEvents checkBox3 As CheckBox
    Friend WithEvents checkBox4 As CheckBox
    Friend WithEvents checkBox5 As CheckBox
    Friend WithEvents checkBox6 As CheckBox
    Friend WithEvents checkBox7 As CheckBox
    Friend WithEvents labelBox50 As TextBox
    Friend WithEvents labelBox49 As TextBox
    Friend WithEvents labelBox48 As TextBox
    Friend WithEvents labelBox47 As TextBox
End Class
End Namespace
