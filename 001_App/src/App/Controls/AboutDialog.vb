Namespace App.Controls
''' <summary>
''' The dialog App.Forms2.DataContext (Button1) and App.Grids.MainForm open with New and
''' ShowDialog; nothing else of it is used.
''' </summary>
Public Class AboutDialog
    Inherits Form
End Class
End Namespace
