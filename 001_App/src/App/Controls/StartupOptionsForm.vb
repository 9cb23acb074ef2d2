Imports System.IO
Namespace App.Controls
Partial Public NotInheritable Class StartupOptionsForm

    Sub New()
        MyBase.New()
        'Required for Windows Form Designer support
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this form instance alive, so its checkbox state survives
    ''' until it is shown again.
    ''' </summary>
    Private Sub CloseButton_Click() Handles CloseButton.Click
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The presence of Startup.txt in the application folder is the stored setting: checked writes
    ''' the file, unchecked deletes it.
    ''' </summary>
    Private Sub SaveButton_Click() Handles SaveButton.Click
        If AutoStartCheckBox.Checked Then
            Dim objStreamWriter As StreamWriter
            ' This StreamWriter constructor overwrites any existing Startup.txt instead of
            ' appending to it.
            objStreamWriter = New StreamWriter(Application.StartupPath & "\Startup.txt")

            Dim texto As String

            If AutoStartCheckBox.Checked Then
                texto = "Block1=No mostrar el mensaje de inicio"
            Else
                texto = "Block1=No mostrar el mensaje de inicio"
            End If
            objStreamWriter.WriteLine(texto)
            ' Closing flushes the line to disk and releases the file so it can later be deleted.
            objStreamWriter.Close()

            Me.Hide()
            MessageBox.Show("Para cambiar la caracteristica de No mostrar el mensaje de inicio debe borrar el archivo Startup.txt que se encuentra en la carpeta del sistema y volver a iniciar una sola vez.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        Else
            Dim ruta As String = Application.StartupPath & "\Startup.txt"
            ' Kill raises an error when no file matches, so existence is checked first.
            If File.Exists(ruta) Then
                Kill(ruta)
            End If
            Me.Hide()
            MessageBox.Show("Para dejar esta opción debe borrar el archivo Startup.txt en la carpeta de la aplicación.", "Información", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If

    End Sub

    Private Sub StartupOptionsForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Only the file's existence is tested; its contents are never read here.
        If File.Exists(Application.StartupPath & "\Startup.txt") Then
            AutoStartCheckBox.Checked = True
        End If
    End Sub

End Class
End Namespace
