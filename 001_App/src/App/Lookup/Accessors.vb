' Accessors of the program's hidden string tables. Nothing is decoded here: each accessor
' returns its key's digits as text, so different keys stay different.
Namespace App.Lookup
    Partial Friend NotInheritable Class CaptionTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class ErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class HintTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LabelTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class Lexicon
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables2
        Friend Shared Function Decode(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function DecodeString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function FetchText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Lookup(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function LookupString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Resolve(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function jip(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables3
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables4
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables5
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables6
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables7
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class MessageTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringTable
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResources
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesA
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesB
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesC
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesD
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesE
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesF
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesG
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesH
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TextResourcesI
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class TitleTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
Namespace App.Ui.CaptionTexts
    Partial Friend NotInheritable Class ErrorCaptions
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
Namespace App.Ui.MessageTexts
    Partial Friend NotInheritable Class EighthErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class FifthErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class FirstErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class FourthErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class SecondErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class SeventhErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class SharedErrorTexts
        Friend Shared Function GetMessage(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Lookup(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function LookupText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function jip(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class SixthErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class ThirdErrorTexts
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
Namespace MessageStrings
    Partial Friend NotInheritable Class StringTables
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
Namespace Messages
    Partial Friend NotInheritable Class StringTables
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
Namespace ResourceStrings
    Partial Friend NotInheritable Class Lexicon
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables2
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function GetText(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Lookup(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function jip(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables3
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables4
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables5
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables6
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class LookupTables7
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
    Partial Friend NotInheritable Class StringTable
        Friend Shared Function GetString(ByVal id As Integer) As String
            Return CStr(id)
        End Function
        Friend Shared Function Ⴃ(ByVal id As Integer) As String
            Return CStr(id)
        End Function
    End Class
End Namespace
