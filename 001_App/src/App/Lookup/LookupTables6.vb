' Declares two shared, read-only arrays: one of characters, one of strings.
Namespace App.Lookup
Partial Friend NotInheritable Class LookupTables6
    ''' <summary>
    ''' ReadOnly fixes only the array reference; its elements stay writable.
    ''' </summary>
    Private Shared ReadOnly CharKeys() As Char
    Private Shared ReadOnly Keywords() As String

End Class
End Namespace
