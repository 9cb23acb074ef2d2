' Written from its callers; no file held this class. Dialer.MainForm opens it after setting its
' shared boxes (Dialer/MainForm.16.vb:103-125); App.Placeholder.FeedbackForm sets its
' NotesSavedFlag (FeedbackForm.vb:70). What it opens is not known, so it opens nothing.
Namespace CodeEntry
Friend NotInheritable Class TabbedDialog
    Inherits System.Windows.Forms.Form

    Public Shared NotesSavedFlag As New System.Windows.Forms.TextBox

    Public Sub New()
        MyBase.New()
        NotesSavedFlag.Name = "NotesSavedFlag"
        NotesSavedFlag.Location = New System.Drawing.Point(8, 8)
        NotesSavedFlag.Size = New System.Drawing.Size(240, 20)
        Me.Controls.Add(NotesSavedFlag)
        Me.ClientSize = New System.Drawing.Size(256, 36)
        Me.Name = "TabbedDialog"
    End Sub
End Class
End Namespace
