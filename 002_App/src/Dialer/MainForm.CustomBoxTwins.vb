Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers attach through Handles clauses. Assigning a different control to
    ''' one of these fields moves those handlers to the new control and detaches the old one, so a
    ''' box must be replaced through its field.
    ''' </summary>
    Friend WithEvents _customBox29 As TextBox
    Friend WithEvents _customBox28 As TextBox
    Friend WithEvents _customBox27 As TextBox
    Friend WithEvents _customBox26 As TextBox
    Friend WithEvents _customBox25 As TextBox
    Friend WithEvents _customBox24 As TextBox
    Friend WithEvents _customBox23 As TextBox
    Friend WithEvents _customBox22 As TextBox
    Friend WithEvents _customBox21 As TextBox
    Friend WithEvents _customBox40 As TextBox
    ''' <summary>
    ''' Labels need WithEvents too, or Handles clauses on them will not compile.
    ''' </summary>
    Friend WithEvents _customLabel40 As Label
    Friend WithEvents _customBox60 As TextBox
    Friend WithEvents _customLabel60 As Label
    Friend WithEvents _typeBox1 As TextBox
    Friend WithEvents _typeBox2 As TextBox
    Friend WithEvents _typeBox3 As TextBox
    Friend WithEvents _typeBox4 As TextBox
    Friend WithEvents _typeBox5 As TextBox
    Friend WithEvents _typeBox6 As TextBox
    Friend WithEvents _typeBox7 As TextBox
    Friend WithEvents _typeBox8 As TextBox
    Friend WithEvents _typeBox9 As TextBox
    Friend WithEvents _typeBox10 As TextBox
    Friend WithEvents _typeBox11 As TextBox
    Friend WithEvents _typeBox12 As TextBox
    Friend WithEvents _typeBox13 As TextBox
    Friend WithEvents _typeBox14 As TextBox
    Friend WithEvents _typeBox15 As TextBox
    Friend WithEvents _typeBox16 As TextBox
    Friend WithEvents _typeBox17 As TextBox
End Class
End Namespace
