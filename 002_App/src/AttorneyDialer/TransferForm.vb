' Lets the user hand off the dialer's current call, either to a ten-digit phone number typed into
' three boxes or to an online Skype contact picked from a list. On load, the contact list is
' filled from the Skype friends collection. The digit boxes move focus forward as each one fills.
' The transfer button runs a chain of checks and then calls Transfer on
' Dialer.MainForm.ActiveCall, which is held outside this class. A timer handler places a new call
' to the same target and joins it to the held active call.
Imports SKYPE4COMLib

Namespace AttorneyDialer
Friend NotInheritable Class TransferForm

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Cancel only hides the form, so the instance and its entered values stay alive for the next
    ''' time it is shown.
    ''' </summary>
    Private Sub HideForm() Handles CancelButton.Click
        Me.Hide()
    End Sub
    Private Sub TransferForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The list is cleared first so it holds only this pass's results. Only contacts that are
        ' online and have a non-empty handle are added.
        FriendsList.Items.Clear()
        Dim mySkype As New Skype
        ' The loop runs from 1 to Count inclusive. With no friends, the body never runs.
        For index As Integer = 1 To mySkype.Friends.Count
            Dim friendUser As IUser = mySkype.Friends.Item(index)
            ' VB's And does not short-circuit, so Handle is read even for offline friends.
            If friendUser.OnlineStatus = TOnlineStatus.olsOnline And friendUser.Handle <> "" Then
                FriendsList.Items.Add(friendUser.Handle)
            End If
        Next index
    End Sub
    ''' <summary>
    ''' Each box moves focus on once it reaches its exact length (3 for area, 3 for prefix, 4 for
    ''' line). For example, typing 555 in the area box jumps to the prefix box, but pasting four
    ''' characters does not.
    ''' </summary>
    Private Sub AreaBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AreaBox.TextChanged
        If Len(AreaBox.Text) = 3 Then PrefixBox.Focus()
    End Sub
    Private Sub PrefixBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PrefixBox.TextChanged
        If Len(PrefixBox.Text) = 3 Then LineBox.Focus()
    End Sub
    Private Sub LineBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LineBox.TextChanged
        If Len(LineBox.Text) = 4 Then TransferButton.Focus()
    End Sub
    Private Sub PhoneRadio_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PhoneRadio.CheckedChanged
        If PhoneRadio.Checked Then
            AreaBox.Enabled = True
            PrefixBox.Enabled = True
            LineBox.Enabled = True
        Else
            AreaBox.Enabled = False
            PrefixBox.Enabled = False
            LineBox.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Each check shows a message and exits on failure, in this order: Skype attachment, client
    ''' running, an active call existing, that call being incoming, and a complete target. Only then
    ''' are CanTransfer and Transfer called.
    ''' </summary>
    Private Sub TransferCall() Handles TransferButton.Click

        Dim mySkype As Skype
        mySkype = New SkypeClass
        If mySkype.AttachmentStatus = 3 Then
            MessageBox.Show("Please grant this app access to Skype.")
            Exit Sub
        End If


        If mySkype.Client.IsRunning = False Then
            MessageBox.Show("Start Skype and try again.")
            Exit Sub
        End If


        If Dialer.MainForm.ActiveCall Is Nothing Then
            MessageBox.Show("there is no active call")
            Exit Sub
        End If


        ' Only the two incoming call types, peer-to-peer and PSTN, may pass.
        If (Dialer.MainForm.ActiveCall.Type <> TCallType.cltIncomingP2P) And (Dialer.MainForm.ActiveCall.Type <> TCallType.cltIncomingPSTN) Then
            MessageBox.Show("there is no active call to transfer")
            Exit Sub
        End If


        If PhoneRadio.Checked Then
            If (AreaBox.Text.Trim = "") Or (PrefixBox.Text.Trim) = "" Or (LineBox.Text.Trim = "") Then
                MessageBox.Show("complete the new number")
                Exit Sub

            End If
        Else
            If (FriendsList.SelectedItem Is Nothing) Then
                MessageBox.Show("choose a skype username")
                Exit Sub
            End If

        End If


        If PhoneRadio.Checked = True Then
            Dim myNumber As String = "c" & AreaBox.Text & PrefixBox.Text & LineBox.Text
            If Dialer.MainForm.ActiveCall.CanTransfer(myNumber) = False Then
                MessageBox.Show("the call is Not in a Transferable state.")
                Exit Sub
            End If


            Dialer.MainForm.ActiveCall.Transfer(myNumber)
            Me.Hide()
            MessageBox.Show("call transferred")


        Else


            Dim myhandle As String = FriendsList.SelectedItem
            If Dialer.MainForm.ActiveCall.CanTransfer(myhandle) = False Then
                MessageBox.Show("the call is not in a Transferable state.")
                Exit Sub
            End If

            Dialer.MainForm.ActiveCall.Transfer(myhandle)
            Me.Hide()
            MessageBox.Show("call transferred")

        End If


    End Sub
    Private Sub RefreshTimer_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles RefreshTimer.Tick
        Dim myTarget As String
        ' Stopping the timer first makes this handler run once per start.
        RefreshTimer.Stop()
        StatusLabel.Text = "please wait while looking for skype status"

        Dim mySkype As Skype
        mySkype = New SkypeClass
        If mySkype.AttachmentStatus = 3 Then
            MessageBox.Show("Please grant this app access to Skype.")
            Exit Sub
        End If
        If mySkype.Client.IsRunning = False Then
            MessageBox.Show("Start Skype and try again.")
            Exit Sub
        End If

        ' The outer loop runs only while the active call is on local hold. The checked radio picks
        ' the target, built as in TransferCall.
        Do While Dialer.MainForm.ActiveCall.Status = TCallStatus.clsLocalHold
            If FriendRadio.Checked Then
                myTarget = FriendsList.SelectedItem
                Dim friendCall As [Call]
                friendCall = New CallClass
                mySkype.SilentMode = True
                friendCall = mySkype.PlaceCall(myTarget, "", "0", "")
                ' While the new call is in progress, Join is called repeatedly with the active
                ' call's Id. Once the status changes, the form hides and the handler exits.
                Do While friendCall.Status = TCallStatus.clsInProgress
                    friendCall.Join(Dialer.MainForm.ActiveCall.Id)
                Loop
                Me.Hide()
                MessageBox.Show("")
                Exit Sub
            ElseIf PhoneRadio.Checked Then
                myTarget = "c" & AreaBox.Text & PrefixBox.Text & LineBox.Text
                Dim numberCall As [Call]
                numberCall = New CallClass
                mySkype.SilentMode = True
                numberCall = mySkype.PlaceCall(myTarget, "", "0", "")
                Do While numberCall.Status = TCallStatus.clsInProgress
                    numberCall.Join(Dialer.MainForm.ActiveCall.Id)
                Loop
                Me.Hide()
                MessageBox.Show("")
                Exit Sub
            End If
        Loop

    End Sub

End Class
End Namespace
