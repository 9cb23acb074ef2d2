Namespace DataEntryApp
Partial Public NotInheritable Class DebtEntryForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Friend WithEvents CaptionLabel3 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel5 As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel6 As System.Windows.Forms.Label
    Friend WithEvents OriginalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxFive As System.Windows.Forms.ComboBox
    Friend WithEvents ContingencyAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel7 As System.Windows.Forms.Label
    Friend WithEvents TypeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePickerOne As System.Windows.Forms.DateTimePicker
    Friend WithEvents SalesmanPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBoxSix As System.Windows.Forms.ComboBox
    Friend WithEvents InterestPercentageBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxFourteen As System.Windows.Forms.CheckBox
    Friend WithEvents MakePayableToNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxThirteen As System.Windows.Forms.CheckBox
    Friend WithEvents DateAccountOpenedPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents DateChargedOffPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MakePayableToAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CaptionLabel2 As System.Windows.Forms.Label
    Friend WithEvents DatePlacedPicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents SoldDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MakePayableToCityBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBoxTwelve As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBoxEleven As System.Windows.Forms.CheckBox
    Friend WithEvents MakePayableToStateBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToZipBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTimer As System.Windows.Forms.Timer
    Friend WithEvents FirstTimer As System.Windows.Forms.Timer
#End Region

End Class
End Namespace
