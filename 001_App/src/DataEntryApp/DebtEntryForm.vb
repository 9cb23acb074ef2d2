Imports C1.Win.C1Report
Imports C1.Win.C1PrintPreview
Imports ChilkatDotNet
Imports System.Net.Mail
Imports USAePayAPI
Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses attach to these fields. Assigning a new control to a field
    ''' moves those handlers to the new control and drops them from the old one.
    ''' </summary>
    Friend WithEvents CheckBoxThree As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxTwo As System.Windows.Forms.CheckBox
    Friend WithEvents LabelFour As System.Windows.Forms.Label
    Friend WithEvents CheckBoxSeven As System.Windows.Forms.CheckBox
    Friend WithEvents ImageButtonOne As VbPowerPack.ImageButton
    Friend WithEvents ImageButtonTwo As VbPowerPack.ImageButton
    Friend WithEvents CheckBoxEight As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxThree As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxOne As System.Windows.Forms.CheckBox
    Friend WithEvents DebtTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButtonOne As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButtonTwo As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBoxFour As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBoxOne As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBoxOne As System.Windows.Forms.GroupBox
    Friend WithEvents CheckBoxTen As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxFive As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBoxTwo As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBoxFour As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxSix As System.Windows.Forms.CheckBox
    Friend WithEvents AccountOpenedPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChargedOffPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents CheckBoxNine As System.Windows.Forms.CheckBox
    Friend WithEvents SaleDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents LabelOne As System.Windows.Forms.Label
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These are Shared, so one copy serves the whole process, not each open form. A second
    ''' instance of this dialog overwrites what the first stored, and the values stay after the form
    ''' closes until something assigns them again.
    ''' </summary>
    Public Shared LookupKeyOne As String
    Public Shared FirstSelectedValue As String
    Public Shared SecondSelectedValue As String
    Public Shared LookupKeyTwo As String
    Public Shared FirstTextValue As String
    Public Shared LookupKeyThree As String

    Public Shared SecondTextValue As String
    Public Shared LookupKeyFour As String
    Public Shared SharedTextI As String
    Public Shared LookupKeyFive As String
    Public Shared FourthTextValue As String

    Public Shared LookupKeySix As String
    Public Shared FifthTextValue As String
    Public Shared LookupKeySeven As String
    Public Shared SharedTextO As String
    Public Shared LookupKeyEight As String
    Public Shared SeventhTextValue As String
    Public Shared LookupKeyNine As String
    Public Shared EighthTextValue As String
    Public Shared LookupKeyTen As String
    Public Shared SharedTextU As String
    Public Shared SharedTextV As String
    Public Shared EleventhTextValue As String
    Public Shared SharedTextX As String
    Public Shared SharedTextY As String
    Public Shared LookupKeyEleven As String
    Public Shared SharedTextAA As String
    Public Shared LookupKeyTwelve As String
    Public Shared FourteenthTextValue As String
    Public Shared LookupKeyThirteen As String
    Public Shared LookupKeyFourteen As String
    Public Shared FifteenthTextValue As String
    Public Shared SharedTextAG As String

    ''' <summary>
    ''' Every control field is Nothing until InitializeComponent runs, so no control may be used
    ''' before this call.
    ''' </summary>
    Sub New()
        '
        ' Windows Form Designer üzerinde gerekli bir çağrı.
        '
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, and other managed objects may
        ' already be finalized, so _components is touched only on an explicit Dispose. It stays
        ' Nothing if nothing was ever put into it.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' The base call runs last so the form's own controls and handle are released after the
        ' extra components are gone. Leaving it out would leak the window handle.
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
