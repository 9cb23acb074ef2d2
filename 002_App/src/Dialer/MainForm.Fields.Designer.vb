Namespace Dialer
    Partial NotInheritable Class MainForm
        Inherits System.Windows.Forms.Form

        Friend WithEvents LabelSlot11 As System.Windows.Forms.Label
        Friend WithEvents NameBox2 As System.Windows.Forms.TextBox
        Friend WithEvents SubmitButton As System.Windows.Forms.Button
        Friend WithEvents StatusLabel3 As System.Windows.Forms.Label
        Friend WithEvents EmailBox3 As System.Windows.Forms.TextBox
        Friend WithEvents TitleLabel3 As System.Windows.Forms.Label
        Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
        Friend WithEvents NotesBox As System.Windows.Forms.TextBox
        Friend WithEvents CaptionLabel As System.Windows.Forms.Label
        Friend WithEvents FooterLabel2 As System.Windows.Forms.Label
        Friend WithEvents ErrorLabel As System.Windows.Forms.Label
        Friend WithEvents PhoneBox2 As System.Windows.Forms.TextBox
        Friend WithEvents AddressBox3 As System.Windows.Forms.TextBox
        Friend WithEvents CancelButton2 As System.Windows.Forms.Button
        Friend WithEvents HintLabel2 As System.Windows.Forms.Label
        Friend WithEvents SummaryLabel As System.Windows.Forms.Label
        Friend WithEvents DetailLabel As System.Windows.Forms.Label
        Friend WithEvents ValueLabel As System.Windows.Forms.Label
        Friend WithEvents SearchBox As System.Windows.Forms.TextBox
        Friend WithEvents FilterBox As System.Windows.Forms.TextBox
        Friend WithEvents ProgressLabel As System.Windows.Forms.Label
        Friend WithEvents InfoLabel3 As System.Windows.Forms.Label
        Friend WithEvents CodeBox2 As System.Windows.Forms.TextBox
        Friend WithEvents WarningLabel2 As System.Windows.Forms.Label
        Friend WithEvents UserBox As System.Windows.Forms.TextBox
        Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
        Friend WithEvents QueryBox As System.Windows.Forms.TextBox
        Friend WithEvents DetailsTab2 As System.Windows.Forms.TabPage
        Friend WithEvents OkButton As System.Windows.Forms.Button
        Friend WithEvents ResetButton As System.Windows.Forms.Button
        Friend WithEvents ApplyButton As System.Windows.Forms.Button
    End Class
End Namespace
