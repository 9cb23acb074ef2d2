' Declares the Windows Forms controls of a sealed options dialog as Friend fields. Each field
' stays Nothing until a control instance is assigned to it.
Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these are WithEvents fields, assigning a new TextBox to one detaches any
    ''' Handles-clause handlers from the old control and attaches them to the new one. Touching a
    ''' member while the field is still Nothing throws NullReferenceException.
    ''' </summary>
    Friend WithEvents labelBox46 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox45 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox44 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox43 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox42 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox41 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The order of these declarations has no effect on tab order or on-screen layout; the
    ''' controls' own properties and the order they are added set those.
    ''' </summary>
    Friend WithEvents labelBox60 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox59 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox58 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox57 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox56 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox55 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox54 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox53 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox52 As System.Windows.Forms.TextBox
    Friend WithEvents labelBox51 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox acts as a container only for controls added to its Controls collection, not for
    ''' fields declared next to it.
    ''' </summary>
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents checkBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents label1 As System.Windows.Forms.Label
    Friend WithEvents checkBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents checkBox11 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' A ComboBox reports SelectedIndex as -1 when nothing is selected, so code reading these boxes
    ''' must handle that case.
    ''' </summary>
    Friend WithEvents comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents checkBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents comboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents checkBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents comboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents checkBox14 As System.Windows.Forms.CheckBox
    Friend WithEvents comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents checkBox15 As System.Windows.Forms.CheckBox
    Friend WithEvents comboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents checkBox16 As System.Windows.Forms.CheckBox

End Class
End Namespace
