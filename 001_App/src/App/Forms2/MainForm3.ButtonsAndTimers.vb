Namespace App.Forms2
    Partial Public NotInheritable Class MainForm3
        Inherits Form

        ''' <summary>
        ''' WithEvents lets methods with a Handles clause on this field receive its events, and
        ''' assigning another Button moves those handlers from the old button to the new one.
        ''' </summary>
        Friend WithEvents SubmitButton As Button

        Friend WithEvents ImageAction As VbPowerPack.ImageButton

        ''' <summary>
        ''' AutoSaveTimer and PollTimer are separate fields, so a Handles clause on one never fires
        ''' for the other, and each can be started or stopped on its own.
        ''' </summary>
        Friend WithEvents AutoSaveTimer As Timer

        Friend WithEvents ExportDialog As SaveFileDialog

        Friend WithEvents LoadProgress As ProgressBar

        ''' <summary>
        ''' Shadows hides Form.CancelButton, so this name on MainForm3 refers to this field rather
        ''' than to the form's Escape-key button. Assigning it does not make Escape click the
        ''' button.
        ''' </summary>
        Friend Shadows WithEvents CancelButton As Button

        Friend WithEvents PollTimer As Timer

        Friend WithEvents NameBox As TextBox

        Friend WithEvents EmailBox2 As TextBox

        Friend WithEvents PhoneBox2 As TextBox

        Friend WithEvents CityBox2 As TextBox

        Friend WithEvents ZipBox2 As TextBox

        Friend WithEvents CountryBox2 As TextBox

        Friend WithEvents FaxBox As TextBox

        Friend WithEvents UrlBox As TextBox

        Friend WithEvents TitleBox2 As TextBox

        Friend WithEvents NoteBox As TextBox

        Friend WithEvents CodeBox2 As TextBox

        Friend WithEvents KeyBox As TextBox

        Friend WithEvents TokenBox As TextBox

        ''' <summary>
        ''' Friend access lets any code in the same assembly read or replace these boxes, not only
        ''' this form.
        ''' </summary>
        Friend WithEvents SecretBox As TextBox

        Friend WithEvents UserBox As TextBox

        Friend WithEvents PasswordBox2 As TextBox

        Friend WithEvents SearchBox As TextBox

        Friend WithEvents FilterBox As TextBox

        Friend WithEvents FooterPanel As Panel

        Friend WithEvents HeaderPanel As Panel

        Friend WithEvents HintLabel As Label

        ''' <summary>
        ''' Each field is Nothing until a control is assigned, and Handles clauses bound to it take
        ''' effect only from then.
        ''' </summary>
        Friend WithEvents ModeRadio As RadioButton

        Friend WithEvents ViewRadio As RadioButton

    End Class
End Namespace
