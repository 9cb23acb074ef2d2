' Declares part of the MainForm4 form: labels, text boxes, a tab page and a button, each as a
' WithEvents field so handlers can attach to it through Handles clauses.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field starts as Nothing. Assigning a control hooks it to any Handles-clause handlers
    ''' for that field, and reassigning first unhooks the previous control.
    ''' </summary>
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel2 As System.Windows.Forms.Label
    Friend WithEvents DetailLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents HintLabel As System.Windows.Forms.Label
    Friend WithEvents CaptionLabel As System.Windows.Forms.Label
    Friend WithEvents FooterLabel As System.Windows.Forms.Label
    Friend WithEvents SummaryLabel As System.Windows.Forms.Label
    Friend WithEvents ErrorLabel As System.Windows.Forms.Label
    Friend WithEvents WarningLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' MainTab is a TabPage, not a Label. Declaring it does not place it, or any other control
    ''' here, into a tab control or the form's Controls collection.
    ''' </summary>
    Friend WithEvents MainTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
    Friend WithEvents NameBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ValueLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' ApplyButton is the only Button declared here, so a Click handler would bind through Handles
    ''' ApplyButton.Click.
    ''' </summary>
    Friend WithEvents ApplyButton As System.Windows.Forms.Button
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents SearchBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalLabel As System.Windows.Forms.Label
    Friend WithEvents UserBox As System.Windows.Forms.TextBox
    Friend WithEvents MessageLabel As System.Windows.Forms.Label
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents DateLabel As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents ModeLabel As System.Windows.Forms.Label
    Friend WithEvents RegionLabel2 As System.Windows.Forms.Label
    Friend WithEvents HostBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitLabel As System.Windows.Forms.Label
    Friend WithEvents OwnerLabel As System.Windows.Forms.Label
    Friend WithEvents KeyBox As System.Windows.Forms.TextBox
    Friend WithEvents TokenBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox2 As System.Windows.Forms.TextBox
    Friend WithEvents SecretBox As System.Windows.Forms.TextBox
    Friend WithEvents LogBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Friend access lets any code in the same assembly reach these fields, not only this form.
    ''' </summary>
    Friend WithEvents AliasBox As System.Windows.Forms.TextBox
End Class
End Namespace
