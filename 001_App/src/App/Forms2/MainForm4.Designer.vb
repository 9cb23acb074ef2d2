Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents Tabs As System.Windows.Forms.TabControl
    Friend WithEvents FirstPage As System.Windows.Forms.TabPage
    Friend WithEvents SecondPage As System.Windows.Forms.TabPage
    Friend WithEvents ThirdPage As System.Windows.Forms.TabPage
    Friend WithEvents FourthPage As System.Windows.Forms.TabPage
    Friend WithEvents FifthPage As System.Windows.Forms.TabPage
    Friend WithEvents SixthPage As System.Windows.Forms.TabPage
    Friend WithEvents SeventhPage As System.Windows.Forms.TabPage
    Friend WithEvents PrimaryButton As VbPowerPack.ImageButton
    Friend WithEvents SecondaryButton As VbPowerPack.ImageButton
    Friend WithEvents NameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents TitleBox As System.Windows.Forms.TextBox
    Friend WithEvents NotesBox As System.Windows.Forms.TextBox
    Friend WithEvents EmailBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents CountryBox As System.Windows.Forms.TextBox
    Friend WithEvents RegionBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents MiddleNameBox As System.Windows.Forms.TextBox
    Friend WithEvents WebBox As System.Windows.Forms.TextBox
    Friend WithEvents FaxBox As System.Windows.Forms.TextBox
    Friend WithEvents PhoneLabel As System.Windows.Forms.Label
    Friend WithEvents EmailLabel As System.Windows.Forms.Label
    Friend WithEvents AddressLabel As System.Windows.Forms.Label
    Friend WithEvents CityLabel As System.Windows.Forms.Label
    Friend WithEvents ZipLabel As System.Windows.Forms.Label
    Friend WithEvents CountryLabel As System.Windows.Forms.Label
    Friend WithEvents RegionLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
End Class
End Namespace
