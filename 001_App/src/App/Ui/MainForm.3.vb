Namespace App.Ui
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' WithEvents lets handlers attach to these fields through Handles clauses. Assigning a new
    ''' control to a field moves those handlers to the new instance, and renaming a field breaks
    ''' every Handles clause that names it.
    ''' </summary>
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents OtherAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CardNameBox As System.Windows.Forms.TextBox
    Friend WithEvents OtherNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CardExpirationYearBox As System.Windows.Forms.TextBox
    Friend WithEvents CardExpirationMonthBox As System.Windows.Forms.TextBox
    Friend WithEvents CardZipCodeBox As System.Windows.Forms.TextBox
    Friend WithEvents ThreeDigitNumberBox As System.Windows.Forms.TextBox

    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two controls are VbPowerPack types, not Windows Forms ones, so this form only builds
    ''' and loads with that library referenced.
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
    Friend WithEvents PaymentAmountPositiveBox As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel


End Class
End Namespace
