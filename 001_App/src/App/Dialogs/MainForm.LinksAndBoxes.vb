Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these fields. Assigning another control to a field
    ''' moves those handlers to the new instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents HelpLink As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Each LinkLabel field raises its own LinkClicked event, so a Handles clause must name every
    ''' field it should respond to.
    ''' </summary>
    Friend WithEvents HelpLink2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Friend exposes these fields to all code in the assembly, not just this form.
    ''' </summary>
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    ''' <summary>
    ''' Until a control is assigned, each of these fields holds Nothing, and any handler bound to it
    ''' through a Handles clause stays unattached until that assignment happens.
    ''' </summary>
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents InfoLabel As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the thread that owns the form, so a Tick handler can
    ''' update these text boxes without Invoke, but a slow handler freezes the interface while it
    ''' runs.
    ''' </summary>
    Friend WithEvents PollTimer2 As System.Windows.Forms.Timer
    Friend WithEvents ServerBox As System.Windows.Forms.TextBox
    Friend WithEvents UserBox As System.Windows.Forms.TextBox
    Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox gives its content only as a String through Text, so any number read from boxes
    ''' such as PortBox, TimeoutBox, RetryBox or LimitBox has to be parsed first, and that parse can
    ''' fail on empty or non-numeric text.
    ''' </summary>
    Friend WithEvents PortBox As System.Windows.Forms.TextBox
    Friend WithEvents DomainBox As System.Windows.Forms.TextBox
    Friend WithEvents PathBox As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox2 As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents TagBox As System.Windows.Forms.TextBox
    Friend WithEvents LimitBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ScopeBox As System.Windows.Forms.TextBox
    Friend WithEvents ModeBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox As System.Windows.Forms.TextBox
    Friend WithEvents KeyBox As System.Windows.Forms.TextBox
    Friend WithEvents TokenBox As System.Windows.Forms.TextBox
    Friend WithEvents QueryBox As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox As System.Windows.Forms.TextBox
    Friend WithEvents HostBox As System.Windows.Forms.TextBox
    Friend WithEvents RootBox As System.Windows.Forms.TextBox
    Friend WithEvents MaskBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionBox As System.Windows.Forms.TextBox
    Friend WithEvents ThemeBox As System.Windows.Forms.TextBox
    Friend WithEvents ColorBox As System.Windows.Forms.TextBox
    Friend WithEvents TimeoutBox As System.Windows.Forms.TextBox
    Friend WithEvents RetryBox As System.Windows.Forms.TextBox
    Friend WithEvents AliasBox As System.Windows.Forms.TextBox

End Class
End Namespace
