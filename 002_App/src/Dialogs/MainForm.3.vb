Namespace Dialogs
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so handlers can update controls directly,
    ''' but a slow handler freezes the form while it runs.
    ''' </summary>
    Friend WithEvents _statusTimer As System.Windows.Forms.Timer
End Class
End Namespace
