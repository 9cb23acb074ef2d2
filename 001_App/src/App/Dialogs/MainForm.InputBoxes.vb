' Declares thirty-eight text-entry fields on the main window form, each a Windows Forms TextBox.
' All are declared WithEvents, so any handler with a Handles clause naming one of them is attached
' and detached automatically whenever that field is assigned. Being Friend, they can be read or
' replaced by code anywhere in the same assembly.
Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each field is Nothing until a control is assigned, so reading its Text before then throws a
    ''' NullReferenceException.
    ''' </summary>
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Assigning a new TextBox to a WithEvents field moves its Handles-based handlers to the new
    ''' control, but it does not add that control to the form or remove the old one.
    ''' </summary>
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox18 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox20 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox22 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox23 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox24 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox25 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox26 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox27 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox28 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox29 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox30 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox31 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox32 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox33 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox34 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox35 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox36 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox37 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The last of the series; the two-digit numbering keeps the names in order when sorted as
    ''' text.
    ''' </summary>
    Friend WithEvents InputBox38 As System.Windows.Forms.TextBox
End Class
End Namespace
