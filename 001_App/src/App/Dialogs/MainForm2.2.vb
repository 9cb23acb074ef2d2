Namespace App.Dialogs
Partial Public NotInheritable Class MainForm2
    Inherits Form

    ''' <summary>
    ''' Declared WithEvents so Handles clauses can bind to these fields; assigning a different
    ''' TextBox to a field moves those handlers to the new instance.
    ''' </summary>
    Friend WithEvents LabelBox41 As TextBox
    Friend WithEvents LabelBox42 As TextBox
    Friend WithEvents LabelBox43 As TextBox
    Friend WithEvents LabelBox44 As TextBox
    Friend WithEvents IdBox As TextBox
    Friend WithEvents LabelBox45 As TextBox
    Friend WithEvents LabelBox46 As TextBox
    Friend WithEvents LabelBox47 As TextBox
    Friend WithEvents LabelBox48 As TextBox
    Friend WithEvents LabelBox49 As TextBox
    Friend WithEvents LabelBox50 As TextBox
    Friend WithEvents ContentPanel As Panel
    Friend WithEvents LabelBox51 As TextBox
    Friend WithEvents LabelBox52 As TextBox
    Friend WithEvents LabelBox53 As TextBox
    Friend WithEvents LabelBox54 As TextBox
    Friend WithEvents LabelBox55 As TextBox
    Friend WithEvents LabelBox56 As TextBox
    Friend WithEvents LabelBox57 As TextBox

End Class
End Namespace
