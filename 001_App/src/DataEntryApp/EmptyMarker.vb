' Created by both updater windows and used for nothing else: a marker with no members.
Namespace DataEntryApp
    Public Class EmptyMarker
    End Class
End Namespace
