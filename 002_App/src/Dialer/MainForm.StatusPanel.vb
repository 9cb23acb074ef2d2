' Lets the user dismiss the main form's status panel by clicking Button38.
Option Strict Off
Option Explicit On

Imports Microsoft.Win32

Namespace Dialer
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

	Private Sub HideStatusPanel() Handles Button38.Click
		' Hides the panel without disposing it, so it can be shown again later.
		StatusPanel.Visible = False
	End Sub
End Class
End Namespace
