Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private _components As System.ComponentModel.Container
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox13 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox12 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox11 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CheckBox10 As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents LabelBox60 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox191 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox190 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox189 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox188 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox187 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox186 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox185 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox184 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox183 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox182 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox181 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox180 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox179 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox178 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox177 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox176 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox175 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox174 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox173 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox172 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox171 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox170 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox169 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox168 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox167 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox166 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox165 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox164 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox163 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox162 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox161 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox160 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox159 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox158 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox157 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox156 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox155 As System.Windows.Forms.TextBox
    Friend WithEvents LetterBox154 As System.Windows.Forms.TextBox

    Public Sub New()
        InitializeComponent()
    End Sub
End Class
End Namespace
