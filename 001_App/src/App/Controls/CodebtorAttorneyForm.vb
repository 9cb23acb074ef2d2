Namespace App.Controls
    Partial Public NotInheritable Class CodebtorAttorneyForm
        Inherits Form

        ''' <summary>
        ''' Declared WithEvents, so every Handles clause on one of these fields follows the control
        ''' the field holds: assigning a new control detaches the handler from the old one and
        ''' attaches it to the new. Setting a field to Nothing leaves it handled by nothing.
        ''' </summary>
        Friend WithEvents _stateBox As TextBox
        Friend WithEvents _zipBox As TextBox
        Friend WithEvents _socialSecurityNumberBox As TextBox
        Friend WithEvents _creditorBox As TextBox
        Friend WithEvents _debtTypeBox As TextBox
        Friend WithEvents _originalBalanceBox As TextBox
        Friend WithEvents _accountNumberBox As TextBox
        Friend WithEvents _lastPaymentAmountBox As TextBox
        Friend WithEvents _lastPaymentDateBox As TextBox
        Friend WithEvents _currentBalanceBox As TextBox
        Friend WithEvents _makePayableToBox As TextBox
        ''' <summary>
        ''' Friend access lets any code in the same assembly read these controls or replace them.
        ''' </summary>
        Friend WithEvents _progressBar1 As ProgressBar
        Friend WithEvents _checkBox1 As CheckBox
        Friend WithEvents _comboBox2 As ComboBox
        Friend WithEvents _checkBox2 As CheckBox
        Friend WithEvents _comboBox4 As ComboBox
        Friend WithEvents _checkBox4 As CheckBox
        Friend WithEvents _comboBox5 As ComboBox
        Friend WithEvents _checkBox5 As CheckBox
        Friend WithEvents _comboBox6 As ComboBox
        Friend WithEvents _checkBox6 As CheckBox
        Friend WithEvents _address2Box As TextBox
        Friend WithEvents _middleNameBox As TextBox
        Friend WithEvents _fullNameBox As TextBox
        Friend WithEvents _attorneyLettersBox As TextBox
        Friend WithEvents _codebtor1AddressBox As TextBox
        Friend WithEvents _codebtor1Address2Box As TextBox
        Friend WithEvents _codebtor1CityBox As TextBox
        Friend WithEvents _codebtor1StateBox As TextBox
        Friend WithEvents _codebtor1ZipBox As TextBox
        Friend WithEvents _codebtor1FirstNameBox As TextBox
        Friend WithEvents _codebtor1MiddleNameBox As TextBox
        Friend WithEvents _codebtor1LastNameBox As TextBox
        Friend WithEvents _codebtor1SocialSecurityNumberBox As TextBox
        Friend WithEvents _codebtor2AddressBox As TextBox
        Friend WithEvents _codebtor2Address2Box As TextBox

    End Class
End Namespace
