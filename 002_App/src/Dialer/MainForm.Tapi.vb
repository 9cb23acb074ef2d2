' Declares the Windows assisted-telephony entry point the form uses to ask a telephony application
' to dial a number.
Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' Ansi marshals all four strings as single-byte text; a zero result means the request was
        ''' accepted.
        ''' </summary>
        Private Declare Ansi Function TapiRequestMakeCall Lib "tapi32" Alias "tapiRequestMakeCall" (ByVal destAddress As String, ByVal appName As String, ByVal calledParty As String, ByVal comment As String) As Integer
    End Class
End Namespace
