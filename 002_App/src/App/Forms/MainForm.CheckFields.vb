' Declares the main window's check, bank and payment controls as Friend WithEvents fields, so
' other code in the assembly can read them and methods with Handles clauses receive their events.
Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each WithEvents field is backed by a property, so assigning a new control moves any
    ''' Handles-bound handlers from the old instance to the new one.
    ''' </summary>
    Friend WithEvents radioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents button8 As System.Windows.Forms.Button
    Friend WithEvents textBox15 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These text boxes hold the details of one check and its issuing bank; Friend access lets
    ''' other types in the same assembly read their Text directly.
    ''' </summary>
    Friend WithEvents transactionDateBox As System.Windows.Forms.TextBox
    Friend WithEvents checkNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents accountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents routingNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents amountBox As System.Windows.Forms.TextBox
    Friend WithEvents nameOnCheckBox As System.Windows.Forms.TextBox
    Friend WithEvents checkAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents checkCityBox As System.Windows.Forms.TextBox
    Friend WithEvents checkStateBox As System.Windows.Forms.TextBox
    Friend WithEvents checkZipBox As System.Windows.Forms.TextBox
    Friend WithEvents bankNameBox As System.Windows.Forms.TextBox
    Friend WithEvents bankAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents bankCityBox As System.Windows.Forms.TextBox
    Friend WithEvents bankStateBox As System.Windows.Forms.TextBox
    Friend WithEvents bankZipBox As System.Windows.Forms.TextBox
    Friend WithEvents idBox As System.Windows.Forms.TextBox
    Friend WithEvents paymentCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents paymentMethodBox As System.Windows.Forms.TextBox
    Friend WithEvents bankPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents button9 As System.Windows.Forms.Button
    Friend WithEvents label18 As System.Windows.Forms.Label
    ''' <summary>
    ''' This control's type comes from the VbPowerPack library, not System.Windows.Forms.
    ''' </summary>
    Friend WithEvents imageButton1 As VbPowerPack.ImageButton
    Friend WithEvents paymentStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' These routing-bank boxes are declared separately from the bankName, bankCity and bankState
    ''' boxes above.
    ''' </summary>
    Friend WithEvents routingBankNameBox As System.Windows.Forms.TextBox
    Friend WithEvents routingBankCityBox As System.Windows.Forms.TextBox
    Friend WithEvents routingBankStateBox As System.Windows.Forms.TextBox
    Friend WithEvents label12 As System.Windows.Forms.Label
    Friend WithEvents button10 As System.Windows.Forms.Button
    Friend WithEvents panel2 As System.Windows.Forms.Panel
    ''' <summary>
    ''' A field without New, like this one, stays Nothing until a control is assigned to it.
    ''' </summary>
    Friend WithEvents button11 As System.Windows.Forms.Button
    ' Opens RecordForm, which reads this form's shared boxes (RecordForm.vb:98-122).
    Friend WithEvents RecordButton As New System.Windows.Forms.Button
End Class
End Namespace
