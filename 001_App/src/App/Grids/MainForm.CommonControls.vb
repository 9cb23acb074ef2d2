' Declares the controls of the main form as fields, so that event handlers elsewhere in the
' partial class can be attached to them with Handles clauses and any code in the assembly can
' reach them.
Namespace App.Grids
Partial Public NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form
	''' <summary>
	''' WithEvents makes each field hold Nothing until an instance is assigned, and moves any
	''' Handles-bound handlers to whatever control is assigned later.
	''' </summary>
	Friend WithEvents HeaderLabel As System.Windows.Forms.Label
	Friend WithEvents SaveButton As System.Windows.Forms.Button
	''' <summary>
	''' Shadows hides the inherited Form.CancelButton property, so through a MainForm reference this
	''' name is a plain Button field. Assigning it does not set the button that Escape triggers;
	''' that needs MyBase.CancelButton or a Form-typed reference.
	''' </summary>
	Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
	Friend WithEvents TitleLabel As System.Windows.Forms.Label
	Friend WithEvents SubtitleLabel As System.Windows.Forms.Label
	Friend WithEvents FooterLabel As System.Windows.Forms.Label
	Friend WithEvents ResetButton As System.Windows.Forms.Button
	Friend WithEvents StartDatePicker As System.Windows.Forms.DateTimePicker
	Friend WithEvents EndDatePicker As System.Windows.Forms.DateTimePicker
	Friend WithEvents SearchButton As System.Windows.Forms.Button
	Friend WithEvents CountLabel As System.Windows.Forms.Label
	Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
	Friend WithEvents DueDatePicker As System.Windows.Forms.DateTimePicker
	Friend WithEvents CloseButton As System.Windows.Forms.Button
	Friend WithEvents NoteLabel As System.Windows.Forms.Label
	''' <summary>
	''' This is the older DataGrid control, not DataGridView, so code that binds or formats it must
	''' use the DataGrid API.
	''' </summary>
	Friend WithEvents OrdersGrid As System.Windows.Forms.DataGrid
	Friend WithEvents ExportButton As System.Windows.Forms.Button
	Friend WithEvents StatusLabel As System.Windows.Forms.Label
	Friend WithEvents AmountLabel As System.Windows.Forms.Label
	Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
	Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
	Friend WithEvents ItemsGrid As System.Windows.Forms.DataGrid
	Friend WithEvents QuantityLabel As System.Windows.Forms.Label
	Friend WithEvents RefreshButton As System.Windows.Forms.Button
	Friend WithEvents SummaryTab As System.Windows.Forms.TabPage
	Friend WithEvents OptionsGroup As System.Windows.Forms.GroupBox
	Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
	Friend WithEvents PhoneLabel As System.Windows.Forms.Label
	Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
	Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
	Friend WithEvents ZipLabel As System.Windows.Forms.Label
	Friend WithEvents ApplyButton As System.Windows.Forms.Button
	Friend WithEvents CommentTextBox As System.Windows.Forms.TextBox
End Class
End Namespace
