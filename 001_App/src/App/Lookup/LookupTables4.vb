Namespace App.Lookup
    Partial Friend NotInheritable Class LookupTables4

    End Class

End Namespace
