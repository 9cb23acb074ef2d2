' Stand-in for the USAePay card gateway's .NET API (USAePayAPI.USAePay). A payment gateway is a
' billing service and is not rebuilt: Sale reaches no network, charges nothing and always declines,
' saying why in ErrorMesg.
Namespace USAePayAPI

    Public Class USAePay
        Public Property SourceKey As String = ""
        Public Property Pin As String = ""
        Public Property Amount As String = ""
        Public Property Description As String = ""
        Public Property CardHolder As String = ""
        Public Property CardNumber As String = ""
        Public Property CardExp As String = ""
        Public Property IgnoreDupe As Boolean
        Public Property Cvv2 As String = ""
        Public Property Invoice As String = ""
        Public Property AvsStreet As String = ""
        Public Property AvsZip As String = ""
        Public Property GatewayURL As String = ""

        Private _resultCode As String = ""
        Private _resultRefNum As String = ""
        Private _errorMesg As String = ""

        Public ReadOnly Property ResultCode As String
            Get
                Return _resultCode
            End Get
        End Property

        Public ReadOnly Property ResultRefNum As String
            Get
                Return _resultRefNum
            End Get
        End Property

        Public ReadOnly Property ErrorMesg As String
            Get
                Return _errorMesg
            End Get
        End Property

        ''' <summary>Declines: no gateway is reached and no card is charged.</summary>
        Public Sub Sale()
            _resultCode = "D"
            _resultRefNum = ""
            _errorMesg = "Declined: no card gateway is connected; nothing was charged."
        End Sub
    End Class

End Namespace
