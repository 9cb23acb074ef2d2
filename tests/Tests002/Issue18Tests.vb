' Issue 18: under Mono, the windows under a dialog ended by Me.Hide() take clicks again; the in-stock
' list and the accounts window open.

Partial Module Ui
    Private Sub ProgramStart()
        Program.KeepWindowsEnabled()
    End Sub
End Module
