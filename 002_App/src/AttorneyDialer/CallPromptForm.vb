Imports Dialer

Namespace AttorneyDialer
Friend NotInheritable Class CallPromptForm

    Public Sub New()
        MyBase.New()

        'El Diseñador de Windows Forms requiere esta llamada.
        InitializeComponent()

        'Agregar cualquier inicialización después de la llamada a InitializeComponent()

    End Sub

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = MainForm.CallTarget

        If MainForm.SharedString43 = "Inbound" Then
            ImageButton5.Enabled = False
        End If

    End Sub

    Private Sub ImageButton4_Click() Handles ImageButton4.Click

        Dim xxClient As New SKYPE4COMLib.Skype
        Dim xxClient1 As SKYPE4COMLib.ISkype
        xxClient1 = xxClient
        If (xxClient1.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable) = True Then
            MessageBox.Show("")
            Exit Sub
        End If
        If (xxClient.Client.IsRunning = False) = True Then
            MessageBox.Show("Client not Running")
            Exit Sub
        End If

        If MainForm.ActiveCall Is Nothing Then
            Me.Hide()
            MessageBox.Show("")
            Exit Sub
        End If
        Me.Hide()
        MainForm.CurrentMode = "Busy"
        MainForm.SharedTimer2.Start()
        MainForm.ActiveCall.Finish()
    End Sub

    Private Sub ImageButton1_Click() Handles ImageButton1.Click

        Dim xxClient As New SKYPE4COMLib.Skype
        Dim xxClient1 As SKYPE4COMLib.ISkype
        xxClient1 = xxClient
        If (xxClient1.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable) = True Then
            MessageBox.Show("")
            Exit Sub
        End If
        If (xxClient.Client.IsRunning = False) = True Then
            MessageBox.Show("Client not Running")
            Exit Sub
        End If

        If MainForm.ActiveCall Is Nothing Then
            Me.Hide()
            MessageBox.Show("")
            Exit Sub
        End If

        If MainForm.ActiveCall.Status = SKYPE4COMLib.TCallStatus.clsLocalHold Then
            Me.Hide()
            MainForm.ActiveCall.Resume()
            MainForm.CurrentMode = "Resume"
            MainForm.SharedTimer2.Start()
            Exit Sub
        End If

        If MainForm.ActiveCall.Status = SKYPE4COMLib.TCallStatus.clsRinging Then
            Me.Hide()
            MainForm.ActiveCall.Answer()
            MainForm.CurrentMode = "Answer"
            MainForm.SharedTimer2.Start()
        End If
    End Sub

    Private Sub ImageButton6_Click() Handles ImageButton6.Click
        Me.Hide()
    End Sub

    Private Sub ImageButton5_Click() Handles ImageButton5.Click

        Dim xxClient As New SKYPE4COMLib.Skype
        Dim xxClient1 As SKYPE4COMLib.ISkype
        xxClient1 = xxClient
        If (xxClient1.AttachmentStatus = SKYPE4COMLib.TAttachmentStatus.apiAttachNotAvailable) = True Then
            MessageBox.Show("")
            Exit Sub
        End If
        If (xxClient.Client.IsRunning = False) = True Then
            MessageBox.Show("Client not Running")
            Exit Sub
        End If

        If MainForm.ActiveCall Is Nothing Then
            Me.Hide()
            MessageBox.Show("")
            Exit Sub
        End If

        If MainForm.ActiveCall.Status <> SKYPE4COMLib.TCallStatus.clsRinging Then
            Me.Hide()
            MessageBox.Show("")
            Exit Sub
        End If

        Me.Hide()
        MainForm.CurrentMode = "Divert"
        MainForm.SharedTimer2.Start()

        MainForm.ActiveCall.RedirectToVoicemail()
        MainForm.ActiveCall.Finish()
        MessageBox.Show("")
    End Sub
End Class
End Namespace
