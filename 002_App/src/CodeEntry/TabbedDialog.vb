' Written from its callers; no file held this class. Dialer.MainForm opens it after setting its
' shared boxes (Dialer/MainForm.Navigation.vb:103-125), the very boxes that App.Placeholder.FeedbackForm
' and AddressLookup.FORMPTPDATE read; FeedbackForm sets its NotesSavedFlag (FeedbackForm.vb:70).
' It opens those two, one button each captioned with their titles.
Namespace CodeEntry
Friend NotInheritable Class TabbedDialog
    Inherits System.Windows.Forms.Form

    Public Shared NotesSavedFlag As New System.Windows.Forms.TextBox
    Friend WithEvents NotesButton As New System.Windows.Forms.Button
    Friend WithEvents PromiseButton As New System.Windows.Forms.Button

    Public Sub New()
        MyBase.New()
        NotesSavedFlag.Name = "NotesSavedFlag"
        NotesSavedFlag.Location = New System.Drawing.Point(8, 8)
        NotesSavedFlag.Size = New System.Drawing.Size(240, 20)
        NotesButton.Text = "EasyNotes:"
        NotesButton.SetBounds(8, 36, 240, 24)
        PromiseButton.Text = "ENTER PROMISE TO PAY DATE"
        PromiseButton.SetBounds(8, 64, 240, 24)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {NotesSavedFlag, NotesButton, PromiseButton})
        Me.ClientSize = New System.Drawing.Size(256, 96)
        Me.Name = "TabbedDialog"
    End Sub

    Private Sub NotesButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles NotesButton.Click
        Dim f As New App.Placeholder.FeedbackForm
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub

    Private Sub PromiseButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PromiseButton.Click
        Dim f As New AddressLookup.FORMPTPDATE
        f.ShowInTaskbar = False
        f.ShowDialog()
    End Sub
End Class
End Namespace
