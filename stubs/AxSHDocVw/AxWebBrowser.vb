' Stand-in for AxSHDocVw (the ActiveX wrapper of Internet Explorer's WebBrowser control), written
' from the program's callers. It hands on to the Windows Forms WebBrowser; under Mono that has no
' page engine, so pages show nothing and GoBack finds no page to go back to.
Namespace AxSHDocVw

    <System.ComponentModel.DesignerCategory("Code")>
    Public Class AxWebBrowser
        Inherits System.Windows.Forms.WebBrowser

        Public Sub Navigate2(ByVal url As Object)
            Navigate(CStr(url))
        End Sub
    End Class

End Namespace
