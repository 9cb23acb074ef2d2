Namespace DataEntry
Partial Public NotInheritable Class ExportForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Each WithEvents field rewires its Handles-clause handlers whenever it is assigned, so
    ''' swapping in a new control instance detaches the handlers from the old one and attaches them
    ''' to the new one.
    ''' </summary>
    Friend WithEvents ActionButton As System.Windows.Forms.Button
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread through the message loop, so its handlers
    ''' can touch these controls directly, but ticks are delayed while that thread is busy.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents SettingsTab As System.Windows.Forms.TabPage
    ''' <summary>
    ''' DataGrid is the older grid control, not DataGridView, and binds through its DataSource and
    ''' DataMember properties.
    ''' </summary>
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
    ''' <summary>
    ''' Shadows hides Form.CancelButton, the property naming the button that Esc clicks. Inside this
    ''' class the name means this Button, so setting that property needs MyBase.CancelButton.
    ''' </summary>
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Shadows hides the Boolean Form.HelpButton that shows the title-bar help button; reach it
    ''' through MyBase.HelpButton.
    ''' </summary>
    Friend Shadows WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PathTextBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents HostTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PortTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeoutTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SecondaryProgress As System.Windows.Forms.ProgressBar
    ''' <summary>
    ''' Like RefreshTimer, this timer ticks on the UI thread and only while Enabled is True.
    ''' </summary>
    Friend WithEvents IdleTimer As System.Windows.Forms.Timer
    Friend WithEvents FooterPanel As System.Windows.Forms.Panel
    Friend WithEvents EnableCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents PasswordTextBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    Friend WithEvents LogTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ShowHiddenCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' This is also a DataGrid, so the same binding rules as ResultsGrid apply.
    ''' </summary>
    Friend WithEvents DetailGrid As System.Windows.Forms.DataGrid
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    ''' <summary>
    ''' OpenFileDialog only chooses a path and opens no file; ShowDialog returns DialogResult.OK
    ''' when the user confirms a choice.
    ''' </summary>
    Friend WithEvents FileDialog As System.Windows.Forms.OpenFileDialog
End Class
End Namespace
