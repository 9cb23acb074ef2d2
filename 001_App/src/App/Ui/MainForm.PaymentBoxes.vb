' Declares a form class whose text boxes, labels, date pickers, combo box, buttons, groups and
' option buttons are held as Friend WithEvents fields, so handlers bound with Handles attach to
' whichever control each field holds.
Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' None of these fields has an initializer, so each stays Nothing until a control is assigned,
    ''' and using a member before that raises NullReferenceException.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' Friend lets any code in the same assembly read or replace these controls. Because of
    ''' WithEvents, assigning a different control moves Handles-bound handlers from the old control
    ''' to the new one.
    ''' </summary>
    Friend WithEvents OtherAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CardNameBox As System.Windows.Forms.TextBox
    Friend WithEvents OtherNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    ''' <summary>
    ''' The expiration month and year are separate plain text boxes. Their field type sets no
    ''' numeric range or digit count, so code that reads them gets strings from Text and has to
    ''' parse them.
    ''' </summary>
    Friend WithEvents CardExpirationYearBox As System.Windows.Forms.TextBox
    Friend WithEvents CardExpirationMonthBox As System.Windows.Forms.TextBox
    Friend WithEvents CardZipCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ThreeDigitNumberBox As System.Windows.Forms.TextBox

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two buttons are typed from VbPowerPack rather than System.Windows.Forms, so their
    ''' events and properties are that library's.
    ''' </summary>
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton

    Friend WithEvents CardTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents PayorNameBox As System.Windows.Forms.TextBox
    Friend WithEvents BankNameBox As System.Windows.Forms.TextBox
    Friend WithEvents BankAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents BankCityBox As System.Windows.Forms.TextBox
    Friend WithEvents BankStateBox As System.Windows.Forms.TextBox
    Friend WithEvents BankZipBox As System.Windows.Forms.TextBox
    Friend WithEvents BankPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckCityBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckStateBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckZipBox As System.Windows.Forms.TextBox
    Friend WithEvents CardNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CardAddressBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The amount is held in a TextBox, so it arrives as text and needs parsing before numeric use.
    ''' The field type itself does not enforce the sign its name suggests.
    ''' </summary>
    Friend WithEvents PaymentAmountPositiveBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel


    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel2 As System.Windows.Forms.Label
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' The start and end pickers are independent controls, and nothing in these declarations keeps
    ''' EndDatePicker's value at or after StartDatePicker's.
    ''' </summary>
    Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents TotalLabel2 As System.Windows.Forms.Label
    Friend WithEvents CategoryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents DetailsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents ResultLabel As System.Windows.Forms.Label
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' In Windows Forms, radio buttons clear each other only when they share the same parent
    ''' container. Whether these five options act as one group or several therefore depends on where
    ''' each is added, such as OptionsGroup.
    ''' </summary>
    Friend WithEvents YesOption As System.Windows.Forms.RadioButton
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NoOption As System.Windows.Forms.RadioButton
    Friend WithEvents MaleOption As System.Windows.Forms.RadioButton
    Friend WithEvents FemaleOption As System.Windows.Forms.RadioButton
    Friend WithEvents OtherOption As System.Windows.Forms.RadioButton
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterTextBox2 As System.Windows.Forms.TextBox
End Class
End Namespace
