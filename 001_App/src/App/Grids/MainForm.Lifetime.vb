Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' SHARED, SO EVERY MAINFORM USES THE SAME TWO DIALOGS AND A CHOSEN PATH OR FILTER CARRIES OVER
    ''' BETWEEN USES. DISPOSE BELOW DOES NOT RELEASE THEM.
    ''' </summary>
    Public Shared SaveDialog As New System.Windows.Forms.SaveFileDialog
    Public Shared FileDialog As New System.Windows.Forms.OpenFileDialog

    Public Sub New()
        InitializeComponent()
    End Sub

    'OVERRIDE THE DISPOSE METHOD IN ORDER TO RELEASE THE COMPONENT CONTAINER
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' ONLY TOUCH OTHER MANAGED OBJECTS WHEN DISPOSING IS TRUE. ON THE FINALIZER PATH THEY MAY
        ' ALREADY BE FINALIZED.
        If disposing Then
            ' _COMPONENTS STAYS NOTHING WHEN THE FORM HOLDS NO NON-VISUAL COMPONENTS.
            If Not (Me._components Is Nothing) Then
                Me._components.Dispose()
            End If
        End If
        ' RUNS IN BOTH CASES SO THE BASE FORM RELEASES ITS WINDOW HANDLE AND CHILD CONTROLS.
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents otherPhoneBox As System.Windows.Forms.TextBox

End Class
End Namespace
