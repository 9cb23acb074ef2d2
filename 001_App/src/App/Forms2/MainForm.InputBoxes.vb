' Declares thirty-seven text boxes as fields of the main form, numbered 01 to 37. Each is declared
' WithEvents, so any method of this partial class can handle its events with a Handles clause. A
' field stays Nothing until a TextBox is assigned, and reading its members before then throws.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because of WithEvents, assigning a different TextBox to this field moves the Handles-bound
    ''' handlers from the old control to the new one, and assigning Nothing detaches them.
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
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox18 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly read or replace these fields, not only this
    ''' form.
    ''' </summary>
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
    ''' <summary>
    ''' The two-digit numbering keeps all 37 names sorting in order, so any code that walks them by
    ''' name sees InputBox01 first and InputBox37 last.
    ''' </summary>
    Friend WithEvents InputBox37 As System.Windows.Forms.TextBox
End Class
End Namespace
