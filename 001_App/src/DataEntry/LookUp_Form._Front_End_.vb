' Declares the controls and database commands of a Windows Forms data-entry form as fields, with
' no logic of its own. Each field is WithEvents, so the class can handle its events through
' Handles clauses, and assigning a new object to a field moves those handlers to it. Every field
' is Nothing until something assigns it.
Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Four OleDb commands; nothing here sets their command text or connection.
    ''' </summary>
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand

    ''' <summary>
    ''' One tab control with three pages.
    ''' </summary>
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstTab As System.Windows.Forms.TabPage
    Friend WithEvents SecondTab As System.Windows.Forms.TabPage
    Friend WithEvents ThirdTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Radio buttons in one container exclude each other, so their parent containers decide which
    ''' match options can be chosen together.
    ''' </summary>
    Friend WithEvents ExactMatchOption As System.Windows.Forms.RadioButton
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixMatchOption As System.Windows.Forms.RadioButton
    Friend WithEvents SuffixMatchOption As System.Windows.Forms.RadioButton
    Friend WithEvents CaseSensitiveOption As System.Windows.Forms.RadioButton
    Friend WithEvents WholeWordOption As System.Windows.Forms.RadioButton
    Friend WithEvents ResultsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents QueryBox As System.Windows.Forms.TextBox
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents FilterLabel As System.Windows.Forms.Label
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents ExcludeLabel As System.Windows.Forms.Label
    Friend WithEvents ExcludeBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents ExtraBox As System.Windows.Forms.TextBox
    Friend WithEvents EndBox As System.Windows.Forms.TextBox
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox

End Class
End Namespace
