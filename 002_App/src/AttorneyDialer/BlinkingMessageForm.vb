' Written from its caller; no file held this class. Dialer.MainForm opens it when EntryBox holds
' more than two characters, after copying that text into ActiveText (Dialer/MainForm.AccountForms.vb:62-79).
' It shows that text and blinks it red and black every 500 ms, as CodeEntry.SplashForm does;
' OK closes it.
Namespace AttorneyDialer
Friend NotInheritable Class BlinkingMessageForm
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents ConfirmButton As System.Windows.Forms.Button
    Friend WithEvents BlinkOnTimer As System.Windows.Forms.Timer
    Friend WithEvents BlinkOffTimer As System.Windows.Forms.Timer

    Public Sub New()
        MyBase.New()
        Me.components = New System.ComponentModel.Container()
        Me.MessageLabel = New System.Windows.Forms.Label()
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.BlinkOnTimer = New System.Windows.Forms.Timer(Me.components)
        Me.BlinkOffTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MessageLabel.Location = New System.Drawing.Point(8, 8)
        Me.MessageLabel.Name = "MessageLabel"
        Me.MessageLabel.Size = New System.Drawing.Size(280, 48)
        Me.ConfirmButton.Location = New System.Drawing.Point(108, 64)
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Size = New System.Drawing.Size(80, 24)
        Me.ConfirmButton.Text = "OK"
        Me.BlinkOnTimer.Interval = 500
        Me.BlinkOffTimer.Interval = 500
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.ConfirmButton)
        Me.ClientSize = New System.Drawing.Size(296, 96)
        Me.Name = "BlinkingMessageForm"
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private Sub BlinkingMessageForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        MessageLabel.Text = Dialer.MainForm.ActiveText
        BlinkOnTimer.Start()
    End Sub

    Private Sub BlinkOnTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlinkOnTimer.Tick
        BlinkOnTimer.Stop()
        MessageLabel.ForeColor = Color.Red
        BlinkOffTimer.Start()
    End Sub

    Private Sub BlinkOffTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles BlinkOffTimer.Tick
        BlinkOffTimer.Stop()
        MessageLabel.ForeColor = Color.Black
        BlinkOnTimer.Start()
    End Sub

    Private Sub ConfirmButton_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConfirmButton.Click
        Me.Close()
    End Sub
End Class
End Namespace
