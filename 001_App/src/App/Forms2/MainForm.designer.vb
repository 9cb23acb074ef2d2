Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox01 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox05 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox06 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox07 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox08 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox09 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents Button01 As System.Windows.Forms.Button
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents Label01 As System.Windows.Forms.Label
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents Label02 As System.Windows.Forms.Label
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents Label03 As System.Windows.Forms.Label
    Friend WithEvents TabPage01 As System.Windows.Forms.TabPage
    Friend WithEvents Label04 As System.Windows.Forms.Label
    Friend WithEvents Label05 As System.Windows.Forms.Label
    Friend WithEvents Label06 As System.Windows.Forms.Label
    Friend WithEvents Label07 As System.Windows.Forms.Label
    Friend WithEvents Label08 As System.Windows.Forms.Label
End Class
End Namespace
