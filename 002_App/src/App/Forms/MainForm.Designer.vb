Namespace App.Forms
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents FireBox As System.Windows.Forms.TextBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    ' The schedule toggle OnPollTick and ResetSchedule read ("Hide Actions"/"Show Actions"); no
    ' part lays it out, so it stays off the form.
    Friend WithEvents ScanBox As New System.Windows.Forms.TextBox
    Friend WithEvents BrowseButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents CommentBox As System.Windows.Forms.TextBox
    Friend WithEvents CommentLabel As System.Windows.Forms.Label
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents NameBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents ResultsGrid As System.Windows.Forms.DataGrid
    Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
    Friend WithEvents VersionLabel As System.Windows.Forms.Label
    Friend WithEvents OkButton As System.Windows.Forms.Button
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesLabel As System.Windows.Forms.Label
    Friend WithEvents UserBox As System.Windows.Forms.TextBox
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents LogoImage As System.Windows.Forms.PictureBox
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents SubmitButton2 As System.Windows.Forms.Button
    Friend WithEvents BrowseButton2 As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents ShippingGroup As System.Windows.Forms.GroupBox
    Friend WithEvents OptionYes As System.Windows.Forms.RadioButton
    Friend WithEvents TotalBox As System.Windows.Forms.TextBox
    Friend WithEvents OptionNo As System.Windows.Forms.RadioButton
    Friend WithEvents OptionMaybe As System.Windows.Forms.RadioButton
    Friend WithEvents OptionDefault As System.Windows.Forms.RadioButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents ResultBox As System.Windows.Forms.TextBox
    Friend WithEvents ImportBox As System.Windows.Forms.TextBox
    Friend WithEvents ExportBox As System.Windows.Forms.TextBox
    Friend WithEvents BackupBox As System.Windows.Forms.TextBox
    Friend WithEvents LogBox As System.Windows.Forms.TextBox
    Friend WithEvents SaveBox As System.Windows.Forms.TextBox
    Friend WithEvents LoadBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents ShowBox As System.Windows.Forms.TextBox
    Friend WithEvents ApplyBox As System.Windows.Forms.TextBox
    Friend WithEvents CancelBox As System.Windows.Forms.TextBox
    Friend WithEvents ClearBox As System.Windows.Forms.TextBox
    Friend WithEvents PreviewBox As System.Windows.Forms.TextBox
    Friend Shadows WithEvents HelpButton As System.Windows.Forms.Button
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents RunButton As VbPowerPack.ImageButton
    Friend WithEvents HeaderBox As System.Windows.Forms.TextBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents FooterBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabelBox As System.Windows.Forms.TextBox
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
End Class
End Namespace
