' Declares two shared read-only arrays: separator characters and term strings.
Namespace App.Lookup
    Partial Friend NotInheritable Class LookupTables3

        Private Shared ReadOnly Separators As Char()
        Private Shared ReadOnly Terms As String()

    End Class
End Namespace
