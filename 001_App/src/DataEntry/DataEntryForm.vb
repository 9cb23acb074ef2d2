' Declares the controls and data-command fields of a Windows Forms data-entry form, plus shared
' state and two comma-separated name lists built each time an instance is created. Every text box,
' radio button, combo box, date picker, grid and button is a WithEvents field, so any handler tied
' to one by a Handles clause is attached when a control is assigned to that field. Three sets of
' OleDb select, insert, update and delete commands sit beside the controls. The shared tables,
' picker boxes and status text have one copy for the whole application. The name arrays are filled
' per instance by field initializers, and this happens before the constructor body calls
' InitializeComponent.
Imports App.Lookup

Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each control field is Friend, so other code in the same assembly can read or replace it.
    ''' Each is Nothing until assigned, so reading a property of one before InitializeComponent has
    ''' run throws NullReferenceException. Because the fields are WithEvents, replacing one detaches
    ''' its Handles-clause handlers from the old control and attaches them to the new one.
    ''' </summary>
    Friend WithEvents _idBox As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents _button7 As System.Windows.Forms.Button
    Friend WithEvents _button10 As System.Windows.Forms.Button
    Friend WithEvents _label11 As System.Windows.Forms.Label
    Friend WithEvents _label12 As System.Windows.Forms.Label
    Friend WithEvents _label13 As System.Windows.Forms.Label
    Friend WithEvents _label14 As System.Windows.Forms.Label
    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents _portfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents _dateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _typeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents _label16 As System.Windows.Forms.Label
    Friend WithEvents _label17 As System.Windows.Forms.Label
    Friend WithEvents textBox5 As System.Windows.Forms.TextBox
    Friend WithEvents _label18 As System.Windows.Forms.Label
    Friend WithEvents _label19 As System.Windows.Forms.Label
    Friend WithEvents _dateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    Friend WithEvents _clientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _label10 As System.Windows.Forms.Label
    Friend WithEvents _label20 As System.Windows.Forms.Label
    Friend WithEvents _tabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents _dateTimePicker4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents _label3 As System.Windows.Forms.Label
    Friend WithEvents _label21 As System.Windows.Forms.Label
    Friend WithEvents _label4 As System.Windows.Forms.Label
    Friend WithEvents _label5 As System.Windows.Forms.Label
    Friend WithEvents _label22 As System.Windows.Forms.Label
    Friend WithEvents _radioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents _label23 As System.Windows.Forms.Label
    Friend WithEvents _label6 As System.Windows.Forms.Label
    Friend WithEvents _radioButton3 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' Groups 1, 2 and 3 each hold exactly one select, one insert, one update and one delete
    ''' OleDbCommand. They are declared here in mixed order, and the order of these declarations has
    ''' no effect on behaviour.
    ''' </summary>
    Friend WithEvents _oleDbDeleteCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _oleDbInsertCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _label7 As System.Windows.Forms.Label
    Friend WithEvents _oleDbDeleteCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _label24 As System.Windows.Forms.Label
    Friend WithEvents _oleDbSelectCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _groupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents _oleDbUpdateCommand2 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _tabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents _oleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _groupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents _oleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _oleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _checkBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents _label25 As System.Windows.Forms.Label
    Friend WithEvents _oleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _groupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents _oleDbUpdateCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _oleDbInsertCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _label26 As System.Windows.Forms.Label
    Friend WithEvents _oleDbSelectCommand3 As System.Data.OleDb.OleDbCommand
    Friend WithEvents _label48 As System.Windows.Forms.Label
    Friend WithEvents textBox7 As System.Windows.Forms.TextBox
    Friend WithEvents textBox6 As System.Windows.Forms.TextBox
    Friend WithEvents _label27 As System.Windows.Forms.Label
    Friend WithEvents _textBox8 As System.Windows.Forms.TextBox
    Friend WithEvents _label28 As System.Windows.Forms.Label
    Friend WithEvents textBox9 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox16 As System.Windows.Forms.TextBox
    Friend WithEvents _textBox10 As System.Windows.Forms.TextBox
    Friend WithEvents _label29 As System.Windows.Forms.Label
    Friend WithEvents _radioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents _textBox11 As System.Windows.Forms.TextBox
    Friend WithEvents textBox12 As System.Windows.Forms.TextBox
    Friend WithEvents textBox13 As System.Windows.Forms.TextBox
    Friend WithEvents _label30 As System.Windows.Forms.Label
    Friend WithEvents textBox14 As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents label31 As System.Windows.Forms.Label
    Friend WithEvents textBox15 As System.Windows.Forms.TextBox
    Friend WithEvents _label32 As System.Windows.Forms.Label
    Friend WithEvents textBox17 As System.Windows.Forms.TextBox
    Friend WithEvents _label33 As System.Windows.Forms.Label
    Friend WithEvents _radioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents textBox4 As System.Windows.Forms.TextBox
    Friend WithEvents textBox3 As System.Windows.Forms.TextBox
    Friend WithEvents textBox18 As System.Windows.Forms.TextBox
    Friend WithEvents _comboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents _radioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents _button5 As System.Windows.Forms.Button
    Friend WithEvents _radioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents _textBox2 As System.Windows.Forms.TextBox
    Friend WithEvents textBox19 As System.Windows.Forms.TextBox
    Friend WithEvents _label34 As System.Windows.Forms.Label
    Friend WithEvents textBox20 As System.Windows.Forms.TextBox
    Friend WithEvents textBox21 As System.Windows.Forms.TextBox
    Friend WithEvents _label35 As System.Windows.Forms.Label
    Friend WithEvents textBox22 As System.Windows.Forms.TextBox
    Friend WithEvents textBox23 As System.Windows.Forms.TextBox
    Friend WithEvents _label36 As System.Windows.Forms.Label
    Friend WithEvents _textBox24 As System.Windows.Forms.TextBox
    Friend WithEvents textBox25 As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents _label37 As System.Windows.Forms.Label
    Friend WithEvents textBox26 As System.Windows.Forms.TextBox
    Friend WithEvents _radioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents _label38 As System.Windows.Forms.Label
    Friend WithEvents _radioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents _label39 As System.Windows.Forms.Label
    Friend WithEvents _radioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents _label1 As System.Windows.Forms.Label
    Friend WithEvents textBox27 As System.Windows.Forms.TextBox
    Friend WithEvents _button1 As System.Windows.Forms.Button
    Friend WithEvents _label40 As System.Windows.Forms.Label
    Friend WithEvents _groupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents _payableToZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentIdBox As System.Windows.Forms.TextBox
    Friend WithEvents _payableToStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _yearBox As System.Windows.Forms.TextBox
    Friend WithEvents _label8 As System.Windows.Forms.Label
    Friend WithEvents _monthBox As System.Windows.Forms.TextBox
    Friend WithEvents _label41 As System.Windows.Forms.Label
    Friend WithEvents _label9 As System.Windows.Forms.Label
    Friend WithEvents _groupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents _payableToCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _label2 As System.Windows.Forms.Label
    Friend WithEvents _payableToAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _tabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents _label42 As System.Windows.Forms.Label
    Friend WithEvents _label43 As System.Windows.Forms.Label
    Friend WithEvents _groupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents _label44 As System.Windows.Forms.Label
    Friend WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents radioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents _label45 As System.Windows.Forms.Label
    Friend WithEvents _payableToNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _label46 As System.Windows.Forms.Label
    Friend WithEvents _label47 As System.Windows.Forms.Label
    Friend WithEvents _button8 As System.Windows.Forms.Button
    Friend WithEvents _button3 As System.Windows.Forms.Button
    Friend WithEvents _textBox1 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DataGrid is the older Windows Forms grid control, not DataGridView. Its binding goes through
    ''' DataSource and DataMember rather than the newer grid's column model.
    ''' </summary>
    Friend WithEvents _dataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents _contingencyAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents _fileNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _tabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents _tabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents _button4 As System.Windows.Forms.Button
    Friend WithEvents ASSIGNEDTOBOX As System.Windows.Forms.TextBox
    Friend WithEvents _firstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _lastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents _addressBox As System.Windows.Forms.TextBox
    Friend WithEvents _cityBox As System.Windows.Forms.TextBox
    Friend WithEvents _stateBox As System.Windows.Forms.TextBox
    Friend WithEvents _zipBox As System.Windows.Forms.TextBox
    Friend WithEvents _button9 As System.Windows.Forms.Button
    Friend WithEvents _groupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents _accountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _originalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents _currentBalanceBox2 As System.Windows.Forms.TextBox
    Friend WithEvents _socialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents _radioButton6 As System.Windows.Forms.RadioButton

    ''' <summary>
    ''' These are Public Shared, so any code referencing DataEntryForm sees the same two tables. A
    ''' second open form reads or replaces the first form's tables rather than getting its own. Both
    ''' are Nothing until something assigns them.
    ''' </summary>
    Public Shared ClientTable As DataTable
    Public Shared DebtTable As DataTable

    ''' <summary>
    ''' These are shared TextBox references, not controls owned by any one instance. Once assigned,
    ''' the referenced box stays reachable through the class even after its own form closes, until
    ''' the field is overwritten. Setting Text through one of them updates whichever form holds that
    ''' box.
    ''' </summary>
    Public Shared PrimaryPicker As TextBox
    Public Shared SecondaryPicker As TextBox

    ''' <summary>
    ''' This is a single string shared by the whole application. It starts as Nothing, so code that
    ''' compares it or reads its Length needs to allow for that until something assigns it.
    ''' </summary>
    Public Shared StatusMessage As String

    ''' <summary>
    ''' Instance field initializers run after the base Form constructor and before the body of New,
    ''' so _columnList and _columnNames are ready before InitializeComponent executes. The text is
    ''' fetched from LookupTables6.Ⴃ with a fixed numeric key, once per form instance.
    ''' </summary>
    Dim _columnList As String = LookupTables6.Ⴃ(393196962)
    ''' <summary>
    ''' Initializers run in declaration order, so this line sees the already-filled _columnList;
    ''' moving it above that field would call Split on Nothing and throw during construction. Split
    ''' keeps empty entries and does not trim. For example, "A, B,,C" yields four elements: " B"
    ''' keeps its leading space and the third element is an empty string.
    ''' </summary>
    Dim _columnNames() As String = _columnList.Split(",")

    ''' <summary>
    ''' This follows the same pattern as the column list but reads from LookupTables rather than
    ''' LookupTables6, with a different key. The two lists are built independently, so their element
    ''' counts need not match.
    ''' </summary>
    Dim _typeList As String = LookupTables.Ⴃ(393196969)
    ''' <summary>
    ''' If the looked-up text has no comma, the array has a single element holding the whole text.
    ''' Code that indexes past element 0 must check Length first.
    ''' </summary>
    Dim _typeNames() As String = _typeList.Split(",")
    ''' <summary>
    ''' Dim at class level makes this field Private. It is Nothing until assigned and is not
    ''' WithEvents, so no handlers attach through it.
    ''' </summary>
    Dim _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This is the public parameterless constructor. By the time InitializeComponent is called,
    ''' both name arrays already exist, while the shared fields keep whatever values earlier
    ''' instances or other code left in them. Anything that touches the control fields has to come
    ''' after this call, because before it they are all Nothing.
    ''' </summary>
    Public Sub New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
End Namespace
