' Declares the main billing window's controls as fields visible across the assembly: text boxes
' for payment, debt, bank, check, card and name details, plus one label and one button. Each field
' is WithEvents, so any handler declared with a Handles clause on it follows whichever control is
' currently assigned, and replacing a control moves those handlers with it. Partial merges these
' fields into the single MainForm type. Nothing here creates or positions the controls, so every
' field is Nothing until it is assigned.
Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' TextBox is written without its namespace, so it must resolve through an import to the same
    ''' System.Windows.Forms.TextBox that the other fields name in full.
    ''' </summary>
    Friend WithEvents _typeOfPaymentBox As TextBox
    Friend WithEvents _originalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents _typeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _cardTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentAmountFormatBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents _emailAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _payorNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _clientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _portfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents _paymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents _assignedToBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _bankPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkRoutingNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _checkAccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _cardNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents _securityCodeBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The expiration date is held as plain text, so the field type itself does no date parsing or
    ''' checking.
    ''' </summary>
    Friend WithEvents _cardExpirationDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _cardAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _cardZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _label15 As System.Windows.Forms.Label
    Friend WithEvents _statusNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _button11 As System.Windows.Forms.Button
    Friend WithEvents _middleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _fullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _address2Box As System.Windows.Forms.TextBox

End Class
End Namespace
