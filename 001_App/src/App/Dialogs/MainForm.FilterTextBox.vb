' Declares the main form's filter text box as a field whose events Handles clauses can bind to.
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.io
Imports System.Data.SqlClient

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm
	Inherits System.Windows.Forms.Form
	Friend WithEvents FilterTextBox As System.Windows.Forms.TextBox
End Class
End Namespace
