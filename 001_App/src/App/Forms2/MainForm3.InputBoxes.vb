' Declares thirty-six text box fields on the main form, numbered 01 to 36 with two-digit padding
' so their names sort in order.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is Nothing until a TextBox is assigned; being WithEvents, assigning a new control
    ''' moves any Handles-clause handlers onto it and detaches them from the old one.
    ''' </summary>
    Friend WithEvents InputBox01 As TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these boxes.
    ''' </summary>
    Friend WithEvents InputBox02 As TextBox
    Friend WithEvents InputBox03 As TextBox
    Friend WithEvents InputBox04 As TextBox
    Friend WithEvents InputBox05 As TextBox
    Friend WithEvents InputBox06 As TextBox
    Friend WithEvents InputBox07 As TextBox
    Friend WithEvents InputBox08 As TextBox
    Friend WithEvents InputBox09 As TextBox
    Friend WithEvents InputBox10 As TextBox
    Friend WithEvents InputBox11 As TextBox
    Friend WithEvents InputBox12 As TextBox
    Friend WithEvents InputBox13 As TextBox
    Friend WithEvents InputBox14 As TextBox
    Friend WithEvents InputBox15 As TextBox
    Friend WithEvents InputBox16 As TextBox
    Friend WithEvents InputBox17 As TextBox
    Friend WithEvents InputBox18 As TextBox
    Friend WithEvents InputBox19 As TextBox
    Friend WithEvents InputBox20 As TextBox
    Friend WithEvents InputBox21 As TextBox
    Friend WithEvents InputBox22 As TextBox
    Friend WithEvents InputBox23 As TextBox
    Friend WithEvents InputBox24 As TextBox
    Friend WithEvents InputBox25 As TextBox
    Friend WithEvents InputBox26 As TextBox
    Friend WithEvents InputBox27 As TextBox
    Friend WithEvents InputBox28 As TextBox
    Friend WithEvents InputBox29 As TextBox
    Friend WithEvents InputBox30 As TextBox
    Friend WithEvents InputBox31 As TextBox
    Friend WithEvents InputBox32 As TextBox
    Friend WithEvents InputBox33 As TextBox
    Friend WithEvents InputBox34 As TextBox
    Friend WithEvents InputBox35 As TextBox
    ''' <summary>
    ''' Each box is a separate field rather than an array element, so it is reached only by its own
    ''' name.
    ''' </summary>
    Friend WithEvents InputBox36 As TextBox

End Class
End Namespace
