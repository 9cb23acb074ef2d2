Namespace App.Forms2
Partial Public NotInheritable Class MainForm
    Inherits Form

    Friend WithEvents HeaderLabel As Label
    Friend WithEvents TimeLabel As Label
    Friend WithEvents DateLabel As Label
    Friend WithEvents TitleLabel As Label
    Friend WithEvents CountLabel As Label
    Friend WithEvents TotalLabel As Label
    Friend WithEvents ErrorLabel As Label
    Friend WithEvents NoteLabel As Label
    Friend WithEvents FooterLabel As Label
    Friend WithEvents HintLabel As Label
    Friend WithEvents SummaryLabel As Label
    Friend WithEvents SortComboBox As ComboBox
    Friend WithEvents FilterComboBox As ComboBox
    Friend WithEvents GroupComboBox As ComboBox
    Friend WithEvents YearComboBox As ComboBox
    Friend WithEvents MonthComboBox As ComboBox
    Friend WithEvents DayComboBox As ComboBox
    Friend WithEvents LanguageComboBox As ComboBox
    Friend WithEvents ThemeComboBox As ComboBox
    Friend WithEvents RegionComboBox As ComboBox
    Friend WithEvents ZoneComboBox As ComboBox
    Friend WithEvents ModeComboBox As ComboBox
    Friend WithEvents SizeComboBox As ComboBox
    Friend WithEvents StyleComboBox As ComboBox
    Friend WithEvents ColorComboBox As ComboBox
    Friend WithEvents FontComboBox As ComboBox
    Friend WithEvents EncodingComboBox As ComboBox
    Friend WithEvents FormatComboBox As ComboBox
    Friend WithEvents OutputComboBox As ComboBox
    Friend WithEvents PrefixLabel As Label
    Friend WithEvents PagePanel As Panel
    Friend WithEvents SubmitButton As Button
    Friend WithEvents CancelActionButton As Button
End Class
End Namespace
