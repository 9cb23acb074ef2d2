' Stand-in for ComponentOne's C1.Win.C1FlexGrid (the C1FlexGrid grid), written from the program's
' callers: they set its DataSource and nothing else, so it is the Windows Forms DataGrid showing it.
Namespace C1.Win.C1FlexGrid

    <System.ComponentModel.DesignerCategory("Code")>
    Public Class C1FlexGrid
        Inherits System.Windows.Forms.DataGrid
    End Class

End Namespace
