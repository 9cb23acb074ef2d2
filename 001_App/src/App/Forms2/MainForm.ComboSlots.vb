' Declares part of a sealed Windows Forms window: twenty-one ComboBox fields, one TabPage field
' and eighteen Label fields, each Friend so code in the same assembly can reach it and WithEvents
' so methods with a Handles clause on that field receive its events.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field starts as Nothing, and assigning a control to a WithEvents field detaches
    ''' Handles-bound handlers from the old instance and attaches them to the new one, so replace a
    ''' control through its field rather than alongside it.
    ''' </summary>
    Friend WithEvents ComboSlot1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboSlot21 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Declaring this field creates no page; a TabPage only shows once it is added to a
    ''' TabControl's TabPages collection.
    ''' </summary>
    Friend WithEvents TabSlot22 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Labels raise events too, so handlers can bind to these fields, and renaming any of them
    ''' breaks every Handles clause that names it.
    ''' </summary>
    Friend WithEvents LabelSlot23 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot24 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot25 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot26 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot27 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot28 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot29 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot30 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot31 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot32 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot33 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot34 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot35 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot36 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot37 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot38 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot39 As System.Windows.Forms.Label
    Friend WithEvents LabelSlot40 As System.Windows.Forms.Label
End Class
End Namespace
