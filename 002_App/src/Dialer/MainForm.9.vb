Namespace Dialer
    Partial Friend NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

    End Class
End Namespace
