Namespace App.Export
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    Friend WithEvents _titleLabel As System.Windows.Forms.Label
    Public Shared ResultTable As New DataTable
    ' Module deletion (ExportForm.ModuleRecords.vb): the name to delete, how the list reloads, and the list.
    Friend WithEvents ModuleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents KeywordOption As System.Windows.Forms.RadioButton
    Friend WithEvents DateRangeOption As System.Windows.Forms.RadioButton
    Friend WithEvents KeywordBox As System.Windows.Forms.TextBox
    Friend WithEvents FromDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ToDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ResultGrid As System.Windows.Forms.DataGrid
    ' Holds the module controls, so KeywordOption/DateRangeOption exclude only each other, not RadioButton14/15.
    Friend WithEvents ModulePanel As System.Windows.Forms.Panel

    Public Shared ExportPath As String
    Public Shared PrimaryTextBox As TextBox
    Public Shared SecondaryTextBox As TextBox
    Public Shared SharedLabel As Label
    Public Shared SharedButton As Button
    Public Shared StatusText As String

    Friend WithEvents _optionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _sixthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _fileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _filterGroup As System.Windows.Forms.GroupBox
    Friend WithEvents _saveButton As System.Windows.Forms.Button
    Friend WithEvents _exitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _numberTextBox As System.Windows.Forms.TextBox
    Friend WithEvents _exportButton As System.Windows.Forms.Button
    Friend WithEvents TwentyThirdButton As System.Windows.Forms.Button
    Friend WithEvents _aboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents _autoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents _fifthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _idleTimer As System.Windows.Forms.Timer
    Friend WithEvents _exportDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _fourthRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _thirdRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _resetButton As System.Windows.Forms.Button
    Friend WithEvents _deleteButton As System.Windows.Forms.Button
    Friend WithEvents _applyButton As System.Windows.Forms.Button
    Friend WithEvents _countTimer As System.Windows.Forms.Timer
    Friend WithEvents _printButton As System.Windows.Forms.Button
    Friend WithEvents _letterStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents _rightPanel As System.Windows.Forms.Panel
    Friend WithEvents _moveUpButton As System.Windows.Forms.Button
    Friend WithEvents _clearButton As System.Windows.Forms.Button
    Friend WithEvents _idBox As System.Windows.Forms.TextBox
    Friend WithEvents _secondRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _firstRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents _startDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _statusLabel As System.Windows.Forms.Label
    Friend WithEvents _enableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents _endDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _bottomPanel As System.Windows.Forms.Panel
    Friend WithEvents _middleDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents _filterComboBox As System.Windows.Forms.ComboBox
End Class
End Namespace
