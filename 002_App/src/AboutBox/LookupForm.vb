' Declares the controls of a Windows Forms dialog as WithEvents fields, plus a component container
' and two Shared fields. The constructor runs InitializeComponent, and Dispose releases the
' container before the base form cleans up. The Shared fields belong to the class rather than to
' any one form instance.
Namespace AboutBox
Partial Friend NotInheritable Class LookupForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' In Visual Basic, assigning a new control to a WithEvents field detaches Handles-clause
    ''' handlers from the old control and attaches them to the new one. Until a field is assigned,
    ''' it is Nothing.
    ''' </summary>
    Friend WithEvents PrimaryOptionButton As System.Windows.Forms.RadioButton
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ExportOptionButton As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents FirstOptionButton As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents HelpPicture As System.Windows.Forms.PictureBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents DetailOptionButton As System.Windows.Forms.RadioButton
    Friend WithEvents LogoPicture As System.Windows.Forms.PictureBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox

    'Required by the Windows Form Designer
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Shared fields keep one value per process. Every LookupForm instance sees the same value, and
    ''' code can read them without creating a form. Dispose never resets them, so their values
    ''' outlive any single form.
    ''' </summary>
    Public Shared _sharedText As String
    Public Shared _sharedCheckBox As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Every control field stays Nothing until InitializeComponent runs. Any setup code added to
    ''' this constructor must therefore come after that call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True for an explicit Dispose call and False during finalization, when other
        ' managed objects must not be touched. The Nothing check skips a container that was never
        ' created.
        If disposing AndAlso _components IsNot Nothing Then
            _components.Dispose()
        End If
        ' This runs on both paths. It lets the base Form release its window handle and dispose its
        ' child controls after this class has cleaned up its own container.
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
