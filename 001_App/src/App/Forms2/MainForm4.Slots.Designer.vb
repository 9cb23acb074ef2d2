Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form


    Friend WithEvents LabelSlot01 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot02 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot03 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot04 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot05 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot06 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot07 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot08 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot09 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot10 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot11 As System.Windows.Forms.Label
    Friend WithEvents TextSlot01 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot12 As System.Windows.Forms.Label
    Friend WithEvents TextSlot02 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot13 As System.Windows.Forms.Label
    Friend WithEvents TextSlot03 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot14 As System.Windows.Forms.Label
    Friend WithEvents TextSlot04 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot15 As System.Windows.Forms.Label
    Friend WithEvents TextSlot05 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot16 As System.Windows.Forms.Label
    Friend WithEvents TextSlot06 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot07 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot08 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot17 As System.Windows.Forms.Label
    Friend WithEvents TextSlot09 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot10 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot11 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot12 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelSlot18 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot19 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot20 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot21 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot22 As System.Windows.Forms.Label
    Friend WithEvents TextSlot14 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot15 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot16 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot17 As System.Windows.Forms.TextBox
End Class
End Namespace
