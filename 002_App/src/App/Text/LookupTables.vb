' Holds two shared read-only lookup arrays, one of characters and one of strings.
Namespace App.Text
Partial Friend NotInheritable Class LookupTables

    ''' <summary>
    ''' ReadOnly fixes only the array reference; its elements can still change.
    ''' </summary>
    Private Shared ReadOnly charTable() As Char
    Private Shared ReadOnly _labels() As String

End Class
End Namespace
