Namespace App.Grids
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents _menuItem12 As System.Windows.Forms.MenuItem
    Friend WithEvents _imageButton1 As VbPowerPack.ImageButton
    Friend WithEvents _progressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents _calculateInterestBox As System.Windows.Forms.TextBox
    Friend WithEvents _calculateInterestLabel As System.Windows.Forms.Label
    Friend WithEvents _button2 As System.Windows.Forms.Button
    Friend WithEvents _label53 As System.Windows.Forms.Label
    Friend WithEvents _label54 As System.Windows.Forms.Label
    Friend WithEvents _label55 As System.Windows.Forms.Label
    Friend WithEvents _comboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents _button39 As System.Windows.Forms.Button
    Friend WithEvents _label56 As System.Windows.Forms.Label
    Friend WithEvents _percentBox As System.Windows.Forms.TextBox
    Friend WithEvents _timer1 As System.Windows.Forms.Timer
    Friend WithEvents _middleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _timer2 As System.Windows.Forms.Timer
    Friend WithEvents _address2Box As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor1MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _dateAccountOpenedBox As System.Windows.Forms.TextBox
    Friend WithEvents _counterLabel As System.Windows.Forms.Label
    Friend WithEvents _menuItem13 As System.Windows.Forms.MenuItem
    Friend WithEvents _menuItem14 As System.Windows.Forms.MenuItem
    Friend WithEvents _codebtor1Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents _codebtor2Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents _timer3 As System.Windows.Forms.Timer
    Friend WithEvents _menuItem15 As System.Windows.Forms.MenuItem
    Friend WithEvents _menuItem16 As System.Windows.Forms.MenuItem
    Friend WithEvents _timer4 As System.Windows.Forms.Timer
    Friend WithEvents _principalBox As System.Windows.Forms.TextBox
    Friend WithEvents _label57 As System.Windows.Forms.Label
    Friend WithEvents _label58 As System.Windows.Forms.Label
    Friend WithEvents _button40 As System.Windows.Forms.Button
    Friend WithEvents _judgementFeesBox As System.Windows.Forms.TextBox
End Class
End Namespace
