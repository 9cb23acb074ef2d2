' Holds the designer-managed setup of the main window. The constructor builds the controls through
' InitializeComponent, and Dispose releases the component container. The WithEvents fields keep
' references to those controls so event handlers in the partial class can attach to them.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits Form

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The loop body runs at most once, because Exit While leaves after the first pass, so it
        ' acts as an If on disposing. A call with disposing False skips the managed components.
        While disposing
            ' This is skipped when components was never assigned.
            If Not components Is Nothing Then
                components.Dispose()
            End If
            Exit While
        End While
        ' This runs whether or not disposing is True, so the base Form always gets to release its
        ' own resources.
        MyBase.Dispose(disposing)
    End Sub

    ''' <summary>
    ''' WithEvents allows Handles clauses elsewhere in the class to bind to these controls' events.
    ''' </summary>
    Friend WithEvents MixPanel As VbPowerPack.BlendPanel
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ImportDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents DataGrid As C1.Win.C1FlexGrid.C1FlexGrid
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents SummaryTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents SortCombo As System.Windows.Forms.ComboBox
    Friend WithEvents PathLabel As System.Windows.Forms.Label
    Friend WithEvents SizeLabel As System.Windows.Forms.Label
    Friend WithEvents FilterCombo As System.Windows.Forms.ComboBox
    Friend WithEvents KindCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ModeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LevelCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ScaleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ThemeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents LocaleCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TypeCombo As System.Windows.Forms.ComboBox
    Friend WithEvents YearCombo As System.Windows.Forms.ComboBox
    Friend WithEvents MonthCombo As System.Windows.Forms.ComboBox
    Friend WithEvents RowLabel As System.Windows.Forms.Label
    Friend WithEvents ColumnLabel As System.Windows.Forms.Label
    Friend WithEvents LineLabel As System.Windows.Forms.Label
    Friend WithEvents WordLabel As System.Windows.Forms.Label

End Class
End Namespace
