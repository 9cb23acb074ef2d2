Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets methods bind to these controls through Handles clauses. Assigning a
    ''' different ComboBox to one of these fields moves those handlers to the new control and
    ''' detaches them from the old one. Each field is Nothing until a control is assigned, so
    ''' reading its members earlier throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents ComboBoxSlot01 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Each slot is a separate instance field rather than an array element, so code that walks the
    ''' slots in order has to name every field itself, and each MainForm instance holds its own set.
    ''' </summary>
    Friend WithEvents ComboBoxSlot02 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot03 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot04 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot05 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot06 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot07 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot08 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Being Friend, these fields can be read or replaced from anywhere in the same assembly, and
    ''' replacing one there still moves its Handles-bound methods onto the new control.
    ''' </summary>
    Friend WithEvents ComboBoxSlot09 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot15 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Setting a slot to Nothing detaches its handlers from the old control and attaches them to
    ''' nothing until another ComboBox is assigned.
    ''' </summary>
    Friend WithEvents ComboBoxSlot16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot22 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' Any subclass of ComboBox can be stored in a slot, and its Handles methods then bind to the
    ''' events it inherits from ComboBox.
    ''' </summary>
    Friend WithEvents ComboBoxSlot23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot29 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' The two-digit suffix makes the names sort in slot order, so ComboBoxSlot09 lists before
    ''' ComboBoxSlot10.
    ''' </summary>
    Friend WithEvents ComboBoxSlot30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxSlot38 As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' This is the last of 39 slots, numbered 01 through 39; nothing in the declarations sets that
    ''' bound, so code that looks up a slot by its number must stay within it.
    ''' </summary>
    Friend WithEvents ComboBoxSlot39 As System.Windows.Forms.ComboBox
End Class
End Namespace
