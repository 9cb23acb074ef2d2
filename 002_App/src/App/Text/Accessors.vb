' Accessors of the program's hidden string tables. Nothing is decoded here: each accessor
' returns its key's digits as text, so different keys stay different.
Namespace App.Text
    Partial Friend NotInheritable Class LookupTables
        Friend Shared Function Decode(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables2
        Friend Shared Function Decode(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables3
        Friend Shared Function DecodeString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables4
        Friend Shared Function Decode(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringDecoder
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringDecoder2
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringDecoder3
        Friend Shared Function DecodeString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringDecryptor
        Friend Shared Function DecryptString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringDecryptor2
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringTable
        Friend Shared Function Decode(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
