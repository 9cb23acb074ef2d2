Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fields declared WithEvents attach any Handles-clause handlers to whatever instance is
    ''' assigned. Replacing a control in one of these fields moves its handlers to the new instance
    ''' and detaches them from the old one.
    ''' </summary>
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _groupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents _dateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _dateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents _dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _paymentOtherBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentDateFormatBox As System.Windows.Forms.TextBox
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _checkAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents _creditCardAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents _label27 As System.Windows.Forms.Label
    Friend WithEvents _label28 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label29 As System.Windows.Forms.Label
    Friend WithEvents _radioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents _radioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents _label31 As System.Windows.Forms.Label
    Friend WithEvents _radioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents _comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents _radioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents _checkNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents _paymentCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents _label38 As System.Windows.Forms.Label
    Friend WithEvents _label39 As System.Windows.Forms.Label
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _label40 As System.Windows.Forms.Label
    Friend WithEvents _checkRoutingNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents _checkAccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents _label41 As System.Windows.Forms.Label
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _textBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents _label42 As System.Windows.Forms.Label
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents _textBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _radioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' This container holds designer components that are not child controls, and Dispose releases
    ''' it. It stays Nothing when no such component was added, which is why Dispose checks it first.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer
    ''' <summary>
    ''' Split on commas gives seven entries, indexes 0 to 6, with "=" last. This must stay above
    ''' _codeList, because field initializers run in declaration order and Split on a Nothing string
    ''' would throw.
    ''' </summary>
    Dim _codeListText As String = "SELECT,FROM,WHERE,DIVISION,COMPANY,BETWEEN,="
    Dim _codeList() As String = _codeListText.Split(New Char() {","c})
    ''' <summary>
    ''' The trailing comma makes Split return nine entries. Index 3 is "or", "=" is at index 7, and
    ''' index 8 is an empty string, so indexes differ from _codeList from "or" onward.
    ''' </summary>
    Dim _typeListText As String = "SELECT,FROM,WHERE,or,DIVISION,COMPANY,BETWEEN,=,"
    ''' <summary>
    ''' Like _codeList, this depends on the text field above it being initialized first, so the two
    ''' declarations must keep their order.
    ''' </summary>
    Dim _tensWords() As String = _typeListText.Split(New Char() {","c})

    ''' <summary>
    ''' Instance field initializers, including the split lists above, run before this body. The
    ''' control fields start as Nothing, so any code that touches a control must come after
    ''' InitializeComponent.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed objects are released only on an explicit Dispose. When disposing is False the
        ' call comes from finalization, and other managed objects may already be finalized.
        If disposing Then
            ' Skipping the check would throw a NullReferenceException on a form that never created
            ' its container.
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        ' This runs whether or not disposing is True, so the base Form always releases its window
        ' handle and child controls. Leaving it out would leak them.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
