Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These fields are declared WithEvents, so any handler bound with a Handles clause follows the
    ''' field. Assigning a new control moves the handler onto it. Setting a field to Nothing quietly
    ''' stops its handlers.
    ''' </summary>
    Friend WithEvents _jointExtraBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointFullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointAddress2Box As System.Windows.Forms.TextBox
    Friend WithEvents _jointCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointSocialBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointPrimaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointSecondaryPhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerCityBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerStateBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointEmployerZipBox As System.Windows.Forms.TextBox
    Friend WithEvents _claimStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents _claimTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents _jointBirthDateBox As System.Windows.Forms.TextBox
    Friend WithEvents _menuItem33 As System.Windows.Forms.MenuItem
    Friend WithEvents _panel1 As System.Windows.Forms.Panel
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread. A Tick handler can therefore read and
    ''' write these controls directly without Invoke, but a slow handler freezes the window until it
    ''' returns.
    ''' </summary>
    Friend WithEvents _timer7 As System.Windows.Forms.Timer
    Friend WithEvents _timer8 As System.Windows.Forms.Timer
    Friend WithEvents _timer9 As System.Windows.Forms.Timer
    Friend WithEvents _checkBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents _checkBox9 As System.Windows.Forms.CheckBox
    Friend WithEvents _menuItem35 As System.Windows.Forms.MenuItem
    Friend WithEvents _saveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents _timer10 As System.Windows.Forms.Timer
    Friend WithEvents _menuItem36 As System.Windows.Forms.MenuItem
    Friend WithEvents _menuItem37 As System.Windows.Forms.MenuItem
    Friend WithEvents _groupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents _radioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents _radioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents _menuItem38 As System.Windows.Forms.MenuItem
End Class
End Namespace
