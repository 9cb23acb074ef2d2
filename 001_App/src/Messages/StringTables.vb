' Declares two shared arrays, assignable only in their declaration or a shared constructor.
Namespace Messages
    Partial NotInheritable Class StringTables
        Private Shared ReadOnly Separators As Char()
        Private Shared ReadOnly Names As String()
    End Class
End Namespace
