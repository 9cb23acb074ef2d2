Namespace App.Export
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets handlers in other parts of this partial class attach through Handles
    ''' clauses. Assigning a new control to one of these fields moves its handlers to the new
    ''' instance.
    ''' </summary>
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox
    Friend WithEvents MainMenu As System.Windows.Forms.MainMenu
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents FirstButton As System.Windows.Forms.Button
    Friend WithEvents FirstMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents Progress As System.Windows.Forms.ProgressBar
    Friend WithEvents FirstPanel As System.Windows.Forms.Panel
    Friend WithEvents SecondMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents FirstImageButton As VbPowerPack.ImageButton
    Friend WithEvents FourthMenuItem As System.Windows.Forms.MenuItem
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread, so their handlers can update StatusBox,
    ''' Progress and the labels without Invoke. A slow handler freezes the form.
    ''' </summary>
    Friend WithEvents FirstTimer As System.Windows.Forms.Timer
    Friend WithEvents FifthMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SecondTimer As System.Windows.Forms.Timer
    Friend WithEvents ThirdTimer As System.Windows.Forms.Timer
    Friend WithEvents SixthButton As System.Windows.Forms.Button
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents FourthTimer As System.Windows.Forms.Timer
    Friend WithEvents SeventhButton As System.Windows.Forms.Button
    Friend WithEvents ExcludeNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents ExcludeStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondPanel As System.Windows.Forms.Panel
    Friend WithEvents SortLabel As System.Windows.Forms.Label
    Friend WithEvents NinthButton As System.Windows.Forms.Button
    Friend WithEvents TenthButton As System.Windows.Forms.Button
    Friend WithEvents EleventhButton As System.Windows.Forms.Button
    Friend WithEvents ThirdPanel As System.Windows.Forms.Panel

End Class
End Namespace
