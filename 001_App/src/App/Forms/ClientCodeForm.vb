Namespace App.Forms
''' <summary>
''' The window SettingsForm's configuration button opens once the licence file is present
''' (SettingsForm.Buttons.vb:98). Its callers use only New and ShowDialog; the values it works
''' on are the ones SettingsForm publishes first (InputBox01-03, StatusLabel01-02).
''' </summary>
Public Class ClientCodeForm
    Inherits Form
End Class
End Namespace
