' Declares the form's label and text box fields as Friend WithEvents, so code in the same assembly
' can reach them and methods can handle their events through Handles clauses.
Namespace Dialer
Partial Friend NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Each field is Nothing until a control is assigned to it. Assigning a new control moves any
	''' Handles-bound handlers from the old control to the new one.
	''' </summary>
	Friend WithEvents PrimaryLabel As System.Windows.Forms.Label
	Friend WithEvents SecondaryLabel As System.Windows.Forms.Label
	Friend WithEvents TertiaryLabel As System.Windows.Forms.Label
	Friend WithEvents QuaternaryLabel As System.Windows.Forms.Label
	Friend WithEvents QuinaryLabel As System.Windows.Forms.Label
	Friend WithEvents SenaryLabel As System.Windows.Forms.Label
	Friend WithEvents SeptenaryLabel As System.Windows.Forms.Label
	Friend WithEvents OctonaryLabel As System.Windows.Forms.Label
	Friend WithEvents NonaryLabel As System.Windows.Forms.Label
	Friend WithEvents DenaryLabel As System.Windows.Forms.Label

	''' <summary>
	''' The fifteen text boxes form no array, so looping over them means naming each field.
	''' </summary>
	Friend WithEvents FirstTextBox As System.Windows.Forms.TextBox
	Friend WithEvents SecondTextBox As System.Windows.Forms.TextBox
	Friend WithEvents ThirdTextBox As System.Windows.Forms.TextBox
	Friend WithEvents FourthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents FifthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents SixthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents SeventhTextBox As System.Windows.Forms.TextBox
	Friend WithEvents EighthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents NinthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents TenthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents EleventhTextBox As System.Windows.Forms.TextBox
	Friend WithEvents TwelfthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents ThirteenthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents FourteenthTextBox As System.Windows.Forms.TextBox
	Friend WithEvents FifteenthTextBox As System.Windows.Forms.TextBox

	''' <summary>
	''' These six labels continue the numbering from sixteen rather than restarting, even though
	''' they are declared apart from the first ten labels.
	''' </summary>
	Friend WithEvents SixteenthLabel As System.Windows.Forms.Label
	Friend WithEvents SeventeenthLabel As System.Windows.Forms.Label
	Friend WithEvents EighteenthLabel As System.Windows.Forms.Label
	Friend WithEvents NineteenthLabel As System.Windows.Forms.Label
	Friend WithEvents TwentiethLabel As System.Windows.Forms.Label
	Friend WithEvents TwentyFirstLabel As System.Windows.Forms.Label
End Class
End Namespace
