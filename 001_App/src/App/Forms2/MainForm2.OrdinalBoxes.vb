Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses in this class bind to these fields. Assigning a different
    ''' control to a field moves its handlers to the new instance and unhooks the old one.
    ''' </summary>
    Friend WithEvents FirstLabel As System.Windows.Forms.Label
    Friend WithEvents SecondLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdLabel As System.Windows.Forms.Label
    Friend WithEvents FourthLabel As System.Windows.Forms.Label
    Friend WithEvents FifthLabel As System.Windows.Forms.Label
    Friend WithEvents SixthLabel As System.Windows.Forms.Label
    Friend WithEvents SeventhLabel As System.Windows.Forms.Label
    Friend WithEvents EighthLabel As System.Windows.Forms.Label
    Friend WithEvents NinthLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' These fields start as Nothing, so touching a box before it is assigned throws
    ''' NullReferenceException. Friend access lets any code in this assembly read or change their
    ''' text.
    ''' </summary>
    Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NinthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EleventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwelfthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FourteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents FifteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventeenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EighteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NineteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentiethTextBox As System.Windows.Forms.TextBox
End Class
End Namespace
