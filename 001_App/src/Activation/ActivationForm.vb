Namespace Activation
Partial Public NotInheritable Class ActivationForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub SubmitButton_Click() Handles SubmitButton.Click
        Me.Hide()
    End Sub

    Private Sub CloseButton_Click() Handles CloseButton.Click

        ' setup startupvalue
        If Me.KeyTextBox.Text = "SMAXBACKUP.ZIP" Then

            Dim strPath As String = Application.StartupPath

            ' Creates an empty marker file beside the executable, truncating any existing one;
            ' nothing is written into it.
            Dim objWriter As New System.IO.StreamWriter(strPath & "\takingdcplz10.txt")
            objWriter.Close()

            Me.FooterLabel.Text = "Checking for Disc 1 of 3 in cd-rom driver please wait"
            ' The 8000 ms interval hides the form about eight seconds later.
            MessageTimer.Start()

        Else

            Me.FooterLabel.Text = "Please insert disk and click okay"
            KeyTextBox.Clear()

        End If

    End Sub

    Private Sub MessageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageTimer.Tick
        ' Stop first so the notice appears only once per start.
        MessageTimer.Stop()
        Me.Hide()
        MessageBox.Show("Now Running Setup then back-up of your databases", "NOTE", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
End Namespace
