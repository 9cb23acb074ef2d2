' Declares two shared read-only tables, one of characters and one of strings, for text lookups.
Namespace App.Text
    Partial Friend NotInheritable Class LookupTables2
        Private Shared ReadOnly Delimiters As Char()
        Private Shared ReadOnly Tokens As String()

    End Class
End Namespace
