Namespace Billing
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AmountPanel As System.Windows.Forms.Panel
    Friend WithEvents SummaryPanel As System.Windows.Forms.Panel
    Friend WithEvents ButtonPanel As System.Windows.Forms.Panel
    Friend WithEvents HeaderPanel As System.Windows.Forms.Panel
    Friend WithEvents PrintMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents HelpMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ClearMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents BirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents ReportMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PostPaymentLetterBox As System.Windows.Forms.TextBox
    Friend WithEvents ReversePaymentLetterBox As System.Windows.Forms.TextBox
    Friend WithEvents PostPaymentLetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents ReversePaymentLetterNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentAmountPositiveBox As System.Windows.Forms.TextBox
    Friend WithEvents CreditCardEnabledBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents NavigationPanel As System.Windows.Forms.Panel
    Friend WithEvents ReverseBox As System.Windows.Forms.TextBox
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents DetailsPanel2 As System.Windows.Forms.Panel
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
    Friend WithEvents AttorneyLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionsPanel As System.Windows.Forms.Panel
End Class
End Namespace
