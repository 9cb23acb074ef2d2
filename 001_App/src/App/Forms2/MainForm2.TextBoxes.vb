' Holds the part of the main form class that declares its text box fields, numbered textBox01
' through textBox36, thirty-six in all. Each is declared WithEvents, so event handlers elsewhere
' in the class can attach to it through Handles clauses. Being reference fields, they start as
' Nothing; each must be given a TextBox instance before its members are used or its events can
' fire.
Namespace App.Forms2

    Partial Public NotInheritable Class MainForm2
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Friend access lets any code in the same assembly read or replace these fields. Because
        ''' they are WithEvents, assigning a new TextBox detaches Handles-bound handlers from the
        ''' old instance and attaches them to the new one.
        ''' </summary>
        Friend WithEvents textBox01 As System.Windows.Forms.TextBox
        Friend WithEvents textBox02 As System.Windows.Forms.TextBox
        Friend WithEvents textBox03 As System.Windows.Forms.TextBox
        Friend WithEvents textBox04 As System.Windows.Forms.TextBox
        Friend WithEvents textBox05 As System.Windows.Forms.TextBox
        Friend WithEvents textBox06 As System.Windows.Forms.TextBox
        Friend WithEvents textBox07 As System.Windows.Forms.TextBox
        Friend WithEvents textBox08 As System.Windows.Forms.TextBox
        Friend WithEvents textBox09 As System.Windows.Forms.TextBox
        Friend WithEvents textBox10 As System.Windows.Forms.TextBox
        Friend WithEvents textBox11 As System.Windows.Forms.TextBox
        Friend WithEvents textBox12 As System.Windows.Forms.TextBox
        Friend WithEvents textBox13 As System.Windows.Forms.TextBox
        Friend WithEvents textBox14 As System.Windows.Forms.TextBox
        Friend WithEvents textBox15 As System.Windows.Forms.TextBox
        Friend WithEvents textBox16 As System.Windows.Forms.TextBox
        Friend WithEvents textBox17 As System.Windows.Forms.TextBox
        Friend WithEvents textBox18 As System.Windows.Forms.TextBox
        Friend WithEvents textBox19 As System.Windows.Forms.TextBox
        Friend WithEvents textBox20 As System.Windows.Forms.TextBox
        Friend WithEvents textBox21 As System.Windows.Forms.TextBox
        Friend WithEvents textBox22 As System.Windows.Forms.TextBox
        Friend WithEvents textBox23 As System.Windows.Forms.TextBox
        Friend WithEvents textBox24 As System.Windows.Forms.TextBox
        Friend WithEvents textBox25 As System.Windows.Forms.TextBox
        Friend WithEvents textBox26 As System.Windows.Forms.TextBox
        Friend WithEvents textBox27 As System.Windows.Forms.TextBox
        Friend WithEvents textBox28 As System.Windows.Forms.TextBox
        Friend WithEvents textBox29 As System.Windows.Forms.TextBox
        Friend WithEvents textBox30 As System.Windows.Forms.TextBox
        Friend WithEvents textBox31 As System.Windows.Forms.TextBox
        Friend WithEvents textBox32 As System.Windows.Forms.TextBox
        Friend WithEvents textBox33 As System.Windows.Forms.TextBox
        Friend WithEvents textBox34 As System.Windows.Forms.TextBox
        Friend WithEvents textBox35 As System.Windows.Forms.TextBox
        ''' <summary>
        ''' Any Handles clause in this class that names a text box must match one of these field
        ''' names exactly, or the class will not compile.
        ''' </summary>
        Friend WithEvents textBox36 As System.Windows.Forms.TextBox
    End Class
End Namespace
