' Declares, as part of a partial Windows Forms window class, label, tab page and combo box fields
' that the class's other parts can reference and handle events from.
Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

	''' <summary>
	''' Each field is Friend WithEvents and starts as Nothing, so any Handles clause naming it
	''' attaches to the control assigned later, and reassigning the field moves those handlers to
	''' the new control.
	''' </summary>
	Friend WithEvents TitleLabel2 As Label
	Friend WithEvents SubtitleLabel As Label
	Friend WithEvents FooterLabel2 As Label
	Friend WithEvents HintLabel2 As Label
	Friend WithEvents ErrorLabel2 As Label
	Friend WithEvents WarningLabel As Label
	Friend WithEvents InfoLabel As Label
	Friend WithEvents CaptionLabel2 As Label
	Friend WithEvents NoteLabel2 As Label
	Friend WithEvents UserLabel2 As Label
	Friend WithEvents DateLabel2 As Label
	Friend WithEvents TimeLabel2 As Label
	Friend WithEvents VersionLabel As Label
	''' <summary>
	''' Declaring these pages does not add them to any tab control or to the form.
	''' </summary>
	Friend WithEvents MainPage As TabPage
	Friend WithEvents SettingsPage As TabPage
	''' <summary>
	''' Any Handles clause on a combo binds to whichever ComboBox the field currently holds.
	''' </summary>
	Friend WithEvents RegionCombo As ComboBox
	Friend WithEvents LanguageCombo As ComboBox
	Friend WithEvents FormatCombo As ComboBox
	Friend WithEvents UnitCombo As ComboBox
	Friend WithEvents ZoneCombo As ComboBox
	Friend WithEvents SizeCombo As ComboBox
	Friend WithEvents StyleCombo As ComboBox
	Friend WithEvents ColorCombo As ComboBox
	Friend WithEvents FontCombo As ComboBox
	Friend WithEvents SourceCombo As ComboBox
	Friend WithEvents TargetCombo As ComboBox
	Friend WithEvents GroupCombo As ComboBox
	Friend WithEvents OrderCombo As ComboBox
	Friend WithEvents PriorityCombo As ComboBox

End Class
End Namespace
