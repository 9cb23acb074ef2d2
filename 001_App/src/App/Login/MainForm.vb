Namespace App.Login
''' <summary>
''' The window App.Forms2.MainForm.ValidateFile shows after a mapping file is read (MainForm.14.vb).
''' Its callers use only New and ShowDialog, so it holds nothing more.
''' </summary>
Public Class MainForm
    Inherits Form
End Class
End Namespace
