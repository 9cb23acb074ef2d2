Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label91 As System.Windows.Forms.Label
    Friend WithEvents CoDebtor2Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CoDebtor2SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents Label92 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents FullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents CoDebtor2FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2CityBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2StateBox As System.Windows.Forms.TextBox
    Friend WithEvents CoDebtor2ZipBox As System.Windows.Forms.TextBox
End Class
End Namespace
