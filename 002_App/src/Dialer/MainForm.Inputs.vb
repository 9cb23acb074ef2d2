Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Because these fields are WithEvents, Handles clauses in other parts of this class attach to
    ''' whichever control the field holds. Assigning a new control moves those handlers to it, and
    ''' setting the field to Nothing detaches them.
    ''' </summary>
    Friend WithEvents NameInput As System.Windows.Forms.TextBox
    Friend WithEvents FirstInput As System.Windows.Forms.TextBox
    Friend WithEvents SecondInput As System.Windows.Forms.TextBox
    Friend WithEvents ThirdInput As System.Windows.Forms.TextBox
    Friend WithEvents FourthInput As System.Windows.Forms.TextBox
    Friend WithEvents SubmitButton2 As System.Windows.Forms.Button
    Friend WithEvents CancelButton3 As System.Windows.Forms.Button
    Friend WithEvents SearchInput As System.Windows.Forms.TextBox
    Friend WithEvents ResetButton2 As System.Windows.Forms.Button
    Friend WithEvents FilterInput As System.Windows.Forms.TextBox
    Friend WithEvents TitleInput As System.Windows.Forms.TextBox
    Friend WithEvents NoteInput As System.Windows.Forms.TextBox
    Friend WithEvents PathInput As System.Windows.Forms.TextBox
    Friend WithEvents ModeInput As System.Windows.Forms.TextBox
    Friend WithEvents CodeInput As System.Windows.Forms.TextBox
    Friend WithEvents LabelInput As System.Windows.Forms.TextBox
    Friend WithEvents RangeInput As System.Windows.Forms.TextBox
    Friend WithEvents OwnerInput As System.Windows.Forms.TextBox
    Friend WithEvents ContactInput As System.Windows.Forms.TextBox
    Friend WithEvents EmailInput As System.Windows.Forms.TextBox
    Friend WithEvents PhoneInput As System.Windows.Forms.TextBox
    Friend WithEvents AddressInput As System.Windows.Forms.TextBox
    Friend WithEvents CityInput As System.Windows.Forms.TextBox
    Friend WithEvents ZipInput As System.Windows.Forms.TextBox
    Friend WithEvents RegionInput As System.Windows.Forms.TextBox
    Friend WithEvents CountryInput As System.Windows.Forms.TextBox
    Friend WithEvents ProfileInput As System.Windows.Forms.TextBox
    Friend WithEvents ArchiveInput As System.Windows.Forms.TextBox
    Friend WithEvents TagInput As System.Windows.Forms.TextBox
    Friend WithEvents ImportInput As System.Windows.Forms.TextBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    ''' <summary>
    ''' This Windows Forms timer raises Tick on the UI thread, so its handler can update these
    ''' controls directly. A slow handler freezes the window until it returns.
    ''' </summary>
    Friend WithEvents RefreshTimer2 As System.Windows.Forms.Timer
    Friend WithEvents ErrorInput As System.Windows.Forms.TextBox
    Friend WithEvents StatusInput As System.Windows.Forms.TextBox

End Class
End Namespace
