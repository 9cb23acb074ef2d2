Namespace App.Ui
Partial Public NotInheritable Class MainForm2
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents lets methods attach to these controls with Handles clauses. Assigning a new
	''' instance to one of these fields moves those handlers to the new object.
	''' </summary>
	Friend WithEvents ResultBox As System.Windows.Forms.TextBox
	Friend WithEvents InputBox As System.Windows.Forms.TextBox
	Friend WithEvents SearchBox As System.Windows.Forms.TextBox
	Friend WithEvents TitleBox As System.Windows.Forms.TextBox
	Friend WithEvents NoteBox As System.Windows.Forms.TextBox
	Friend WithEvents CommentBox As System.Windows.Forms.TextBox
	Friend WithEvents UserBox As System.Windows.Forms.TextBox
	''' <summary>
	''' Windows Forms timers raise Tick on the UI thread, so handlers can touch controls directly
	''' but block the form while they run.
	''' </summary>
	Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
	Friend WithEvents SubmitButton As System.Windows.Forms.Button
	Friend WithEvents StatusLabel2 As System.Windows.Forms.Label
	Friend WithEvents HeaderLabel As System.Windows.Forms.Label
	Friend WithEvents EmailBox As System.Windows.Forms.TextBox
	Friend WithEvents PasswordBox As System.Windows.Forms.TextBox
	Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
	''' <summary>
	''' Shadows hides Form.CancelButton, so code typed as MainForm2 reaches this field instead.
	''' Setting this field does not make it the form's Escape-key button, which is still read
	''' through the base Form property.
	''' </summary>
	Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
	Friend WithEvents FooterLabel As System.Windows.Forms.Label
	Friend WithEvents CityBox As System.Windows.Forms.TextBox
	Friend WithEvents CaptionLabel As System.Windows.Forms.Label
	Friend WithEvents DetailLabel As System.Windows.Forms.Label
	Friend WithEvents HintLabel As System.Windows.Forms.Label
	Friend WithEvents StreetBox As System.Windows.Forms.TextBox
	Friend WithEvents ZipBox As System.Windows.Forms.TextBox
	Friend WithEvents ContentPanel As System.Windows.Forms.Panel
	Friend WithEvents AgreeCheckBox As System.Windows.Forms.CheckBox
	Friend WithEvents IconButton As VbPowerPack.ImageButton
	Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
	Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
	Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
	Friend WithEvents OrderBox As System.Windows.Forms.TextBox
	Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
	Friend WithEvents PriceBox As System.Windows.Forms.TextBox
	Friend WithEvents AnimationTimer As System.Windows.Forms.Timer
	Friend WithEvents SidePanel As System.Windows.Forms.Panel
	Friend WithEvents ErrorLabel As System.Windows.Forms.Label
	Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
End Class
End Namespace
