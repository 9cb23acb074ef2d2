Namespace App.Controls
Public NotInheritable Partial Class CodebtorAttorneyForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents Codebtor1StateBox As System.Windows.Forms.TextBox
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1CityBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor1Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Codebtor1ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2MiddleName As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2Address2Box As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2FirstName As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents AttorneyZip As System.Windows.Forms.TextBox
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents Codebtor2LastName As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2City As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2State As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2Zip As System.Windows.Forms.TextBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Title As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents StatusName As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents AttorneyState As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents LastPaymentAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents LastPaymentDateBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ClientBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyCity As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents OriginalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents FileNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyAddress2 As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents FullNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CounterLabel As System.Windows.Forms.Label
    Friend WithEvents DataGrid2 As System.Windows.Forms.DataGrid
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyAddress As System.Windows.Forms.TextBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents AttorneyName As System.Windows.Forms.TextBox
    Friend WithEvents AttorneyLettersBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToBox As System.Windows.Forms.TextBox
    Friend WithEvents AgreeCheckBox As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents DebtTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents Codebtor2SocialSecurityNumber As System.Windows.Forms.TextBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents CreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents HeaderLabel As System.Windows.Forms.Label
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Codebtor1SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Private _components As System.ComponentModel.IContainer
    Public Shared AccountTable As System.Data.DataTable
    Public Shared RecordTable As System.Data.DataTable
    Public Shared LastSearchTerm As String
    Public Shared CurrentUserName As String
    Public Shared FirstFilter As String
    Public Shared StatusMessage As String
    Public Shared ReportText As String
    Public Shared MissingCount As Integer = 0

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (_components Is Nothing) Then
                _components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
End Namespace
