' Declares, as one part of the partial form class, thirty-eight drop-down list controls held as
' fields, whose events can be bound to handlers through Handles clauses.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field is declared WithEvents, so a method with a Handles clause naming it is attached
    ''' to whatever ComboBox the field holds, and reassigning the field moves those handlers to the
    ''' new instance; Friend exposes it across the assembly.
    ''' </summary>
    Friend WithEvents Selector01 As ComboBox
    Friend WithEvents Selector02 As ComboBox
    Friend WithEvents Selector03 As ComboBox
    Friend WithEvents Selector04 As ComboBox
    Friend WithEvents Selector05 As ComboBox
    Friend WithEvents Selector06 As ComboBox
    Friend WithEvents Selector07 As ComboBox
    Friend WithEvents Selector08 As ComboBox
    Friend WithEvents Selector09 As ComboBox
    Friend WithEvents Selector10 As ComboBox
    Friend WithEvents Selector11 As ComboBox
    Friend WithEvents Selector12 As ComboBox
    Friend WithEvents Selector13 As ComboBox
    Friend WithEvents Selector14 As ComboBox
    Friend WithEvents Selector15 As ComboBox
    Friend WithEvents Selector16 As ComboBox
    Friend WithEvents Selector17 As ComboBox
    Friend WithEvents Selector18 As ComboBox
    Friend WithEvents Selector19 As ComboBox
    Friend WithEvents Selector20 As ComboBox
    Friend WithEvents Selector21 As ComboBox
    Friend WithEvents Selector22 As ComboBox
    Friend WithEvents Selector23 As ComboBox
    Friend WithEvents Selector24 As ComboBox
    Friend WithEvents Selector25 As ComboBox
    Friend WithEvents Selector26 As ComboBox
    Friend WithEvents Selector27 As ComboBox
    Friend WithEvents Selector28 As ComboBox
    Friend WithEvents Selector29 As ComboBox
    Friend WithEvents Selector30 As ComboBox
    Friend WithEvents Selector31 As ComboBox
    Friend WithEvents Selector32 As ComboBox
    Friend WithEvents Selector33 As ComboBox
    Friend WithEvents Selector34 As ComboBox
    Friend WithEvents Selector35 As ComboBox
    Friend WithEvents Selector36 As ComboBox
    Friend WithEvents Selector37 As ComboBox
    ''' <summary>
    ''' No field has an initializer, so each stays Nothing until assigned, and reading a member of
    ''' one before then throws a NullReferenceException.
    ''' </summary>
    Friend WithEvents Selector38 As ComboBox

End Class
End Namespace
