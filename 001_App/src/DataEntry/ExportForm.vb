' Declares the controls of a Windows Forms screen as WithEvents fields, and holds DataTables and
' an export path shared across every instance of the form. The constructor builds the controls
' through InitializeComponent. The image button hides the form rather than closing it, so the
' instance and its control values stay available to be shown again. Dispose releases the component
' container before the base form's cleanup.
Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses, such as the one on ImageButton1_Click, bind to these
    ''' fields, and assigning a new control to a field moves its handlers to that control.
    ''' </summary>
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Balance1Box As TextBox
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents ZipBox As TextBox
    Friend WithEvents StateBox As TextBox
    Friend WithEvents Balance2Box As TextBox
    Friend WithEvents IdBox As TextBox
    Friend WithEvents ProgressBar1 As ProgressBar
    Friend WithEvents CityBox As TextBox

    Friend WithEvents AddressBox As TextBox

    Friend WithEvents AddressLogLastNameBox As TextBox

    Friend WithEvents LastNameBox As TextBox
    Friend WithEvents DataGrid1 As DataGrid
    Friend WithEvents LimitBox As TextBox
    Friend WithEvents ProgressBar2 As ProgressBar
    Friend WithEvents Button7 As Button
    Friend WithEvents FirstNameBox As TextBox
    Friend WithEvents DataGrid2 As DataGrid
    Friend WithEvents AddressLogMiddleNameBox As TextBox
    Friend WithEvents Button3 As Button
    Friend WithEvents AddressLogFirstNameBox As TextBox
    Friend WithEvents AddressLogIdBox As TextBox
    Friend WithEvents CheckBox1 As CheckBox
    Friend WithEvents CounterLabel2 As Label
    Friend WithEvents CounterLabel As Label

    Friend WithEvents Timer2 As Timer
    Friend WithEvents Address2Box As TextBox
    Friend WithEvents Timer1 As Timer
    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents BlendPanel1 As VbPowerPack.BlendPanel
    Friend WithEvents Button2 As Button
    Friend WithEvents Button1 As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel3 As Panel
    Friend WithEvents Button4 As Button
    Friend WithEvents Button6 As Button
    Friend WithEvents ClientBox As TextBox
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents CheckBox2 As CheckBox
    Friend WithEvents Panel2 As Panel
    Friend WithEvents TabPage3 As TabPage
    Friend WithEvents DataGrid4 As DataGrid
    Friend WithEvents AddressLogAddressBox As TextBox
    Friend WithEvents AddressLogAddress2Box As TextBox
    Friend WithEvents AddressLogCityBox As TextBox
    Friend WithEvents AddressLogStateBox As TextBox
    Friend WithEvents AddressLogZipBox As TextBox
    Friend WithEvents Button5 As Button
    Friend WithEvents DataGrid3 As DataGrid
    Friend WithEvents PortfolioBox As TextBox
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents TabControl1 As TabControl
    Friend WithEvents GroupBox7 As GroupBox
    Friend WithEvents ExecuteRouteButton As Button

    ''' <summary>
    ''' Shared fields keep one copy for the whole type. MainTable is created at type initialization,
    ''' while ParentTable, ImportedData and ExportFilePath stay Nothing until assigned.
    ''' </summary>
    Public Shared ParentTable As DataTable
    Public Shared ImportedData As DataTable
    Public Shared MainTable As New DataTable
    Public Shared ExportFilePath As String

    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so it must come first.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'PRIVATE MODULE USED TO CLOSE THE SCREEN
    Private Sub ImageButton1_Click() Handles ImageButton1.Click
        ' Hide keeps the form undisposed, unlike Close on a modeless form, so it can be reopened
        ' with its state intact.
        Me.Hide()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only when disposing is True; on the finalizer path only the
        ' base cleanup runs.
        If disposing Then
            If _components IsNot Nothing Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
