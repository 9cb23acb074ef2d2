' Sets up and tears down the main window: the constructor runs InitializeComponent, and Dispose
' releases _components before the base form's cleanup.
Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Declarations"

#Region "Fields"

    Friend WithEvents _inputBox As System.Windows.Forms.TextBox
#End Region

#End Region


#Region " Windows Form Designer generated code "
    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, _components is left alone and only the base form's Dispose
        ' runs.
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
#End Region


End Class

End Namespace
