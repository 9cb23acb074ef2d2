' Dialog whose No button force-terminates every running process named QBW32 or QBW before hiding
' itself, while Yes only hides it.
Namespace App.Export
Public NotInheritable Class ProcessKillerForm

    Private Sub ImageButton2_Click() Handles YesButton.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton1_Click() Handles NoButton.Click

        ' Names are matched without the .exe extension; when none are running the array is empty
        ' and the loop does nothing.
        Dim npProcessByName As Process() = Process.GetProcessesByName("QBW32")
        For Each p As Process In npProcessByName
            p.Kill()
        Next

        Dim npProcessByName1 As Process() = Process.GetProcessesByName("QBW")
        For Each p As Process In npProcessByName1
            p.Kill()
        Next

        Me.Hide()

    End Sub

    Private Sub Form3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
End Namespace
