Namespace App.Ui
    Partial Public NotInheritable Class MainForm2
        Inherits System.Windows.Forms.Form

        ''' <summary>
        ''' WithEvents lets Handles clauses in the other parts bind to these fields. Assigning a new
        ''' control to a field moves those handlers to it.
        ''' </summary>
        Friend WithEvents HeaderLabel2 As Label
        Friend WithEvents TitleLabel As Label
        Friend WithEvents IconButton2 As VbPowerPack.ImageButton
        Friend WithEvents OkButton As Button
        Friend WithEvents CancelButton2 As Button
        Friend WithEvents ApplyButton As Button
        ''' <summary>
        ''' Form already has a Boolean HelpButton property. Shadows hides it, so inside this class
        ''' HelpButton means this Button, and the caption help-button setting must go through
        ''' MyBase.
        ''' </summary>
        Friend Shadows WithEvents HelpButton As Button
        Friend WithEvents ResetButton As Button
        Friend WithEvents BrowseButton As Button
        Friend WithEvents RefreshButton As Button
        Friend WithEvents SaveButton As Button
        Friend WithEvents MessageLabel As Label
        Friend WithEvents DescriptionLabel As Label
        Friend WithEvents NameTextBox As TextBox
        Friend WithEvents CloseButton As Button
        Friend WithEvents PathTextBox As TextBox
        Friend WithEvents PortTextBox As TextBox
        Friend WithEvents UserTextBox As TextBox
        Friend WithEvents PasswordTextBox As TextBox
        Friend WithEvents EmailTextBox As TextBox
        Friend WithEvents PhoneTextBox As TextBox
        Friend WithEvents AddressTextBox As TextBox
        Friend WithEvents CityTextBox As TextBox
        Friend WithEvents ZipTextBox As TextBox
        Friend WithEvents NoteLabel As Label
        Friend WithEvents StatusLabel As Label
        Friend WithEvents EnableCheckBox As CheckBox
        Friend WithEvents WarningLabel As Label
        Friend WithEvents SearchTextBox As TextBox
        Friend WithEvents LogTextBox As TextBox

    End Class
End Namespace
