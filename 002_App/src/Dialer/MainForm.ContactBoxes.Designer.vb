Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents SaveButton2 As System.Windows.Forms.Button
    Friend WithEvents CancelButton4 As System.Windows.Forms.Button
    Friend WithEvents OpenButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton2 As System.Windows.Forms.Button
    Friend WithEvents Browser As AxSHDocVw.AxWebBrowser
    Friend WithEvents FileMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents InsertCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents DeleteCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ExitMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SelectCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents UpdateCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents OpenMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents SaveMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents PrintMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ViewMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents AboutMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ExportMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents ReportCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents SearchCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ResetCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents RefreshCommand As System.Data.OleDb.OleDbCommand
    Friend WithEvents ZoomMenuItem As System.Windows.Forms.MenuItem
    Friend WithEvents StatusLabel6 As System.Windows.Forms.Label
    Friend WithEvents SearchTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleLabel4 As System.Windows.Forms.Label
    Friend WithEvents NameTextBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CityTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents RemarksTextBox As System.Windows.Forms.TextBox

End Class
End Namespace
