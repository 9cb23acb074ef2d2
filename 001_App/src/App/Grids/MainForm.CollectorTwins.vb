' Holds the Windows Forms controls for the collector section of a sealed main form: text boxes for
' a contingency amount, a salesman percentage and a make-payable-to name and address, plus
' numbered labels, combo boxes and buttons. Each control is only a Friend WithEvents field here,
' so each stays Nothing until it is created and assigned.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because the field is WithEvents, assigning a new box moves any Handles-bound handlers from
    ''' the old box to the new one.
    ''' </summary>
    Friend WithEvents _contingencyAmountCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _label27 As System.Windows.Forms.Label

    Friend WithEvents _label28 As System.Windows.Forms.Label

    Friend WithEvents _comboBox1 As System.Windows.Forms.ComboBox

    Friend WithEvents _button23 As System.Windows.Forms.Button

    Friend WithEvents _button24 As System.Windows.Forms.Button

    Friend WithEvents _label29 As System.Windows.Forms.Label

    ''' <summary>
    ''' The percentage arrives as the text box's raw string Text, with no parsing or range check at
    ''' this level.
    ''' </summary>
    Friend WithEvents _salesmanPercentageCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _button25 As System.Windows.Forms.Button

    Friend WithEvents _label30 As System.Windows.Forms.Label

    Friend WithEvents _label31 As System.Windows.Forms.Label

    Friend WithEvents _label32 As System.Windows.Forms.Label

    Friend WithEvents _label33 As System.Windows.Forms.Label

    Friend WithEvents _comboBox2 As System.Windows.Forms.ComboBox

    Friend WithEvents _label34 As System.Windows.Forms.Label

    Friend WithEvents _button26 As System.Windows.Forms.Button

    Friend WithEvents _label35 As System.Windows.Forms.Label

    Friend WithEvents _button27 As System.Windows.Forms.Button

    Friend WithEvents _label36 As System.Windows.Forms.Label

    Friend WithEvents _button28 As System.Windows.Forms.Button

    Friend WithEvents _button29 As System.Windows.Forms.Button

    Friend WithEvents _label37 As System.Windows.Forms.Label

    Friend WithEvents _button30 As System.Windows.Forms.Button

    Friend WithEvents _label38 As System.Windows.Forms.Label

    Friend WithEvents _button31 As System.Windows.Forms.Button

    Friend WithEvents _label39 As System.Windows.Forms.Label

    Friend WithEvents _button32 As System.Windows.Forms.Button

    Friend WithEvents _label40 As System.Windows.Forms.Label

    ''' <summary>
    ''' Name, zip, state, city and address are separate boxes, so a full payee comes from five Text
    ''' values. On screen, tab order follows TabIndex, not the order they are declared here.
    ''' </summary>
    Friend WithEvents _makePayableToNameCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _makePayableToZipCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _makePayableToStateCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _makePayableToCityCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _makePayableToAddressCollectorBox As System.Windows.Forms.TextBox

    Friend WithEvents _button33 As System.Windows.Forms.Button
End Class
End Namespace
