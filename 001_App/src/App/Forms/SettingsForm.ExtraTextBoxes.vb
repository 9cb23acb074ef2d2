Namespace App.Forms
Partial Public NotInheritable Class SettingsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets any method of this partial class bind to these text boxes' events through a
    ''' Handles clause.
    ''' </summary>
    Friend WithEvents ExtraTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox2 As System.Windows.Forms.TextBox
End Class
End Namespace
