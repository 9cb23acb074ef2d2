' Defines part of a Windows Forms main window: a constructor that builds its controls through
' InitializeComponent, disposal of its component container, and a block of text box fields. The
' text box fields hold Nothing until something assigns them, so the form should not use them
' before the constructor finishes.
Imports System.Drawing
Imports System.Windows.Forms

Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Inherits Form

    ''' <summary>
    ''' Shared, so every MainForm3 instance reads and writes this same single value.
    ''' </summary>
    Public Shared StatusText As String = "only_one"

    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    ''' <summary>
    ''' Managed components are released only when disposing is True; the base call runs in both
    ''' cases so the form's own resources are still freed.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            ' Skips disposal when no component container was ever created, avoiding a null
            ' reference.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these boxes, and assigning a new TextBox moves those
    ''' handlers to it.
    ''' </summary>
    Friend WithEvents Primary As TextBox
    Friend WithEvents Secondary As TextBox
    Friend WithEvents Header As TextBox
    Friend WithEvents Footer As TextBox
    Friend WithEvents Sidebar As TextBox
    Friend WithEvents Toolbar As TextBox
    Friend WithEvents Notes As TextBox
    Friend WithEvents Summary As TextBox
    Friend WithEvents Details As TextBox
    Friend WithEvents Comments As TextBox
    Friend WithEvents Address As TextBox
    Friend WithEvents Phone As TextBox
    Friend WithEvents Title As TextBox
    Friend WithEvents Subtitle As TextBox
    Friend WithEvents Username As TextBox
    Friend WithEvents Password As TextBox
    Friend WithEvents Email As TextBox
    Friend WithEvents Code As TextBox
    Friend WithEvents Region As TextBox
    Friend WithEvents City As TextBox
    Friend WithEvents Zip As TextBox
    Friend WithEvents Country As TextBox
    Friend WithEvents Street As TextBox
    Friend WithEvents Greeting As TextBox
    Friend WithEvents Message As TextBox
    Friend WithEvents Reply As TextBox
    Friend WithEvents Query As TextBox
    Friend WithEvents Filter As TextBox
    Friend WithEvents Sort As TextBox
    Friend WithEvents Search As TextBox
    Friend WithEvents Caption As TextBox
    Friend WithEvents Hint As TextBox
    Friend WithEvents Remark As TextBox
    Friend WithEvents Tag As TextBox
    Friend WithEvents Owner As TextBox
    Friend WithEvents Reference As TextBox

End Class
End Namespace
