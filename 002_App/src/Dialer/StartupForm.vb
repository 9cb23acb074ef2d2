Imports System.IO

Namespace Dialer
Friend Class StartupForm

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        ' Ticked writes the marker, replacing any existing file; unticked removes it.
        If Me.CheckBox2.Checked = True Then
            Dim sw As StreamWriter = New StreamWriter(Application.StartupPath & App.Text.LookupTables.Decode(41961926))
            sw.WriteLine(App.Text.StringDecryptor2.GetString(41961647))
            sw.Close()
            Me.Hide()
            ' End follows, so the process exits once this box closes; the Return never runs.
            MessageBox.Show(App.Text.LookupTables4.Decode(41961641), App.Text.StringDecoder2.GetString(41962339), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
            Return
        Else
            Dim fileDelete As String = Application.StartupPath & App.Text.StringDecryptor2.GetString(41961640)
            ' Kill raises an error when no file matches, hence the existence check.
            If File.Exists(fileDelete) = True Then
                Kill(fileDelete)
            End If
            Me.Hide()
            MessageBox.Show(App.Text.LookupTables4.Decode(41961641), App.Text.StringDecoder2.GetString(41962339), MessageBoxButtons.OK, MessageBoxIcon.Information)
            End
            Return
        End If

    End Sub

    Private Sub StartupForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load

        Dim filePath As String = Application.StartupPath & App.Text.StringDecoder.GetString(41962358)
        ' With no file, the box keeps its default unticked state.
        If File.Exists(filePath) = True Then
            Me.CheckBox2.Checked = True
        End If
    End Sub
End Class
End Namespace
