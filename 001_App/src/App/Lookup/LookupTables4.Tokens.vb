' Shared lookup data for the class: a delimiter character set and a table of token strings.
Namespace App.Lookup
Partial Friend NotInheritable Class LookupTables4


    Private Shared ReadOnly Delimiters As Char() = {"კ"c, ChrW(2518), ChrW(2), "ᡬ"c, "⳺"c, ChrW(3308), "ဴ"c, "ઇ"c}
    ''' <summary>
    ''' VB array bounds are inclusive, so 2189 gives 2190 slots, each Nothing until assigned.
    ''' </summary>
    Private Shared ReadOnly Tokens(2189) As String

End Class
End Namespace
