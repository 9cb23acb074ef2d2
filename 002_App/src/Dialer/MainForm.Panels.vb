' Declares the Dialer main form's controls as class-level fields: text boxes, panels, labels, a
' grid, a button, a timer, a tab page and two VbPowerPack controls. Each field is Friend and
' WithEvents, so other code in the assembly can reach the controls, and event handlers can bind to
' them.
Namespace Dialer
Partial Friend NotInheritable Class MainForm
  Inherits System.Windows.Forms.Form

  ''' <summary>
  ''' With WithEvents, a method with a Handles clause naming a field gets that control's events, and
  ''' assigning a new control to the field moves the binding to it.
  ''' </summary>
  Friend WithEvents FirstBox As System.Windows.Forms.TextBox
  Friend WithEvents SecondBox As System.Windows.Forms.TextBox
  Friend WithEvents ThirdBox As System.Windows.Forms.TextBox
  Friend WithEvents FirstPanel As System.Windows.Forms.Panel
  Friend WithEvents FourthBox2 As System.Windows.Forms.TextBox
  Friend WithEvents FifthBox As System.Windows.Forms.TextBox
  Friend WithEvents SecondPanel As System.Windows.Forms.Panel
  Friend WithEvents SixthBox As System.Windows.Forms.TextBox
  Friend WithEvents ThirdPanel As System.Windows.Forms.Panel
  Friend WithEvents FourthPanel As System.Windows.Forms.Panel
  Friend WithEvents FifthPanel As System.Windows.Forms.Panel
  ''' <summary>
  ''' This is the older DataGrid type, not DataGridView.
  ''' </summary>
  Friend WithEvents ResultGrid2 As System.Windows.Forms.DataGrid
  Friend WithEvents SeventhBox As System.Windows.Forms.TextBox
  Friend WithEvents ActionButton As System.Windows.Forms.Button
  ''' <summary>
  ''' Notifier and IconButton come from the VbPowerPack assembly, which must be referenced for this
  ''' class to compile.
  ''' </summary>
  Friend WithEvents Notifier As VbPowerPack.NotificationWindow
  ''' <summary>
  ''' A Windows Forms Timer raises Tick on the UI thread, so its handlers can update these controls
  ''' directly.
  ''' </summary>
  Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
  Friend WithEvents IconButton As VbPowerPack.ImageButton
  Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
  Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
  Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
  Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
  Friend WithEvents HintLabel As System.Windows.Forms.Label
  Friend WithEvents FooterLabel As System.Windows.Forms.Label
  Friend WithEvents EighthBox2 As System.Windows.Forms.TextBox
  Friend WithEvents NinthBox2 As System.Windows.Forms.TextBox
  Friend WithEvents TenthBox As System.Windows.Forms.TextBox
  Friend WithEvents EleventhBox2 As System.Windows.Forms.TextBox
  Friend WithEvents TwelfthBox As System.Windows.Forms.TextBox
  Friend WithEvents WarningLabel As System.Windows.Forms.Label
  Friend WithEvents InfoLabel2 As System.Windows.Forms.Label
  Friend WithEvents NoteLabel As System.Windows.Forms.Label

End Class
End Namespace
