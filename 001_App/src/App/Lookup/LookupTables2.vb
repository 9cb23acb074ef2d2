' Declares two shared read-only arrays, one of characters and one of strings.
Namespace App.Lookup
Partial Friend NotInheritable Class LookupTables2
    Private Shared ReadOnly delimiterChars() As Char
    Private Shared ReadOnly _labelStrings() As String
End Class
End Namespace
