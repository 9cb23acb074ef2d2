Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits Form

    ''' <summary>
    ''' A step of the save timer chain (SaveTimers.vb:66). Nothing in the files says what it writes, so it
    ''' leaves the chain to go on to the next timer.
    ''' </summary>
    Private Sub YearlyClear()
    End Sub

End Class
End Namespace
