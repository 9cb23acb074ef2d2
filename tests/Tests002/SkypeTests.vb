' The Skype jobs of Dialer.MainForm. There is no Skype client here: an incoming call comes
' from the test doubles below through SkypeApi's CallStatus. (The load's Skype step is not tested:
' the load stops at its hidden connection string, MainForm.AccountLoad.vb:36, before it gets there.)
<Collection("ui")>
Public Class SkypeTests

    <Fact>
    Public Sub IncomingCallOpensThePrompt()
        Dim form As New Dialer.MainForm
        Dim skype As New FakeSkype
        Dim ringing As New FakeCall
        form.SkypeApi = skype
        Dim seen = Ui.Run(Sub() skype.Ring(ringing), Function(s) Ui.Opened(s, "AttorneyDialer.CallPromptForm"))
        Dim prompt = seen.First(Function(o) o.TypeName = "AttorneyDialer.CallPromptForm")
        Assert.EndsWith("caller.one", Dialer.MainForm.CallTarget)
        Assert.Equal(Dialer.MainForm.CallTarget, CType(prompt.Form, AttorneyDialer.CallPromptForm).Label2.Text)
        Assert.Same(ringing, Dialer.MainForm.ActiveCall)
        Assert.Equal(42, Dialer.MainForm.CallId)
        prompt.Form.Close()
        form.Close()
    End Sub

    Private Class FakeSkype
        Implements SKYPE4COMLib.Skype
        Public Event CallStatus As SKYPE4COMLib._ISkypeEvents_CallStatusEventHandler Implements SKYPE4COMLib._ISkypeEvents_Event.CallStatus
        Public Property SilentMode As Boolean Implements SKYPE4COMLib.ISkype.SilentMode
        Public ReadOnly Property AttachmentStatus As SKYPE4COMLib.TAttachmentStatus Implements SKYPE4COMLib.ISkype.AttachmentStatus
        Public ReadOnly Property Client As SKYPE4COMLib.Client Implements SKYPE4COMLib.ISkype.Client
        Public ReadOnly Property ActiveCalls As SKYPE4COMLib.CallCollection Implements SKYPE4COMLib.ISkype.ActiveCalls
        Public ReadOnly Property Friends As SKYPE4COMLib.UserCollection Implements SKYPE4COMLib.ISkype.Friends
        Public ReadOnly Property CurrentUser As SKYPE4COMLib.User Implements SKYPE4COMLib.ISkype.CurrentUser
        Public Function PlaceCall(ByVal t1 As String, ByVal t2 As String, ByVal t3 As String, ByVal t4 As String) As SKYPE4COMLib.Call Implements SKYPE4COMLib.ISkype.PlaceCall
            Return Nothing
        End Function
        Public Sub Attach(ByVal protocol As Integer, ByVal wait As Boolean) Implements SKYPE4COMLib.ISkype.Attach
        End Sub
        Public Sub Ring(ByVal incoming As SKYPE4COMLib.Call)
            RaiseEvent CallStatus(incoming, incoming.Status)
        End Sub
    End Class

    ' A ringing incoming peer-to-peer call from "caller.one", id 42.
    Private Class FakeCall
        Implements SKYPE4COMLib.Call
        Public ReadOnly Property Id As Integer = 42 Implements SKYPE4COMLib.ICall.Id
        Public ReadOnly Property Type As SKYPE4COMLib.TCallType = SKYPE4COMLib.TCallType.cltIncomingP2P Implements SKYPE4COMLib.ICall.Type
        Public ReadOnly Property Status As SKYPE4COMLib.TCallStatus = SKYPE4COMLib.TCallStatus.clsRinging Implements SKYPE4COMLib.ICall.Status
        Public ReadOnly Property PartnerHandle As String = "caller.one" Implements SKYPE4COMLib.ICall.PartnerHandle
        Public ReadOnly Property PstnNumber As String = "" Implements SKYPE4COMLib.ICall.PstnNumber
        Public Sub Hold() Implements SKYPE4COMLib.ICall.Hold, SKYPE4COMLib.ICall.Resume, SKYPE4COMLib.ICall.Finish, SKYPE4COMLib.ICall.Answer,
            SKYPE4COMLib.ICall.StartVideoSend, SKYPE4COMLib.ICall.StopVideoSend, SKYPE4COMLib.ICall.StartVideoReceive, SKYPE4COMLib.ICall.StopVideoReceive,
            SKYPE4COMLib.ICall.RedirectToVoicemail, SKYPE4COMLib.ICall.Forward
        End Sub
        Public Sub Join(ByVal other As Integer) Implements SKYPE4COMLib.ICall.Join
        End Sub
        Public Function Device(ByVal kind As SKYPE4COMLib.TCallIoDeviceType) As String Implements SKYPE4COMLib.ICall.get_OutputDevice, SKYPE4COMLib.ICall.get_CaptureMicDevice
            Return ""
        End Function
        Public Sub SetDevice(ByVal kind As SKYPE4COMLib.TCallIoDeviceType, ByVal value As String) Implements SKYPE4COMLib.ICall.set_OutputDevice, SKYPE4COMLib.ICall.set_CaptureMicDevice
        End Sub
        Public Function CanTransfer(ByVal target As String) As Boolean Implements SKYPE4COMLib.ICall.CanTransfer
            Return False
        End Function
        Public Sub Transfer(ByVal target As String) Implements SKYPE4COMLib.ICall.Transfer
        End Sub
    End Class
End Class
