Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents ProgressBar3 As System.Windows.Forms.ProgressBar
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents DEBTORIDBOX As System.Windows.Forms.TextBox
    Friend WithEvents NEWADDRESSFLAGBOX As System.Windows.Forms.TextBox
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents MRTFLAGBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAILTO1ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAILTO2ADDRESSBOX As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents MAILTOCITYBOX As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents MAILTOSTATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents MAILTOZIPBOX As System.Windows.Forms.TextBox
    Friend WithEvents DPVBOX As System.Windows.Forms.TextBox
    Friend WithEvents ZIP4UPDATEBOX As System.Windows.Forms.TextBox
    Friend WithEvents Timer5 As System.Windows.Forms.Timer
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
End Class
End Namespace
