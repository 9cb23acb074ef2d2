Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    Friend WithEvents FULLNAMEBOX As System.Windows.Forms.TextBox

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CLIENTBOX As System.Windows.Forms.TextBox
    Friend WithEvents PORTFOLIOBOX As System.Windows.Forms.TextBox
    Friend WithEvents SALESMANPERCENTAGEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Label61 As System.Windows.Forms.Label
End Class
End Namespace
