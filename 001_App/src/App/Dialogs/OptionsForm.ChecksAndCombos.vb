' Declares the options form's timer, three check boxes, three combo boxes and panel as WithEvents
' fields, so Handles clauses can wire up their events.
Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handlers can update these
    ''' controls directly.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents PrimaryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondaryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents TertiaryCheck As System.Windows.Forms.CheckBox
    Friend WithEvents PrimaryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents SecondaryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents TertiaryCombo As System.Windows.Forms.ComboBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel

End Class
End Namespace
