Imports System.IO
Imports System.String
Namespace Activation
Public NotInheritable Class ActivationForm2

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Hiding rather than closing keeps this form instance and its typed text, so it can be shown
    ''' again without being rebuilt.
    ''' </summary>
    Private Sub CancelButton_Click() Handles CancelButton.Click
        Me.Hide()
    End Sub

    Private Sub ActivateButton_Click() Handles ActivateButton.Click
        ' The match is exact and case-sensitive, so "Yes" or "yes " with a trailing space falls to
        ' the Else branch.
        If LicenseKeyBox.Text = "yes" Then
            Dim a As String = Application.StartupPath
            ' Creating the StreamWriter makes PasswordReset.txt in the startup folder, or empties
            ' it if it exists; closing it at once leaves a zero-byte file.
            Dim f As New StreamWriter(a & "\PasswordReset.txt")
            f.Close()
            Dim msg As String
            msg = "Click Accept button at left to go"
            Me.FooterLabel.Text = msg
            ' The form hides and shows the message only on the first tick, so the footer text
            ' stays visible until then.
            MessageTimer.Start()
        Else
            Dim msg As String
            msg = "Sorry. You have chosen wrong security answer. Now your only option is to dial our Toll Free Number and  request for Password Recovery"
            Me.FooterLabel.Text = msg
            Me.LicenseKeyBox.Clear()
        End If

    End Sub

    Private Sub MessageTimer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageTimer.Tick
        ' Stopping first means later ticks cannot raise a second message box while this one waits
        ' for OK.
        Me.MessageTimer.Stop()
        Me.Hide()
        MessageBox.Show("Just give User your EntraCash 1 Disk. OR RE-INSTALL IT!", "Password Reset Process" _
, MessageBoxButtons.OK _
, MessageBoxIcon.Information)
    End Sub

    Private Sub StatusLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StatusLabel.Click

    End Sub

    Private Sub TitleLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleLabel.Click

    End Sub

    Private Sub FooterLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FooterLabel.Click

    End Sub

    Private Sub LicenseKeyBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenseKeyBox.TextChanged

    End Sub

    Private Sub MessageLabel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MessageLabel.Click

    End Sub
End Class
End Namespace
