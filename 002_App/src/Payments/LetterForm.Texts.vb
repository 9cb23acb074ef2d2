' Names LetterForm reads (LetterForm.vb:65,115-165,203,251,273) that no file of the project holds.
' Their SQL and captions are nowhere to be had and none is made up: they are declared, empty, so the
' file compiles, and LetterForm's jobs stop where they read them.
Namespace Payments
Partial Class LetterForm
    Private Shared ႷႲႳ5 As String
    Private Shared ႷႲႳ67 As String
    Private Shared ႷႲႳ7 As String
End Class

Friend NotInheritable Class Face4
    Public Shared Z_OP13 As String
End Class
End Namespace

Namespace Dialer
Partial Class LoginForm
    Public Shared ACERASE As New System.Windows.Forms.TextBox
    Public Shared FIRSTLETTERS As New System.Windows.Forms.TextBox
    Public Shared DELETE8 As New System.Windows.Forms.TextBox
    Public Shared ORDERBYDATE As New System.Windows.Forms.TextBox
    Public Shared SHOW22 As New System.Windows.Forms.TextBox
End Class
End Namespace
