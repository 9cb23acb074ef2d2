Namespace DataEntry
Partial Public NotInheritable Class DataEntryForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents AdjustmentsBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MyNewCurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
End Class
End Namespace
