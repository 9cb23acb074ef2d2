' Declares the controls of the partial OptionsForm as fields: text boxes, two Windows Forms
' timers, two panels, a group box, check boxes and a status label. This part only declares them.
' It does not create, place or wire any control, so each field stays Nothing until something
' assigns it. Because the fields use WithEvents, a handler with a Handles clause on a field is
' attached when a control is assigned to that field, and moves to the new control when the field
' is reassigned. The VB alias lets Microsoft.VisualBasic members be written with a VB. prefix.
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Threading


Namespace App.Grids
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Friend makes these fields reachable from any code in the same assembly, not only from inside
    ''' this form.
    ''' </summary>
    Friend WithEvents PrimaryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ServerAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents UserNameBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    Friend WithEvents DatabaseNameBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeoutBox As System.Windows.Forms.TextBox
    Friend WithEvents RetryCountBox As System.Windows.Forms.TextBox
    Friend WithEvents LogPathBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents ExportPathBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportPathBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox
    Friend WithEvents ErrorBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderBox As System.Windows.Forms.TextBox
    Friend WithEvents FooterBox As System.Windows.Forms.TextBox
    Friend WithEvents PrefixBox As System.Windows.Forms.TextBox
    Friend WithEvents SuffixBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorCodeBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A System.Windows.Forms.Timer raises Tick on the UI thread, so its handlers can touch these
    ''' controls directly. It does not tick until Enabled is set to True or Start is called.
    ''' </summary>
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents EnableLoggingCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EnableSoundCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ShowTooltipsCheck As System.Windows.Forms.CheckBox
    Friend WithEvents AutoConnectCheck As System.Windows.Forms.CheckBox
    Friend WithEvents CompressCheck As System.Windows.Forms.CheckBox
    Friend WithEvents EncryptCheck As System.Windows.Forms.CheckBox
    Friend WithEvents VerboseCheck As System.Windows.Forms.CheckBox
    Friend WithEvents DebugCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ReadOnlyCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ArchiveCheck As System.Windows.Forms.CheckBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
End Class
End Namespace
