' Declares a sealed Windows Forms window class that holds two sets of control references. The
' first is a designer-style set of Friend WithEvents fields, one per control or component, which
' this class's handlers can attach to with Handles clauses. The second is a long list of Public
' Shared fields (data tables, text boxes, labels, radio buttons, date pickers, counters and
' strings) that any code in the program can read or replace without a form instance. The
' constructor runs InitializeComponent. Dispose releases the component container before handing
' the rest of cleanup to the base Form. Because Shared fields exist once per type, every MainForm
' instance and every other class see the same tables, controls and counters through them.
Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    ''' <summary>
    ''' Friend makes these fields visible anywhere in the assembly, and WithEvents lets this class
    ''' attach handlers with Handles clauses. Assigning a new object to one of these fields moves
    ''' those handlers from the old object to the new one. Until something is assigned, each field
    ''' is Nothing and its Handles methods never run.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuItem7 As System.Windows.Forms.MenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents MenuItem8 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem9 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem10 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem6 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem5 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem4 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents CalculateInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents FileNumberBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' MainMenu1 and the MenuItem fields are components, not controls, so they raise Click through
    ''' WithEvents like the buttons but never appear in the form's Controls collection.
    ''' </summary>
    Friend WithEvents MainMenu1 As System.Windows.Forms.MainMenu
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents AssignedToBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents FullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents PrincipalBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents JudgementFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents AdvancedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents PaidToDateBox As System.Windows.Forms.TextBox
    Friend WithEvents ReimbursedFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents LastPaymentDateBox As System.Windows.Forms.TextBox
    Friend WithEvents MainDatabaseIdBox As System.Windows.Forms.TextBox
    Friend WithEvents LastPaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentDateBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ImageButton1 is the only field here whose type comes from outside System.Windows.Forms, so
    ''' this class compiles only while the project references the VbPowerPack assembly.
    ''' </summary>
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents LetterIdBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfPaymentBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CardTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PaymentAmountFormatBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents PayorNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents MenuItem17 As System.Windows.Forms.MenuItem
    Friend WithEvents BankNameBox As System.Windows.Forms.TextBox
    Friend WithEvents BankAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BankCityBox As System.Windows.Forms.TextBox
    Friend WithEvents BankStateBox As System.Windows.Forms.TextBox
    Friend WithEvents BankZipBox As System.Windows.Forms.TextBox
    Friend WithEvents BankPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckCityBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckStateBox As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CheckZipBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckRoutingNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckAccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CardNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents SecurityCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents ClientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CardExpirationDateBox As System.Windows.Forms.TextBox
    Friend WithEvents CardAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CardZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel15 As System.Windows.Forms.Panel
    Friend WithEvents StatusNameBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesmanBox As System.Windows.Forms.TextBox
    Friend WithEvents SalesmanPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents AccruedInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents InterestPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents CollectionFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents CourtFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents LateFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents MiscFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents PenaltyFeesBox As System.Windows.Forms.TextBox
    Friend WithEvents NsfFeesBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread through the message loop. Handlers bound
    ''' to Timer1 can therefore touch the form's controls directly, but ticks wait whenever that
    ''' thread is busy.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AdjustmentsBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents DetailsPanel As System.Windows.Forms.Panel
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents DebtTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DateTimePicker1, DateTimePicker2 and DateTimePicker3 are WithEvents, unlike the Shared
    ''' pickers FromDatePicker, ToDatePicker and ExportDatePicker further down, so only these three
    ''' can be wired with Handles.
    ''' </summary>
    Friend WithEvents DateTimePicker2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TypeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents AttorneyNameBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyCityBox As System.Windows.Forms.TextBox
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyStateBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel8 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
#End Region


    ''' <summary>
    ''' Created once when the type is first initialized and shared by every MainForm instance.
    ''' Assigning a new table to this field swaps it for all later readers, while code that already
    ''' holds the old reference keeps using the old table.
    ''' </summary>
    Public Shared MainTable As New DataTable
    ''' <summary>
    ''' Unlike MainTable, DetailTable and DetailTable2 have no initializer, so they stay Nothing
    ''' until some code assigns them. Any member access before that throws NullReferenceException.
    ''' </summary>
    Public Shared DetailTable As DataTable
    Public Shared DetailTable2 As DataTable
    ''' <summary>
    ''' The Shared control fields from here down are not WithEvents, so no Handles clause can name
    ''' them and their events can only be wired with AddHandler. They also start as Nothing.
    ''' </summary>
    Public Shared StatusLabel As Label
    ''' <summary>
    ''' Shared references outlive any single form. After the form hosting one of these controls is
    ''' disposed, the field still points at the disposed control, and anything that needs its window
    ''' handle then throws ObjectDisposedException.
    ''' </summary>
    Public Shared CodeBox As TextBox
    Public Shared EntryTextBox02 As TextBox
    Public Shared CodeBox2 As TextBox
    Public Shared EntryTextBox04 As TextBox
    Public Shared EntryTextBox05 As TextBox
    Public Shared EntryTextBox06 As TextBox
    Public Shared EntryTextBox07 As TextBox
    Public Shared DescriptionBox As TextBox
    Public Shared EntryTextBox09 As TextBox
    Public Shared CategoryBox As TextBox
    Public Shared DateBox As TextBox
    Public Shared AddressBox As TextBox
    Public Shared EntryTextBox13 As TextBox
    Public Shared EmailBox As TextBox
    Public Shared CityBox As TextBox
    Public Shared EntryTextBox16 As TextBox
    Public Shared BarcodeBox As TextBox
    Public Shared ColorBox As TextBox
    Public Shared ContactBox As TextBox
    Public Shared EntryTextBox20 As TextBox
    Public Shared DimensionBox As TextBox
    Public Shared EntryTextBox22 As TextBox
    Public Shared DiscountBox As TextBox
    Public Shared EntryTextBox24 As TextBox
    Public Shared EntryTextBox25 As TextBox
    Public Shared ContactBox2 As TextBox
    Public Shared AddressBox2 As TextBox
    Public Shared EntryTextBox28 As TextBox
    Public Shared EntryLabel01 As Label
    Public Shared EntryLabel02 As Label
    Public Shared EntryLabel03 As Label
    Public Shared AmountBox As TextBox
    Public Shared EntryTextBox30 As TextBox
    ''' <summary>
    ''' As a Shared Integer this starts at 0 with no assignment here. Code that uses it as an index
    ''' before the first assignment gets 0, which is an ordinary value, not a marker for "unset".
    ''' </summary>
    Public Shared SelectedRowIndex As Integer
    Public Shared EntryTextBox31 As TextBox
    Public Shared EntryTextBox32 As TextBox
    Public Shared EntryTextBox33 As TextBox
    Public Shared EntryTextBox34 As TextBox
    Public Shared EntryTextBox35 As TextBox
    Public Shared CityBox2 As TextBox
    Public Shared EntryTextBox37 As TextBox
    Public Shared BatchBox As TextBox
    Public Shared EntryTextBox39 As TextBox
    Public Shared EmailBox2 As TextBox
    Public Shared EntryTextBox41 As TextBox
    Public Shared EntryTextBox42 As TextBox
    ''' <summary>
    ''' ActiveFilter starts as Nothing. VB's = operator treats Nothing as equal to an empty string,
    ''' but calling a String method such as Length or Trim on it throws NullReferenceException.
    ''' </summary>
    Public Shared ActiveFilter As String
    Public Shared EntryTextBox43 As TextBox
    Public Shared EntryTextBox44 As TextBox
    Public Shared EntryTextBox45 As TextBox
    Public Shared EntryTextBox46 As TextBox
    Public Shared EntryTextBox47 As TextBox
    Public Shared EntryTextBox48 As TextBox
    Public Shared EntryTextBox49 As TextBox
    Public Shared EntryTextBox50 As TextBox
    Public Shared EntryTextBox51 As TextBox
    Public Shared EntryTextBox52 As TextBox
    Public Shared EntryTextBox53 As TextBox
    Public Shared EntryTextBox54 As TextBox
    Public Shared EntryTextBox55 As TextBox
    Public Shared EntryTextBox56 As TextBox
    Public Shared EntryTextBox57 As TextBox
    Public Shared EntryTextBox58 As TextBox
    Public Shared EntryTextBox59 As TextBox
    Public Shared EntryTextBox60 As TextBox
    Public Shared EntryTextBox61 As TextBox
    Public Shared EntryTextBox62 As TextBox
    Public Shared EntryTextBox63 As TextBox
    Public Shared EntryTextBox64 As TextBox
    Public Shared EntryTextBox65 As TextBox
    Public Shared EntryTextBox66 As TextBox
    Public Shared EntryTextBox67 As TextBox
    Public Shared EntryTextBox68 As TextBox
    Public Shared EntryTextBox69 As TextBox
    Public Shared EntryTextBox70 As TextBox
    Public Shared EntryTextBox71 As TextBox
    Public Shared CategoryBox2 As TextBox
    Public Shared EntryTextBox73 As TextBox
    Public Shared BrandBox As TextBox
    Public Shared ColorBox2 As TextBox
    Public Shared EntryTextBox76 As TextBox
    Public Shared EntryTextBox77 As TextBox
    Public Shared EntryTextBox78 As TextBox
    Public Shared EntryTextBox79 As TextBox
    Public Shared EndTextBox As TextBox
    ''' <summary>
    ''' Each Shared RadioButton is a single object, and a control can have only one parent at a
    ''' time. Adding one of these to a second form's Controls therefore removes it from the first.
    ''' </summary>
    Public Shared ModeAllRadio As RadioButton
    Public Shared ModeSelectedRadio As RadioButton
    Public Shared FromDatePicker As DateTimePicker
    Public Shared ToDatePicker As DateTimePicker
    Public Shared ExportDatePicker As DateTimePicker
    ''' <summary>
    ''' RowCount and RecordCount are separate Shared Integers that both start at 0. Nothing in this
    ''' class keeps them in step, so each one holds only what was last written to it.
    ''' </summary>
    Public Shared RowCount As Integer
    Public Shared SelectedKind As String
    Public Shared RecordCount As Integer
    Public Shared EntryTextBox81 As TextBox
    ''' <summary>
    ''' CurrentStatus starts as Nothing, like every Shared String here without an initializer, and
    ''' keeps whatever value was last assigned by any form instance.
    ''' </summary>
    Public Shared CurrentStatus As String

    ''' <summary>
    ''' Holds components that must be disposed together with the form. It is not created in the code
    ''' shown, and while it stays Nothing the check in Dispose skips it.
    ''' </summary>
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' InitializeComponent runs first, before any other statement added to this constructor. Logic
    ''' placed before it would see the WithEvents fields still set to Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Sealing the class means no subclass can add its own cleanup here, so any new disposable
    ''' member of this form has to be released in this method.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is False when this runs from the finalizer, and other managed objects may
        ' already have been finalized then. For that reason the container is touched only on the
        ' explicit Dispose path.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' This call runs on both paths, so the base Form still releases its window handle and its
        ' child controls even when there is no component container.
        MyBase.Dispose(disposing)
    End Sub
End Class
End Namespace
