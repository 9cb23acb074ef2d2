Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Panel12 As System.Windows.Forms.Panel
    Friend WithEvents DIALERJOINTLASTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents DIALERJOINTFIRSTNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents DIALERCODEBTOR2FULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents DIALERCODEBTOR1FULLNAMEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Timer13 As System.Windows.Forms.Timer
    Friend WithEvents Panel11 As System.Windows.Forms.Panel
    Friend WithEvents Panel10 As System.Windows.Forms.Panel
    Friend WithEvents CUSTOMBOX1 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX2 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX3 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX4 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX5 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX6 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX7 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX8 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX9 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX10 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX11 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX12 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX13 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX14 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX15 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX16 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX17 As System.Windows.Forms.TextBox
    Friend WithEvents CUSTOMBOX18 As System.Windows.Forms.TextBox
End Class
End Namespace
