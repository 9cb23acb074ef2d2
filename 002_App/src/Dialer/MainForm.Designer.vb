Namespace Dialer
Partial Friend NotInheritable Class MainForm
    Inherits System.Windows.Forms.Form


    Public Shared DbConnection As New MySql.Data.MySqlClient.MySqlConnection
    Public Shared DbCommand As New MySql.Data.MySqlClient.MySqlCommand
    Public Shared DbAdapter As New MySql.Data.MySqlClient.MySqlDataAdapter
    Public Shared ArchiveTable As New DataTable
    Public Shared DataTable2 As New DataTable
    Public Shared DataTable3 As New DataTable
    Public Shared DataTable4 As New DataTable
    Public Shared DataTable5 As New DataTable
    Public Shared DataTable6 As New DataTable
    Public Shared DataTable7 As New DataTable


    Public Shared RetryCount As Integer = 0
    Public Shared ActiveIndex As Integer = 0
    Public WithEvents SkypeApi As SKYPE4COMLib.Skype

    Public Sub New()
        InitializeComponent()
    End Sub


    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        While disposing
            While _components IsNot Nothing
                _components.Dispose()

                Exit While


            End While


            Exit While


        End While


        MyBase.Dispose(disposing)

    End Sub


    Friend WithEvents OutputBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InfoTip As System.Windows.Forms.ToolTip
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents SidePanel As System.Windows.Forms.Panel
    Friend WithEvents ConnectButton As System.Windows.Forms.Button
    Friend WithEvents SendButton As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents RefreshButton As System.Windows.Forms.Button
    Friend WithEvents ClearButton As System.Windows.Forms.Button
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents CallButton As System.Windows.Forms.Button
    Friend WithEvents HangupButton As System.Windows.Forms.Button
    Friend WithEvents MainTabs As System.Windows.Forms.TabControl
    Friend WithEvents CallsTab As System.Windows.Forms.TabPage
    Friend WithEvents StatusPanel As System.Windows.Forms.Panel
    Friend WithEvents StatusLabel4 As System.Windows.Forms.Label
    Friend WithEvents TimeLabel As System.Windows.Forms.Label
    Friend WithEvents UserLabel As System.Windows.Forms.Label
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents TitleLabel As System.Windows.Forms.Label
    Friend WithEvents ContactPanel As System.Windows.Forms.Panel
    Friend WithEvents AddButton As System.Windows.Forms.Button
    Friend WithEvents EditButton As System.Windows.Forms.Button
    Friend WithEvents DeleteButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As System.Windows.Forms.Button
    Friend WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents NextButton As System.Windows.Forms.Button
    Friend WithEvents PrevButton As System.Windows.Forms.Button
    Friend WithEvents LogoutButton As System.Windows.Forms.Button
    Friend WithEvents HelpButton As System.Windows.Forms.Button
    ' Controls that the code uses and no other part of MainForm declares. CountLabel2 is Shared:
    ' other forms write it as Dialer.MainForm.CountLabel2.
    Public Shared CountLabel2 As System.Windows.Forms.Label
    Friend WithEvents CallTimer As System.Windows.Forms.Timer
    Friend WithEvents DataLabel01 As System.Windows.Forms.Label
    Friend WithEvents DataLabel02 As System.Windows.Forms.Label
    Friend WithEvents DataLabel03 As System.Windows.Forms.Label
    Friend WithEvents DataLabel04 As System.Windows.Forms.Label
    Friend WithEvents DataLabel05 As System.Windows.Forms.Label
    Friend WithEvents DataLabel06 As System.Windows.Forms.Label
    Friend WithEvents DataLabel07 As System.Windows.Forms.Label
    Friend WithEvents DataLabel08 As System.Windows.Forms.Label
    Friend WithEvents DataLabel09 As System.Windows.Forms.Label
    Friend WithEvents DataLabel10 As System.Windows.Forms.Label
    Friend WithEvents DataLabel11 As System.Windows.Forms.Label
    Friend WithEvents DataLabel12 As System.Windows.Forms.Label
    Friend WithEvents DataLabel13 As System.Windows.Forms.Label
    Friend WithEvents DataLabel14 As System.Windows.Forms.Label
    Friend WithEvents DataLabel15 As System.Windows.Forms.Label
    Friend WithEvents DataLabel16 As System.Windows.Forms.Label
    Friend WithEvents DataLabel17 As System.Windows.Forms.Label
    Friend WithEvents DataLabel18 As System.Windows.Forms.Label
    Friend WithEvents DataLabel19 As System.Windows.Forms.Label
    Friend WithEvents DataLabel20 As System.Windows.Forms.Label
    Friend WithEvents DataLabel21 As System.Windows.Forms.Label
    Friend WithEvents DataLabel22 As System.Windows.Forms.Label
    Friend WithEvents DataLabel23 As System.Windows.Forms.Label
    Friend WithEvents DataLabel24 As System.Windows.Forms.Label
    Friend WithEvents DataLabel25 As System.Windows.Forms.Label
    Friend WithEvents DataLabel26 As System.Windows.Forms.Label
    Friend WithEvents DataLabel27 As System.Windows.Forms.Label
    Friend WithEvents EighteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents EighthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents EighthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents EleventhWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox01 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox02 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox03 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox04 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox05 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox06 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox07 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox08 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox09 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraTextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents FifteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents FifthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents FifthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents FirstStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents FourteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents FourthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTimer3 As System.Windows.Forms.Timer
    Friend WithEvents HighlightBox03 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox04 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox05 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox06 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox07 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox08 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox09 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox10 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox11 As System.Windows.Forms.Label
    Friend WithEvents HighlightBox12 As System.Windows.Forms.Label
    Friend WithEvents KeyLabelTwentyEight As System.Windows.Forms.Label
    Friend WithEvents LinkBox As System.Windows.Forms.TextBox
    Friend WithEvents NineteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents NinthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents NinthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents NumberBox As System.Windows.Forms.TextBox
    Friend WithEvents OrderBox As System.Windows.Forms.TextBox
    Friend WithEvents ProcessTimer As System.Windows.Forms.Timer
    Friend WithEvents RecordBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RecordLabel As System.Windows.Forms.Label
    Friend WithEvents RecordLabel2 As System.Windows.Forms.Label
    Friend WithEvents RecordLabel3 As System.Windows.Forms.Label
    Friend WithEvents SecondStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents SecondWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventeenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents SeventhStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents SeventhWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents SixteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents SixthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents SixthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents SkypeButton2 As VbPowerPack.ImageButton
    Friend WithEvents SkypeButton3 As VbPowerPack.ImageButton
    Friend WithEvents SkypeButton4 As VbPowerPack.ImageButton
    Friend WithEvents SkypeCallButton As VbPowerPack.ImageButton
    Friend WithEvents StageEightField As System.Windows.Forms.TextBox
    Friend WithEvents StageEightLabel As System.Windows.Forms.Label
    Friend WithEvents StageFiveField As System.Windows.Forms.TextBox
    Friend WithEvents StageFiveLabel As System.Windows.Forms.Label
    Friend WithEvents StageFourField As System.Windows.Forms.TextBox
    Friend WithEvents StageFourLabel As System.Windows.Forms.Label
    Friend WithEvents StageNineField As System.Windows.Forms.TextBox
    Friend WithEvents StageNineLabel As System.Windows.Forms.Label
    Friend WithEvents StageSevenField As System.Windows.Forms.TextBox
    Friend WithEvents StageSevenLabel As System.Windows.Forms.Label
    Friend WithEvents StageSixField As System.Windows.Forms.TextBox
    Friend WithEvents StageSixLabel As System.Windows.Forms.Label
    Friend WithEvents StageTenField As System.Windows.Forms.TextBox
    Friend WithEvents StageTenLabel As System.Windows.Forms.Label
    Friend WithEvents StartupTimer As System.Windows.Forms.Timer
    Friend WithEvents StatBox01 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox02 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox03 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox04 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox05 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox06 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox07 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox08 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox09 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox10 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox11 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox12 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox13 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox14 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox15 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox16 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox17 As System.Windows.Forms.TextBox
    Friend WithEvents StatBox18 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox1 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox2 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox3 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox4 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox5 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox6 As System.Windows.Forms.TextBox
    Friend WithEvents StatusCodeBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TenthStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents TenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot10 As System.Windows.Forms.TextBox
    Friend WithEvents TextSlot11 As System.Windows.Forms.TextBox
    Friend WithEvents ThirdStatusInput As System.Windows.Forms.TextBox
    Friend WithEvents ThirdWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirteenthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents TwelfthWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentiethWatchedBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentyEighthLabel As System.Windows.Forms.Label
    Friend WithEvents TwentyFifthLabel As System.Windows.Forms.Label
    Friend WithEvents TwentyFourthLabel As System.Windows.Forms.Label
    Friend WithEvents TwentySecondLabel As System.Windows.Forms.Label
    Friend WithEvents TwentySeventhLabel As System.Windows.Forms.Label
    Friend WithEvents TwentySixthLabel As System.Windows.Forms.Label
    Friend WithEvents TwentyThirdLabel As System.Windows.Forms.Label
    Friend WithEvents WatchedButton As System.Windows.Forms.Button
    Friend WithEvents WatchedImageButton As VbPowerPack.ImageButton
    Friend WithEvents WatchedLabel As System.Windows.Forms.Label

    ' Entries for the windows whose shared fields this form holds and that no control
    ' opened, each captioned with its window's title (handlers: MainForm.SkypeAndMenus.vb).
    Friend WithEvents AddressSearchEntry As New System.Windows.Forms.MenuItem("Form1")
    Friend WithEvents OptionsEntry As New System.Windows.Forms.MenuItem("COLLECTION MANAGER MAX")
    Friend WithEvents DateRangeEntry As New System.Windows.Forms.MenuItem("Date Range")
    Friend WithEvents LookupEntry As New System.Windows.Forms.MenuItem(App.Text.LookupTables3.DecodeString(41961817))
    Friend WithEvents QueryResultsEntry As New System.Windows.Forms.MenuItem(App.Text.LookupTables3.DecodeString(41961749))
    Friend WithEvents ImportEntry As New System.Windows.Forms.MenuItem("ADD DOCUMENTS")
    Friend WithEvents LedgerEntry As New System.Windows.Forms.MenuItem("Ledger Balance")
    Friend WithEvents SplashEntry As New System.Windows.Forms.MenuItem(App.Text.LookupTables4.Decode(41961752))
    Friend WithEvents ConnectionEntry As New System.Windows.Forms.MenuItem("Transaction Summary")

    ' Creates the controls that the code of this form uses and lays them out plainly: the buttons
    ' along the top, the fields in a grid on the three pages of MainTabs, the status panel below.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.MainTabs = New System.Windows.Forms.TabControl()
        Me.CallsTab = New System.Windows.Forms.TabPage()
        Me.DetailsTab = New System.Windows.Forms.TabPage()
        Me.DetailsTab2 = New System.Windows.Forms.TabPage()
        Me.StatusPanel = New System.Windows.Forms.Panel()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.HangupButton = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.RefreshButton = New System.Windows.Forms.Button()
        Me.ClearButton = New System.Windows.Forms.Button()
        Me.CallButton = New System.Windows.Forms.Button()
        Me.ConnectButton = New System.Windows.Forms.Button()
        Me.SendButton = New System.Windows.Forms.Button()
        Me.SearchButton = New System.Windows.Forms.Button()
        Me.SkypeCallButton = New VbPowerPack.ImageButton()
        Me.SkypeButton2 = New VbPowerPack.ImageButton()
        Me.SkypeButton3 = New VbPowerPack.ImageButton()
        Me.SkypeButton4 = New VbPowerPack.ImageButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ButtonSlot08 = New System.Windows.Forms.Button()
        Me.ButtonSlot07 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.ButtonSlot04 = New System.Windows.Forms.Button()
        Me.CancelButton = New System.Windows.Forms.Button()
        Me.DeleteButton = New System.Windows.Forms.Button()
        Me.ButtonSlot06 = New System.Windows.Forms.Button()
        Me.ButtonSlot03 = New System.Windows.Forms.Button()
        Me.SubmitButton2 = New System.Windows.Forms.Button()
        Me.EditButton = New System.Windows.Forms.Button()
        Me.ActionButton = New System.Windows.Forms.Button()
        Me.SaveButton = New System.Windows.Forms.Button()
        Me.WatchedButton = New System.Windows.Forms.Button()
        Me.WatchedImageButton = New VbPowerPack.ImageButton()
        Me.ButtonSlot02 = New System.Windows.Forms.Button()
        Me.LogoutButton = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.NextButton = New System.Windows.Forms.Button()
        Me.PrevButton = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.HelpButton = New System.Windows.Forms.Button()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.ZipTextBox = New System.Windows.Forms.TextBox()
        Me.TextSlot01 = New System.Windows.Forms.TextBox()
        Me.CountryTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhBox = New System.Windows.Forms.TextBox()
        Me.ModeBox = New System.Windows.Forms.TextBox()
        Me.NotesTextBox = New System.Windows.Forms.TextBox()
        Me.SourceBox = New System.Windows.Forms.TextBox()
        Me.TextSlot04 = New System.Windows.Forms.TextBox()
        Me.ValueBox = New System.Windows.Forms.TextBox()
        Me.TextSlot09 = New System.Windows.Forms.TextBox()
        Me.PasswordBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox2 = New System.Windows.Forms.TextBox()
        Me.TextSlot02 = New System.Windows.Forms.TextBox()
        Me.TextSlot05 = New System.Windows.Forms.TextBox()
        Me.TextSlot07 = New System.Windows.Forms.TextBox()
        Me.NameBox2 = New System.Windows.Forms.TextBox()
        Me.RecordBox1 = New System.Windows.Forms.TextBox()
        Me.SearchTextBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.AddressBox3 = New System.Windows.Forms.TextBox()
        Me.FilterBox = New System.Windows.Forms.TextBox()
        Me.DetailBox = New System.Windows.Forms.TextBox()
        Me.RecordBox2 = New System.Windows.Forms.TextBox()
        Me.TextSlot03 = New System.Windows.Forms.TextBox()
        Me.TextSlot06 = New System.Windows.Forms.TextBox()
        Me.TextSlot08 = New System.Windows.Forms.TextBox()
        Me.EmailBox3 = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.PhoneTextBox = New System.Windows.Forms.TextBox()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.AddressTextBox = New System.Windows.Forms.TextBox()
        Me.NameTextBox = New System.Windows.Forms.TextBox()
        Me.CityTextBox = New System.Windows.Forms.TextBox()
        Me.ErrorInput = New System.Windows.Forms.TextBox()
        Me.StatusInput = New System.Windows.Forms.TextBox()
        Me.ThirdBox = New System.Windows.Forms.TextBox()
        Me.EighteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.CodeTextBox = New System.Windows.Forms.TextBox()
        Me.RemarksTextBox = New System.Windows.Forms.TextBox()
        Me.FirstInput = New System.Windows.Forms.TextBox()
        Me.ThirdInput = New System.Windows.Forms.TextBox()
        Me.FourthInput = New System.Windows.Forms.TextBox()
        Me.NineteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.RecordBox3 = New System.Windows.Forms.TextBox()
        Me.TitleInput = New System.Windows.Forms.TextBox()
        Me.NoteInput = New System.Windows.Forms.TextBox()
        Me.CodeInput = New System.Windows.Forms.TextBox()
        Me.PathInput = New System.Windows.Forms.TextBox()
        Me.ModeInput = New System.Windows.Forms.TextBox()
        Me.LabelInput = New System.Windows.Forms.TextBox()
        Me.RangeInput = New System.Windows.Forms.TextBox()
        Me.OwnerInput = New System.Windows.Forms.TextBox()
        Me.ContactInput = New System.Windows.Forms.TextBox()
        Me.EmailInput = New System.Windows.Forms.TextBox()
        Me.PhoneInput = New System.Windows.Forms.TextBox()
        Me.AddressInput = New System.Windows.Forms.TextBox()
        Me.CommentBox = New System.Windows.Forms.TextBox()
        Me.RatingBox = New System.Windows.Forms.TextBox()
        Me.LyricsBox = New System.Windows.Forms.TextBox()
        Me.QueueBox = New System.Windows.Forms.TextBox()
        Me.SecondBox = New System.Windows.Forms.TextBox()
        Me.VolumeBox = New System.Windows.Forms.TextBox()
        Me.CityInput = New System.Windows.Forms.TextBox()
        Me.ZipInput = New System.Windows.Forms.TextBox()
        Me.RegionInput = New System.Windows.Forms.TextBox()
        Me.CountryInput = New System.Windows.Forms.TextBox()
        Me.ProfileInput = New System.Windows.Forms.TextBox()
        Me.ArchiveInput = New System.Windows.Forms.TextBox()
        Me.NameBox3 = New System.Windows.Forms.TextBox()
        Me.TitleBox = New System.Windows.Forms.TextBox()
        Me.PathBox = New System.Windows.Forms.TextBox()
        Me.SearchBox2 = New System.Windows.Forms.TextBox()
        Me.CountBox = New System.Windows.Forms.TextBox()
        Me.NoteBox3 = New System.Windows.Forms.TextBox()
        Me.ExtraBox = New System.Windows.Forms.TextBox()
        Me.LeftBox = New System.Windows.Forms.TextBox()
        Me.RightBox = New System.Windows.Forms.TextBox()
        Me.TopBox = New System.Windows.Forms.TextBox()
        Me.BottomBox = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox11 = New System.Windows.Forms.TextBox()
        Me.TwelfthBox = New System.Windows.Forms.TextBox()
        Me.EleventhBox2 = New System.Windows.Forms.TextBox()
        Me.TenthBox = New System.Windows.Forms.TextBox()
        Me.NinthBox2 = New System.Windows.Forms.TextBox()
        Me.EighthBox2 = New System.Windows.Forms.TextBox()
        Me.FourteenthTextBox = New System.Windows.Forms.TextBox()
        Me.ThirteenthTextBox = New System.Windows.Forms.TextBox()
        Me.TwelfthTextBox = New System.Windows.Forms.TextBox()
        Me.EleventhTextBox = New System.Windows.Forms.TextBox()
        Me.TenthTextBox = New System.Windows.Forms.TextBox()
        Me.NinthTextBox = New System.Windows.Forms.TextBox()
        Me.EighthTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhTextBox = New System.Windows.Forms.TextBox()
        Me.SixthTextBox = New System.Windows.Forms.TextBox()
        Me.FifthTextBox = New System.Windows.Forms.TextBox()
        Me.FourthTextBox = New System.Windows.Forms.TextBox()
        Me.ThirdTextBox = New System.Windows.Forms.TextBox()
        Me.SecondTextBox = New System.Windows.Forms.TextBox()
        Me.FirstTextBox = New System.Windows.Forms.TextBox()
        Me.FifteenthTextBox = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox01 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox02 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox03 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox04 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox05 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox06 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox07 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox08 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.ExtraTextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox08 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox01 = New System.Windows.Forms.TextBox()
        Me.RecordBox4 = New System.Windows.Forms.TextBox()
        Me.RecordBox5 = New System.Windows.Forms.TextBox()
        Me.SeventeenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.SixthBox = New System.Windows.Forms.TextBox()
        Me.TimeBox = New System.Windows.Forms.TextBox()
        Me.ArtistBox = New System.Windows.Forms.TextBox()
        Me.AlbumBox = New System.Windows.Forms.TextBox()
        Me.GenreBox = New System.Windows.Forms.TextBox()
        Me.YearBox = New System.Windows.Forms.TextBox()
        Me.FifthBox = New System.Windows.Forms.TextBox()
        Me.FourthBox2 = New System.Windows.Forms.TextBox()
        Me.OutputBox2 = New System.Windows.Forms.TextBox()
        Me.WatchedBox14 = New System.Windows.Forms.TextBox()
        Me.TitleLabel2 = New System.Windows.Forms.Label()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.InfoLabel2 = New System.Windows.Forms.Label()
        Me.NoteLabel = New System.Windows.Forms.Label()
        Me.PrimaryLabel = New System.Windows.Forms.Label()
        Me.SecondaryLabel = New System.Windows.Forms.Label()
        Me.TertiaryLabel = New System.Windows.Forms.Label()
        Me.QuaternaryLabel = New System.Windows.Forms.Label()
        Me.QuinaryLabel = New System.Windows.Forms.Label()
        Me.SenaryLabel = New System.Windows.Forms.Label()
        Me.SeptenaryLabel = New System.Windows.Forms.Label()
        Me.OctonaryLabel = New System.Windows.Forms.Label()
        Me.NonaryLabel = New System.Windows.Forms.Label()
        Me.DenaryLabel = New System.Windows.Forms.Label()
        Me.SixteenthLabel = New System.Windows.Forms.Label()
        Me.DataLabel01 = New System.Windows.Forms.Label()
        Me.DataLabel02 = New System.Windows.Forms.Label()
        Me.DataLabel03 = New System.Windows.Forms.Label()
        Me.DataLabel04 = New System.Windows.Forms.Label()
        Me.DataLabel05 = New System.Windows.Forms.Label()
        Me.DataLabel06 = New System.Windows.Forms.Label()
        Me.DataLabel07 = New System.Windows.Forms.Label()
        Me.DataLabel08 = New System.Windows.Forms.Label()
        Me.DataLabel09 = New System.Windows.Forms.Label()
        Me.DataLabel10 = New System.Windows.Forms.Label()
        Me.DataLabel11 = New System.Windows.Forms.Label()
        Me.DataLabel12 = New System.Windows.Forms.Label()
        Me.DataLabel13 = New System.Windows.Forms.Label()
        Me.DataLabel14 = New System.Windows.Forms.Label()
        Me.TwentyFirstLabel = New System.Windows.Forms.Label()
        Me.TwentiethLabel = New System.Windows.Forms.Label()
        Me.NineteenthLabel = New System.Windows.Forms.Label()
        Me.EighteenthLabel = New System.Windows.Forms.Label()
        Me.SeventeenthLabel = New System.Windows.Forms.Label()
        Me.ExtraTextBox12 = New System.Windows.Forms.TextBox()
        Me.Label06 = New System.Windows.Forms.Label()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.KeyLabelTwentyEight = New System.Windows.Forms.Label()
        Me.DataLabel15 = New System.Windows.Forms.Label()
        Me.DataLabel16 = New System.Windows.Forms.Label()
        Me.DataLabel17 = New System.Windows.Forms.Label()
        Me.DataLabel18 = New System.Windows.Forms.Label()
        Me.DataLabel19 = New System.Windows.Forms.Label()
        Me.DataLabel20 = New System.Windows.Forms.Label()
        Me.DataLabel21 = New System.Windows.Forms.Label()
        Me.DataLabel22 = New System.Windows.Forms.Label()
        Me.DataLabel23 = New System.Windows.Forms.Label()
        Me.DataLabel24 = New System.Windows.Forms.Label()
        Me.DataLabel25 = New System.Windows.Forms.Label()
        Me.DataLabel26 = New System.Windows.Forms.Label()
        Me.DataLabel27 = New System.Windows.Forms.Label()
        Me.StatBox01 = New System.Windows.Forms.TextBox()
        Me.StatBox02 = New System.Windows.Forms.TextBox()
        Me.StatBox03 = New System.Windows.Forms.TextBox()
        Me.StatBox04 = New System.Windows.Forms.TextBox()
        Me.StatBox05 = New System.Windows.Forms.TextBox()
        Me.StatBox06 = New System.Windows.Forms.TextBox()
        Me.StatBox07 = New System.Windows.Forms.TextBox()
        Me.StatBox08 = New System.Windows.Forms.TextBox()
        Me.StatBox09 = New System.Windows.Forms.TextBox()
        Me.StatBox10 = New System.Windows.Forms.TextBox()
        Me.StatBox11 = New System.Windows.Forms.TextBox()
        Me.StatBox12 = New System.Windows.Forms.TextBox()
        Me.StatBox13 = New System.Windows.Forms.TextBox()
        Me.StatBox14 = New System.Windows.Forms.TextBox()
        Me.StatBox15 = New System.Windows.Forms.TextBox()
        Me.StatBox16 = New System.Windows.Forms.TextBox()
        Me.StatBox17 = New System.Windows.Forms.TextBox()
        Me.StatBox18 = New System.Windows.Forms.TextBox()
        Me.WatchedBox01 = New System.Windows.Forms.TextBox()
        Me.WatchedBox02 = New System.Windows.Forms.TextBox()
        Me.WatchedBox03 = New System.Windows.Forms.TextBox()
        Me.WatchedBox04 = New System.Windows.Forms.TextBox()
        Me.WatchedBox05 = New System.Windows.Forms.TextBox()
        Me.WatchedBox06 = New System.Windows.Forms.TextBox()
        Me.WatchedBox07 = New System.Windows.Forms.TextBox()
        Me.WatchedBox08 = New System.Windows.Forms.TextBox()
        Me.WatchedBox09 = New System.Windows.Forms.TextBox()
        Me.WatchedBox10 = New System.Windows.Forms.TextBox()
        Me.WatchedBox11 = New System.Windows.Forms.TextBox()
        Me.WatchedBox12 = New System.Windows.Forms.TextBox()
        Me.WatchedBox13 = New System.Windows.Forms.TextBox()
        Me.SixteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.FifteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.FourteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.ThirteenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.TwelfthWatchedBox = New System.Windows.Forms.TextBox()
        Me.EleventhWatchedBox = New System.Windows.Forms.TextBox()
        Me.TenthWatchedBox = New System.Windows.Forms.TextBox()
        Me.NinthWatchedBox = New System.Windows.Forms.TextBox()
        Me.EighthWatchedBox = New System.Windows.Forms.TextBox()
        Me.SeventhWatchedBox = New System.Windows.Forms.TextBox()
        Me.SixthWatchedBox = New System.Windows.Forms.TextBox()
        Me.FifthWatchedBox = New System.Windows.Forms.TextBox()
        Me.FourthWatchedBox = New System.Windows.Forms.TextBox()
        Me.ThirdWatchedBox = New System.Windows.Forms.TextBox()
        Me.SecondWatchedBox = New System.Windows.Forms.TextBox()
        Me.WatchedBox28 = New System.Windows.Forms.TextBox()
        Me.WatchedBox27 = New System.Windows.Forms.TextBox()
        Me.WatchedBox26 = New System.Windows.Forms.TextBox()
        Me.WatchedBox25 = New System.Windows.Forms.TextBox()
        Me.WatchedBox24 = New System.Windows.Forms.TextBox()
        Me.WatchedBox23 = New System.Windows.Forms.TextBox()
        Me.WatchedBox22 = New System.Windows.Forms.TextBox()
        Me.WatchedBox21 = New System.Windows.Forms.TextBox()
        Me.WatchedBox20 = New System.Windows.Forms.TextBox()
        Me.WatchedBox19 = New System.Windows.Forms.TextBox()
        Me.WatchedBox18 = New System.Windows.Forms.TextBox()
        Me.WatchedBox17 = New System.Windows.Forms.TextBox()
        Me.WatchedBox16 = New System.Windows.Forms.TextBox()
        Me.WatchedBox15 = New System.Windows.Forms.TextBox()
        Me.TagInput = New System.Windows.Forms.TextBox()
        Me.ImportInput = New System.Windows.Forms.TextBox()
        Me.FilterBox2 = New System.Windows.Forms.TextBox()
        Me.SearchInput = New System.Windows.Forms.TextBox()
        Me.FilterInput = New System.Windows.Forms.TextBox()
        Me.StatusLabel6 = New System.Windows.Forms.Label()
        Me.CodeBox2 = New System.Windows.Forms.TextBox()
        Me.QueryBox = New System.Windows.Forms.TextBox()
        Me.ReferenceBox = New System.Windows.Forms.TextBox()
        Me.UserBox = New System.Windows.Forms.TextBox()
        Me.StatusLabel5 = New System.Windows.Forms.Label()
        Me.TextSlot10 = New System.Windows.Forms.TextBox()
        Me.TextSlot11 = New System.Windows.Forms.TextBox()
        Me.TwentiethWatchedBox = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.SecondInput = New System.Windows.Forms.TextBox()
        Me.ExtraBox1 = New System.Windows.Forms.TextBox()
        Me.ExtraBox2 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox1 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox2 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox3 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox4 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox5 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox6 = New System.Windows.Forms.TextBox()
        Me.StatusCodeBox7 = New System.Windows.Forms.TextBox()
        Me.FirstStatusInput = New System.Windows.Forms.TextBox()
        Me.SecondStatusInput = New System.Windows.Forms.TextBox()
        Me.ThirdStatusInput = New System.Windows.Forms.TextBox()
        Me.FourthStatusInput = New System.Windows.Forms.TextBox()
        Me.FifthStatusInput = New System.Windows.Forms.TextBox()
        Me.SixthStatusInput = New System.Windows.Forms.TextBox()
        Me.SeventhStatusInput = New System.Windows.Forms.TextBox()
        Me.EighthStatusInput = New System.Windows.Forms.TextBox()
        Me.NinthStatusInput = New System.Windows.Forms.TextBox()
        Me.TenthStatusInput = New System.Windows.Forms.TextBox()
        Me.StageFourLabel = New System.Windows.Forms.Label()
        Me.StageFourField = New System.Windows.Forms.TextBox()
        Me.StageFiveLabel = New System.Windows.Forms.Label()
        Me.StageFiveField = New System.Windows.Forms.TextBox()
        Me.StageSixLabel = New System.Windows.Forms.Label()
        Me.StageSixField = New System.Windows.Forms.TextBox()
        Me.StageSevenLabel = New System.Windows.Forms.Label()
        Me.StageSevenField = New System.Windows.Forms.TextBox()
        Me.StageEightLabel = New System.Windows.Forms.Label()
        Me.StageEightField = New System.Windows.Forms.TextBox()
        Me.StageNineLabel = New System.Windows.Forms.Label()
        Me.StageNineField = New System.Windows.Forms.TextBox()
        Me.StageTenLabel = New System.Windows.Forms.Label()
        Me.StageTenField = New System.Windows.Forms.TextBox()
        Me.TwentyEighthLabel = New System.Windows.Forms.Label()
        Me.TwentySeventhLabel = New System.Windows.Forms.Label()
        Me.TwentySixthLabel = New System.Windows.Forms.Label()
        Me.TwentyFifthLabel = New System.Windows.Forms.Label()
        Me.TwentyFourthLabel = New System.Windows.Forms.Label()
        Me.TwentyThirdLabel = New System.Windows.Forms.Label()
        Me.TwentySecondLabel = New System.Windows.Forms.Label()
        Me.HighlightBox12 = New System.Windows.Forms.Label()
        Me.HighlightBox11 = New System.Windows.Forms.Label()
        Me.HighlightBox10 = New System.Windows.Forms.Label()
        Me.HighlightBox09 = New System.Windows.Forms.Label()
        Me.HighlightBox08 = New System.Windows.Forms.Label()
        Me.HighlightBox07 = New System.Windows.Forms.Label()
        Me.HighlightBox06 = New System.Windows.Forms.Label()
        Me.HighlightBox05 = New System.Windows.Forms.Label()
        Me.HighlightBox04 = New System.Windows.Forms.Label()
        Me.HighlightBox03 = New System.Windows.Forms.Label()
        Me.RecordLabel = New System.Windows.Forms.Label()
        Me.RecordLabel2 = New System.Windows.Forms.Label()
        Me.RecordLabel3 = New System.Windows.Forms.Label()
        Me.WatchedLabel = New System.Windows.Forms.Label()
        Me.OrderBox = New System.Windows.Forms.TextBox()
        Me.NumberBox = New System.Windows.Forms.TextBox()
        Me.LinkBox = New System.Windows.Forms.TextBox()
        Me.EntryBox = New System.Windows.Forms.TextBox()
        Me.ResultGrid2 = New System.Windows.Forms.DataGrid()
        Me.TrackList = New System.Windows.Forms.ListBox()
        Me.Browser = New AxSHDocVw.AxWebBrowser()
        Me.RefreshTimer2 = New System.Windows.Forms.Timer(Me._components)
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.RepeatTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ScrollTimer = New System.Windows.Forms.Timer(Me._components)
        Me.CallTimer = New System.Windows.Forms.Timer(Me._components)
        Me.StartupTimer = New System.Windows.Forms.Timer(Me._components)
        Me.Notifier = New VbPowerPack.NotificationWindow()
        Me.ProcessTimer = New System.Windows.Forms.Timer(Me._components)
        Me.GetTimer3 = New System.Windows.Forms.Timer(Me._components)
        CountLabel2 = New System.Windows.Forms.Label()
        Me.MainTabs.SuspendLayout()
        Me.StatusPanel.SuspendLayout()
        Me.SuspendLayout()
        Me.HangupButton.Location = New System.Drawing.Point(4, 4)
        Me.HangupButton.Name = "HangupButton"
        Me.HangupButton.Size = New System.Drawing.Size(80, 24)
        Me.HangupButton.Text = "Hangup"
        Me.Controls.Add(Me.HangupButton)
        Me.ExitButton.Location = New System.Drawing.Point(88, 4)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(80, 24)
        Me.ExitButton.Text = "Exit"
        Me.Controls.Add(Me.ExitButton)
        Me.RefreshButton.Location = New System.Drawing.Point(172, 4)
        Me.RefreshButton.Name = "RefreshButton"
        Me.RefreshButton.Size = New System.Drawing.Size(80, 24)
        Me.RefreshButton.Text = "Refresh"
        Me.Controls.Add(Me.RefreshButton)
        Me.ClearButton.Location = New System.Drawing.Point(256, 4)
        Me.ClearButton.Name = "ClearButton"
        Me.ClearButton.Size = New System.Drawing.Size(80, 24)
        Me.ClearButton.Text = "Clear"
        Me.Controls.Add(Me.ClearButton)
        Me.CallButton.Location = New System.Drawing.Point(340, 4)
        Me.CallButton.Name = "CallButton"
        Me.CallButton.Size = New System.Drawing.Size(80, 24)
        Me.CallButton.Text = "Call"
        Me.Controls.Add(Me.CallButton)
        Me.ConnectButton.Location = New System.Drawing.Point(424, 4)
        Me.ConnectButton.Name = "ConnectButton"
        Me.ConnectButton.Size = New System.Drawing.Size(80, 24)
        Me.ConnectButton.Text = "Connect"
        Me.Controls.Add(Me.ConnectButton)
        Me.SendButton.Location = New System.Drawing.Point(508, 4)
        Me.SendButton.Name = "SendButton"
        Me.SendButton.Size = New System.Drawing.Size(80, 24)
        Me.SendButton.Text = "Send"
        Me.Controls.Add(Me.SendButton)
        Me.SearchButton.Location = New System.Drawing.Point(592, 4)
        Me.SearchButton.Name = "SearchButton"
        Me.SearchButton.Size = New System.Drawing.Size(80, 24)
        Me.SearchButton.Text = "Search"
        Me.Controls.Add(Me.SearchButton)
        Me.SkypeCallButton.Location = New System.Drawing.Point(676, 4)
        Me.SkypeCallButton.Name = "SkypeCallButton"
        Me.SkypeCallButton.Size = New System.Drawing.Size(80, 24)
        Me.SkypeCallButton.Text = "SkypeCall"
        Me.Controls.Add(Me.SkypeCallButton)
        Me.SkypeButton2.Location = New System.Drawing.Point(760, 4)
        Me.SkypeButton2.Name = "SkypeButton2"
        Me.SkypeButton2.Size = New System.Drawing.Size(80, 24)
        Me.SkypeButton2.Text = "SkypeButton2"
        Me.Controls.Add(Me.SkypeButton2)
        Me.SkypeButton3.Location = New System.Drawing.Point(844, 4)
        Me.SkypeButton3.Name = "SkypeButton3"
        Me.SkypeButton3.Size = New System.Drawing.Size(80, 24)
        Me.SkypeButton3.Text = "SkypeButton3"
        Me.Controls.Add(Me.SkypeButton3)
        Me.SkypeButton4.Location = New System.Drawing.Point(928, 4)
        Me.SkypeButton4.Name = "SkypeButton4"
        Me.SkypeButton4.Size = New System.Drawing.Size(80, 24)
        Me.SkypeButton4.Text = "SkypeButton4"
        Me.Controls.Add(Me.SkypeButton4)
        Me.Button4.Location = New System.Drawing.Point(4, 32)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.Text = "OpenEditorForSelection"
        Me.Controls.Add(Me.Button4)
        Me.Button1.Location = New System.Drawing.Point(88, 32)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 24)
        Me.Button1.Text = "HandleFirstAction"
        Me.Controls.Add(Me.Button1)
        Me.Button2.Location = New System.Drawing.Point(172, 32)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(80, 24)
        Me.Button2.Text = "HandleSecondAction"
        Me.Controls.Add(Me.Button2)
        Me.Button3.Location = New System.Drawing.Point(256, 32)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(80, 24)
        Me.Button3.Text = "HandleThirdAction"
        Me.Controls.Add(Me.Button3)
        Me.ButtonSlot08.Location = New System.Drawing.Point(340, 32)
        Me.ButtonSlot08.Name = "ButtonSlot08"
        Me.ButtonSlot08.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot08.Text = "ButtonSlot08"
        Me.Controls.Add(Me.ButtonSlot08)
        Me.ButtonSlot07.Location = New System.Drawing.Point(424, 32)
        Me.ButtonSlot07.Name = "ButtonSlot07"
        Me.ButtonSlot07.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot07.Text = "ButtonSlot07"
        Me.Controls.Add(Me.ButtonSlot07)
        Me.Button5.Location = New System.Drawing.Point(508, 32)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 24)
        Me.Button5.Text = "OpenOrderDialog"
        Me.Controls.Add(Me.Button5)
        Me.Button6.Location = New System.Drawing.Point(592, 32)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 24)
        Me.Button6.Text = "OpenCustomerDialog"
        Me.Controls.Add(Me.Button6)
        Me.ButtonSlot04.Location = New System.Drawing.Point(676, 32)
        Me.ButtonSlot04.Name = "ButtonSlot04"
        Me.ButtonSlot04.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot04.Text = "ButtonSlot04"
        Me.Controls.Add(Me.ButtonSlot04)
        Me.CancelButton.Location = New System.Drawing.Point(760, 32)
        Me.CancelButton.Name = "CancelButton"
        Me.CancelButton.Size = New System.Drawing.Size(80, 24)
        Me.CancelButton.Text = "Cancel"
        Me.Controls.Add(Me.CancelButton)
        Me.DeleteButton.Location = New System.Drawing.Point(844, 32)
        Me.DeleteButton.Name = "DeleteButton"
        Me.DeleteButton.Size = New System.Drawing.Size(80, 24)
        Me.DeleteButton.Text = "Delete"
        Me.Controls.Add(Me.DeleteButton)
        Me.ButtonSlot06.Location = New System.Drawing.Point(928, 32)
        Me.ButtonSlot06.Name = "ButtonSlot06"
        Me.ButtonSlot06.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot06.Text = "ButtonSlot06"
        Me.Controls.Add(Me.ButtonSlot06)
        Me.ButtonSlot03.Location = New System.Drawing.Point(4, 60)
        Me.ButtonSlot03.Name = "ButtonSlot03"
        Me.ButtonSlot03.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot03.Text = "ButtonSlot03"
        Me.Controls.Add(Me.ButtonSlot03)
        Me.SubmitButton2.Location = New System.Drawing.Point(88, 60)
        Me.SubmitButton2.Name = "SubmitButton2"
        Me.SubmitButton2.Size = New System.Drawing.Size(80, 24)
        Me.SubmitButton2.Text = "SubmitButton2"
        Me.Controls.Add(Me.SubmitButton2)
        Me.EditButton.Location = New System.Drawing.Point(172, 60)
        Me.EditButton.Name = "EditButton"
        Me.EditButton.Size = New System.Drawing.Size(80, 24)
        Me.EditButton.Text = "Edit"
        Me.Controls.Add(Me.EditButton)
        Me.ActionButton.Location = New System.Drawing.Point(256, 60)
        Me.ActionButton.Name = "ActionButton"
        Me.ActionButton.Size = New System.Drawing.Size(80, 24)
        Me.ActionButton.Text = "Action"
        Me.Controls.Add(Me.ActionButton)
        Me.SaveButton.Location = New System.Drawing.Point(340, 60)
        Me.SaveButton.Name = "SaveButton"
        Me.SaveButton.Size = New System.Drawing.Size(80, 24)
        Me.SaveButton.Text = "Save"
        Me.Controls.Add(Me.SaveButton)
        Me.WatchedButton.Location = New System.Drawing.Point(424, 60)
        Me.WatchedButton.Name = "WatchedButton"
        Me.WatchedButton.Size = New System.Drawing.Size(80, 24)
        Me.WatchedButton.Text = "Watched"
        Me.Controls.Add(Me.WatchedButton)
        Me.WatchedImageButton.Location = New System.Drawing.Point(508, 60)
        Me.WatchedImageButton.Name = "WatchedImageButton"
        Me.WatchedImageButton.Size = New System.Drawing.Size(80, 24)
        Me.WatchedImageButton.Text = "WatchedImage"
        Me.Controls.Add(Me.WatchedImageButton)
        Me.ButtonSlot02.Location = New System.Drawing.Point(592, 60)
        Me.ButtonSlot02.Name = "ButtonSlot02"
        Me.ButtonSlot02.Size = New System.Drawing.Size(80, 24)
        Me.ButtonSlot02.Text = "ButtonSlot02"
        Me.Controls.Add(Me.ButtonSlot02)
        Me.LogoutButton.Location = New System.Drawing.Point(676, 60)
        Me.LogoutButton.Name = "LogoutButton"
        Me.LogoutButton.Size = New System.Drawing.Size(80, 24)
        Me.LogoutButton.Text = "Logout"
        Me.Controls.Add(Me.LogoutButton)
        Me.Button28.Location = New System.Drawing.Point(760, 60)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(80, 24)
        Me.Button28.Text = "OnNavigateClick3"
        Me.Controls.Add(Me.Button28)
        Me.Button7.Location = New System.Drawing.Point(844, 60)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 24)
        Me.Button7.Text = "OnOpenDetailClick"
        Me.Controls.Add(Me.Button7)
        Me.Button8.Location = New System.Drawing.Point(928, 60)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 24)
        Me.Button8.Text = "OnOpenTabbedDialogClick"
        Me.Controls.Add(Me.Button8)
        Me.Button9.Location = New System.Drawing.Point(4, 88)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 24)
        Me.Button9.Text = "OnRunDailyQueryClick"
        Me.Controls.Add(Me.Button9)
        Me.Button29.Location = New System.Drawing.Point(88, 88)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(80, 24)
        Me.Button29.Text = "OnGoBackClick"
        Me.Controls.Add(Me.Button29)
        Me.NextButton.Location = New System.Drawing.Point(172, 88)
        Me.NextButton.Name = "NextButton"
        Me.NextButton.Size = New System.Drawing.Size(80, 24)
        Me.NextButton.Text = "Next"
        Me.Controls.Add(Me.NextButton)
        Me.PrevButton.Location = New System.Drawing.Point(256, 88)
        Me.PrevButton.Name = "PrevButton"
        Me.PrevButton.Size = New System.Drawing.Size(80, 24)
        Me.PrevButton.Text = "Prev"
        Me.Controls.Add(Me.PrevButton)
        Me.Button10.Location = New System.Drawing.Point(340, 88)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(80, 24)
        Me.Button10.Text = "OnOpenSelectedFormClick"
        Me.Controls.Add(Me.Button10)
        Me.Button30.Location = New System.Drawing.Point(424, 88)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(80, 24)
        Me.Button30.Text = "OpenOptionsDialog"
        Me.Controls.Add(Me.Button30)
        Me.Button11.Location = New System.Drawing.Point(508, 88)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(80, 24)
        Me.Button11.Text = "OpenReportDialog"
        Me.Controls.Add(Me.Button11)
        Me.Button12.Location = New System.Drawing.Point(592, 88)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(80, 24)
        Me.Button12.Text = "OpenPrintDialog"
        Me.Controls.Add(Me.Button12)
        Me.Button13.Location = New System.Drawing.Point(676, 88)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 24)
        Me.Button13.Text = "OpenExportDialog"
        Me.Controls.Add(Me.Button13)
        Me.Button14.Location = New System.Drawing.Point(760, 88)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(80, 24)
        Me.Button14.Text = "OpenImportDialog"
        Me.Controls.Add(Me.Button14)
        Me.Button15.Location = New System.Drawing.Point(844, 88)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(80, 24)
        Me.Button15.Text = "OpenArchiveDialog"
        Me.Controls.Add(Me.Button15)
        Me.Button16.Location = New System.Drawing.Point(928, 88)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(80, 24)
        Me.Button16.Text = "OpenBackupDialog"
        Me.Controls.Add(Me.Button16)
        Me.Button17.Location = New System.Drawing.Point(4, 116)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(80, 24)
        Me.Button17.Text = "OpenRestoreDialog"
        Me.Controls.Add(Me.Button17)
        Me.Button18.Location = New System.Drawing.Point(88, 116)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(80, 24)
        Me.Button18.Text = "OpenAuditDialog"
        Me.Controls.Add(Me.Button18)
        Me.Button19.Location = New System.Drawing.Point(172, 116)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(80, 24)
        Me.Button19.Text = "OpenUserDialog"
        Me.Controls.Add(Me.Button19)
        Me.Button20.Location = New System.Drawing.Point(256, 116)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(80, 24)
        Me.Button20.Text = "OpenRoleDialog"
        Me.Controls.Add(Me.Button20)
        Me.Button21.Location = New System.Drawing.Point(340, 116)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(80, 24)
        Me.Button21.Text = "OnFormLoad"
        Me.Controls.Add(Me.Button21)
        Me.Button22.Location = New System.Drawing.Point(424, 116)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(80, 24)
        Me.Button22.Text = "OnRouteClick"
        Me.Controls.Add(Me.Button22)
        Me.Button23.Location = New System.Drawing.Point(508, 116)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(80, 24)
        Me.Button23.Text = "OnNavigateClick"
        Me.Controls.Add(Me.Button23)
        Me.Button37.Location = New System.Drawing.Point(592, 116)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(80, 24)
        Me.Button37.Text = "SelectDefaultTab"
        Me.Controls.Add(Me.Button37)
        Me.Button24.Location = New System.Drawing.Point(676, 116)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(80, 24)
        Me.Button24.Text = "OnModeSelect"
        Me.Controls.Add(Me.Button24)
        Me.HelpButton.Location = New System.Drawing.Point(760, 116)
        Me.HelpButton.Name = "HelpButton"
        Me.HelpButton.Size = New System.Drawing.Size(80, 24)
        Me.HelpButton.Text = "Help"
        Me.Controls.Add(Me.HelpButton)
        Me.Button31.Location = New System.Drawing.Point(844, 116)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(80, 24)
        Me.Button31.Text = "OpenSearchForm"
        Me.Controls.Add(Me.Button31)
        Me.Button32.Location = New System.Drawing.Point(928, 116)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(80, 24)
        Me.Button32.Text = "OpenReportForm"
        Me.Controls.Add(Me.Button32)
        Me.Button33.Location = New System.Drawing.Point(4, 144)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(80, 24)
        Me.Button33.Text = "OpenAboutForm"
        Me.Controls.Add(Me.Button33)
        Me.Button25.Location = New System.Drawing.Point(88, 144)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(80, 24)
        Me.Button25.Text = "SaveFormValues"
        Me.Controls.Add(Me.Button25)
        Me.Button34.Location = New System.Drawing.Point(172, 144)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(80, 24)
        Me.Button34.Text = "OpenSelectionDialog"
        Me.Controls.Add(Me.Button34)
        Me.Button27.Location = New System.Drawing.Point(256, 144)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(80, 24)
        Me.Button27.Text = "StartTimerClick"
        Me.Controls.Add(Me.Button27)
        Me.Button26.Location = New System.Drawing.Point(340, 144)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(80, 24)
        Me.Button26.Text = "CaptureFormValues"
        Me.Controls.Add(Me.Button26)
        Me.Button35.Location = New System.Drawing.Point(424, 144)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(80, 24)
        Me.Button35.Text = "OpenSecondaryForm"
        Me.Controls.Add(Me.Button35)
        Me.Button36.Location = New System.Drawing.Point(508, 144)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(80, 24)
        Me.Button36.Text = "OpenReportForm2"
        Me.Controls.Add(Me.Button36)
        Me.Button38.Location = New System.Drawing.Point(592, 144)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(80, 24)
        Me.Button38.Text = "HideForm"
        Me.Controls.Add(Me.Button38)
        Me.CallsTab.Name = "CallsTab"
        Me.CallsTab.Text = "CallsTab"
        Me.CallsTab.AutoScroll = True
        Me.MainTabs.Controls.Add(Me.CallsTab)
        Me.ZipTextBox.Location = New System.Drawing.Point(4, 4)
        Me.ZipTextBox.Name = "ZipTextBox"
        Me.ZipTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ZipTextBox)
        Me.TextSlot01.Location = New System.Drawing.Point(168, 4)
        Me.TextSlot01.Name = "TextSlot01"
        Me.TextSlot01.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot01)
        Me.CountryTextBox.Location = New System.Drawing.Point(332, 4)
        Me.CountryTextBox.Name = "CountryTextBox"
        Me.CountryTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CountryTextBox)
        Me.SeventhBox.Location = New System.Drawing.Point(496, 4)
        Me.SeventhBox.Name = "SeventhBox"
        Me.SeventhBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SeventhBox)
        Me.ModeBox.Location = New System.Drawing.Point(660, 4)
        Me.ModeBox.Name = "ModeBox"
        Me.ModeBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ModeBox)
        Me.NotesTextBox.Location = New System.Drawing.Point(824, 4)
        Me.NotesTextBox.Name = "NotesTextBox"
        Me.NotesTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NotesTextBox)
        Me.SourceBox.Location = New System.Drawing.Point(4, 28)
        Me.SourceBox.Name = "SourceBox"
        Me.SourceBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SourceBox)
        Me.TextSlot04.Location = New System.Drawing.Point(168, 28)
        Me.TextSlot04.Name = "TextSlot04"
        Me.TextSlot04.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot04)
        Me.ValueBox.Location = New System.Drawing.Point(332, 28)
        Me.ValueBox.Name = "ValueBox"
        Me.ValueBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ValueBox)
        Me.TextSlot09.Location = New System.Drawing.Point(496, 28)
        Me.TextSlot09.Name = "TextSlot09"
        Me.TextSlot09.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot09)
        Me.PasswordBox.Location = New System.Drawing.Point(660, 28)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PasswordBox)
        Me.PhoneBox2.Location = New System.Drawing.Point(824, 28)
        Me.PhoneBox2.Name = "PhoneBox2"
        Me.PhoneBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PhoneBox2)
        Me.TextSlot02.Location = New System.Drawing.Point(4, 52)
        Me.TextSlot02.Name = "TextSlot02"
        Me.TextSlot02.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot02)
        Me.TextSlot05.Location = New System.Drawing.Point(168, 52)
        Me.TextSlot05.Name = "TextSlot05"
        Me.TextSlot05.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot05)
        Me.TextSlot07.Location = New System.Drawing.Point(332, 52)
        Me.TextSlot07.Name = "TextSlot07"
        Me.TextSlot07.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot07)
        Me.NameBox2.Location = New System.Drawing.Point(496, 52)
        Me.NameBox2.Name = "NameBox2"
        Me.NameBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NameBox2)
        Me.RecordBox1.Location = New System.Drawing.Point(660, 52)
        Me.RecordBox1.Name = "RecordBox1"
        Me.RecordBox1.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RecordBox1)
        Me.SearchTextBox.Location = New System.Drawing.Point(824, 52)
        Me.SearchTextBox.Name = "SearchTextBox"
        Me.SearchTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SearchTextBox)
        Me.NotesBox.Location = New System.Drawing.Point(4, 76)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NotesBox)
        Me.AddressBox3.Location = New System.Drawing.Point(168, 76)
        Me.AddressBox3.Name = "AddressBox3"
        Me.AddressBox3.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.AddressBox3)
        Me.FilterBox.Location = New System.Drawing.Point(332, 76)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FilterBox)
        Me.DetailBox.Location = New System.Drawing.Point(496, 76)
        Me.DetailBox.Name = "DetailBox"
        Me.DetailBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.DetailBox)
        Me.RecordBox2.Location = New System.Drawing.Point(660, 76)
        Me.RecordBox2.Name = "RecordBox2"
        Me.RecordBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RecordBox2)
        Me.TextSlot03.Location = New System.Drawing.Point(824, 76)
        Me.TextSlot03.Name = "TextSlot03"
        Me.TextSlot03.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot03)
        Me.TextSlot06.Location = New System.Drawing.Point(4, 100)
        Me.TextSlot06.Name = "TextSlot06"
        Me.TextSlot06.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot06)
        Me.TextSlot08.Location = New System.Drawing.Point(168, 100)
        Me.TextSlot08.Name = "TextSlot08"
        Me.TextSlot08.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextSlot08)
        Me.EmailBox3.Location = New System.Drawing.Point(332, 100)
        Me.EmailBox3.Name = "EmailBox3"
        Me.EmailBox3.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EmailBox3)
        Me.EmailTextBox.Location = New System.Drawing.Point(496, 100)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EmailTextBox)
        Me.PhoneTextBox.Location = New System.Drawing.Point(660, 100)
        Me.PhoneTextBox.Name = "PhoneTextBox"
        Me.PhoneTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PhoneTextBox)
        Me.SearchBox.Location = New System.Drawing.Point(824, 100)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SearchBox)
        Me.AddressTextBox.Location = New System.Drawing.Point(4, 124)
        Me.AddressTextBox.Name = "AddressTextBox"
        Me.AddressTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.AddressTextBox)
        Me.NameTextBox.Location = New System.Drawing.Point(168, 124)
        Me.NameTextBox.Name = "NameTextBox"
        Me.NameTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NameTextBox)
        Me.CityTextBox.Location = New System.Drawing.Point(332, 124)
        Me.CityTextBox.Name = "CityTextBox"
        Me.CityTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CityTextBox)
        Me.ErrorInput.Location = New System.Drawing.Point(496, 124)
        Me.ErrorInput.Name = "ErrorInput"
        Me.ErrorInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ErrorInput)
        Me.StatusInput.Location = New System.Drawing.Point(660, 124)
        Me.StatusInput.Name = "StatusInput"
        Me.StatusInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.StatusInput)
        Me.ThirdBox.Location = New System.Drawing.Point(824, 124)
        Me.ThirdBox.Name = "ThirdBox"
        Me.ThirdBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ThirdBox)
        Me.EighteenthWatchedBox.Location = New System.Drawing.Point(4, 148)
        Me.EighteenthWatchedBox.Name = "EighteenthWatchedBox"
        Me.EighteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EighteenthWatchedBox)
        Me.CodeTextBox.Location = New System.Drawing.Point(168, 148)
        Me.CodeTextBox.Name = "CodeTextBox"
        Me.CodeTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CodeTextBox)
        Me.RemarksTextBox.Location = New System.Drawing.Point(332, 148)
        Me.RemarksTextBox.Name = "RemarksTextBox"
        Me.RemarksTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RemarksTextBox)
        Me.FirstInput.Location = New System.Drawing.Point(496, 148)
        Me.FirstInput.Name = "FirstInput"
        Me.FirstInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FirstInput)
        Me.ThirdInput.Location = New System.Drawing.Point(660, 148)
        Me.ThirdInput.Name = "ThirdInput"
        Me.ThirdInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ThirdInput)
        Me.FourthInput.Location = New System.Drawing.Point(824, 148)
        Me.FourthInput.Name = "FourthInput"
        Me.FourthInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FourthInput)
        Me.NineteenthWatchedBox.Location = New System.Drawing.Point(4, 172)
        Me.NineteenthWatchedBox.Name = "NineteenthWatchedBox"
        Me.NineteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NineteenthWatchedBox)
        Me.RecordBox3.Location = New System.Drawing.Point(168, 172)
        Me.RecordBox3.Name = "RecordBox3"
        Me.RecordBox3.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RecordBox3)
        Me.TitleInput.Location = New System.Drawing.Point(332, 172)
        Me.TitleInput.Name = "TitleInput"
        Me.TitleInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TitleInput)
        Me.NoteInput.Location = New System.Drawing.Point(496, 172)
        Me.NoteInput.Name = "NoteInput"
        Me.NoteInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NoteInput)
        Me.CodeInput.Location = New System.Drawing.Point(660, 172)
        Me.CodeInput.Name = "CodeInput"
        Me.CodeInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CodeInput)
        Me.PathInput.Location = New System.Drawing.Point(824, 172)
        Me.PathInput.Name = "PathInput"
        Me.PathInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PathInput)
        Me.ModeInput.Location = New System.Drawing.Point(4, 196)
        Me.ModeInput.Name = "ModeInput"
        Me.ModeInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ModeInput)
        Me.LabelInput.Location = New System.Drawing.Point(168, 196)
        Me.LabelInput.Name = "LabelInput"
        Me.LabelInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.LabelInput)
        Me.RangeInput.Location = New System.Drawing.Point(332, 196)
        Me.RangeInput.Name = "RangeInput"
        Me.RangeInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RangeInput)
        Me.OwnerInput.Location = New System.Drawing.Point(496, 196)
        Me.OwnerInput.Name = "OwnerInput"
        Me.OwnerInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.OwnerInput)
        Me.ContactInput.Location = New System.Drawing.Point(660, 196)
        Me.ContactInput.Name = "ContactInput"
        Me.ContactInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ContactInput)
        Me.EmailInput.Location = New System.Drawing.Point(824, 196)
        Me.EmailInput.Name = "EmailInput"
        Me.EmailInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EmailInput)
        Me.PhoneInput.Location = New System.Drawing.Point(4, 220)
        Me.PhoneInput.Name = "PhoneInput"
        Me.PhoneInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PhoneInput)
        Me.AddressInput.Location = New System.Drawing.Point(168, 220)
        Me.AddressInput.Name = "AddressInput"
        Me.AddressInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.AddressInput)
        Me.CommentBox.Location = New System.Drawing.Point(332, 220)
        Me.CommentBox.Name = "CommentBox"
        Me.CommentBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CommentBox)
        Me.RatingBox.Location = New System.Drawing.Point(496, 220)
        Me.RatingBox.Name = "RatingBox"
        Me.RatingBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RatingBox)
        Me.LyricsBox.Location = New System.Drawing.Point(660, 220)
        Me.LyricsBox.Name = "LyricsBox"
        Me.LyricsBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.LyricsBox)
        Me.QueueBox.Location = New System.Drawing.Point(824, 220)
        Me.QueueBox.Name = "QueueBox"
        Me.QueueBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.QueueBox)
        Me.SecondBox.Location = New System.Drawing.Point(4, 244)
        Me.SecondBox.Name = "SecondBox"
        Me.SecondBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SecondBox)
        Me.VolumeBox.Location = New System.Drawing.Point(168, 244)
        Me.VolumeBox.Name = "VolumeBox"
        Me.VolumeBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.VolumeBox)
        Me.CityInput.Location = New System.Drawing.Point(332, 244)
        Me.CityInput.Name = "CityInput"
        Me.CityInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CityInput)
        Me.ZipInput.Location = New System.Drawing.Point(496, 244)
        Me.ZipInput.Name = "ZipInput"
        Me.ZipInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ZipInput)
        Me.RegionInput.Location = New System.Drawing.Point(660, 244)
        Me.RegionInput.Name = "RegionInput"
        Me.RegionInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RegionInput)
        Me.CountryInput.Location = New System.Drawing.Point(824, 244)
        Me.CountryInput.Name = "CountryInput"
        Me.CountryInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CountryInput)
        Me.ProfileInput.Location = New System.Drawing.Point(4, 268)
        Me.ProfileInput.Name = "ProfileInput"
        Me.ProfileInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ProfileInput)
        Me.ArchiveInput.Location = New System.Drawing.Point(168, 268)
        Me.ArchiveInput.Name = "ArchiveInput"
        Me.ArchiveInput.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ArchiveInput)
        Me.NameBox3.Location = New System.Drawing.Point(332, 268)
        Me.NameBox3.Name = "NameBox3"
        Me.NameBox3.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NameBox3)
        Me.TitleBox.Location = New System.Drawing.Point(496, 268)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TitleBox)
        Me.PathBox.Location = New System.Drawing.Point(660, 268)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.PathBox)
        Me.SearchBox2.Location = New System.Drawing.Point(824, 268)
        Me.SearchBox2.Name = "SearchBox2"
        Me.SearchBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SearchBox2)
        Me.CountBox.Location = New System.Drawing.Point(4, 292)
        Me.CountBox.Name = "CountBox"
        Me.CountBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.CountBox)
        Me.NoteBox3.Location = New System.Drawing.Point(168, 292)
        Me.NoteBox3.Name = "NoteBox3"
        Me.NoteBox3.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NoteBox3)
        Me.ExtraBox.Location = New System.Drawing.Point(332, 292)
        Me.ExtraBox.Name = "ExtraBox"
        Me.ExtraBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraBox)
        Me.LeftBox.Location = New System.Drawing.Point(496, 292)
        Me.LeftBox.Name = "LeftBox"
        Me.LeftBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.LeftBox)
        Me.RightBox.Location = New System.Drawing.Point(660, 292)
        Me.RightBox.Name = "RightBox"
        Me.RightBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.RightBox)
        Me.TopBox.Location = New System.Drawing.Point(824, 292)
        Me.TopBox.Name = "TopBox"
        Me.TopBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TopBox)
        Me.BottomBox.Location = New System.Drawing.Point(4, 316)
        Me.BottomBox.Name = "BottomBox"
        Me.BottomBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.BottomBox)
        Me.ExtraTextBox11.Location = New System.Drawing.Point(168, 316)
        Me.ExtraTextBox11.Name = "ExtraTextBox11"
        Me.ExtraTextBox11.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox11)
        Me.TwelfthBox.Location = New System.Drawing.Point(332, 316)
        Me.TwelfthBox.Name = "TwelfthBox"
        Me.TwelfthBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TwelfthBox)
        Me.EleventhBox2.Location = New System.Drawing.Point(496, 316)
        Me.EleventhBox2.Name = "EleventhBox2"
        Me.EleventhBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EleventhBox2)
        Me.TenthBox.Location = New System.Drawing.Point(660, 316)
        Me.TenthBox.Name = "TenthBox"
        Me.TenthBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TenthBox)
        Me.NinthBox2.Location = New System.Drawing.Point(824, 316)
        Me.NinthBox2.Name = "NinthBox2"
        Me.NinthBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NinthBox2)
        Me.EighthBox2.Location = New System.Drawing.Point(4, 340)
        Me.EighthBox2.Name = "EighthBox2"
        Me.EighthBox2.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EighthBox2)
        Me.FourteenthTextBox.Location = New System.Drawing.Point(168, 340)
        Me.FourteenthTextBox.Name = "FourteenthTextBox"
        Me.FourteenthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FourteenthTextBox)
        Me.ThirteenthTextBox.Location = New System.Drawing.Point(332, 340)
        Me.ThirteenthTextBox.Name = "ThirteenthTextBox"
        Me.ThirteenthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ThirteenthTextBox)
        Me.TwelfthTextBox.Location = New System.Drawing.Point(496, 340)
        Me.TwelfthTextBox.Name = "TwelfthTextBox"
        Me.TwelfthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TwelfthTextBox)
        Me.EleventhTextBox.Location = New System.Drawing.Point(660, 340)
        Me.EleventhTextBox.Name = "EleventhTextBox"
        Me.EleventhTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EleventhTextBox)
        Me.TenthTextBox.Location = New System.Drawing.Point(824, 340)
        Me.TenthTextBox.Name = "TenthTextBox"
        Me.TenthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TenthTextBox)
        Me.NinthTextBox.Location = New System.Drawing.Point(4, 364)
        Me.NinthTextBox.Name = "NinthTextBox"
        Me.NinthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.NinthTextBox)
        Me.EighthTextBox.Location = New System.Drawing.Point(168, 364)
        Me.EighthTextBox.Name = "EighthTextBox"
        Me.EighthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.EighthTextBox)
        Me.SeventhTextBox.Location = New System.Drawing.Point(332, 364)
        Me.SeventhTextBox.Name = "SeventhTextBox"
        Me.SeventhTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SeventhTextBox)
        Me.SixthTextBox.Location = New System.Drawing.Point(496, 364)
        Me.SixthTextBox.Name = "SixthTextBox"
        Me.SixthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SixthTextBox)
        Me.FifthTextBox.Location = New System.Drawing.Point(660, 364)
        Me.FifthTextBox.Name = "FifthTextBox"
        Me.FifthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FifthTextBox)
        Me.FourthTextBox.Location = New System.Drawing.Point(824, 364)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FourthTextBox)
        Me.ThirdTextBox.Location = New System.Drawing.Point(4, 388)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ThirdTextBox)
        Me.SecondTextBox.Location = New System.Drawing.Point(168, 388)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.SecondTextBox)
        Me.FirstTextBox.Location = New System.Drawing.Point(332, 388)
        Me.FirstTextBox.Name = "FirstTextBox"
        Me.FirstTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FirstTextBox)
        Me.FifteenthTextBox.Location = New System.Drawing.Point(496, 388)
        Me.FifteenthTextBox.Name = "FifteenthTextBox"
        Me.FifteenthTextBox.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.FifteenthTextBox)
        Me.ExtraTextBox01.Location = New System.Drawing.Point(660, 388)
        Me.ExtraTextBox01.Name = "ExtraTextBox01"
        Me.ExtraTextBox01.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox01)
        Me.ExtraTextBox02.Location = New System.Drawing.Point(824, 388)
        Me.ExtraTextBox02.Name = "ExtraTextBox02"
        Me.ExtraTextBox02.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox02)
        Me.ExtraTextBox03.Location = New System.Drawing.Point(4, 412)
        Me.ExtraTextBox03.Name = "ExtraTextBox03"
        Me.ExtraTextBox03.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox03)
        Me.ExtraTextBox04.Location = New System.Drawing.Point(168, 412)
        Me.ExtraTextBox04.Name = "ExtraTextBox04"
        Me.ExtraTextBox04.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox04)
        Me.ExtraTextBox05.Location = New System.Drawing.Point(332, 412)
        Me.ExtraTextBox05.Name = "ExtraTextBox05"
        Me.ExtraTextBox05.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox05)
        Me.ExtraTextBox06.Location = New System.Drawing.Point(496, 412)
        Me.ExtraTextBox06.Name = "ExtraTextBox06"
        Me.ExtraTextBox06.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox06)
        Me.ExtraTextBox07.Location = New System.Drawing.Point(660, 412)
        Me.ExtraTextBox07.Name = "ExtraTextBox07"
        Me.ExtraTextBox07.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox07)
        Me.ExtraTextBox08.Location = New System.Drawing.Point(824, 412)
        Me.ExtraTextBox08.Name = "ExtraTextBox08"
        Me.ExtraTextBox08.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox08)
        Me.ExtraTextBox09.Location = New System.Drawing.Point(4, 436)
        Me.ExtraTextBox09.Name = "ExtraTextBox09"
        Me.ExtraTextBox09.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.ExtraTextBox09)
        Me.TextBox29.Location = New System.Drawing.Point(168, 436)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox29)
        Me.TextBox28.Location = New System.Drawing.Point(332, 436)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox28)
        Me.TextBox27.Location = New System.Drawing.Point(496, 436)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox27)
        Me.TextBox26.Location = New System.Drawing.Point(660, 436)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox26)
        Me.TextBox25.Location = New System.Drawing.Point(824, 436)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox25)
        Me.TextBox24.Location = New System.Drawing.Point(4, 460)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox24)
        Me.TextBox23.Location = New System.Drawing.Point(168, 460)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox23)
        Me.TextBox22.Location = New System.Drawing.Point(332, 460)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox22)
        Me.TextBox21.Location = New System.Drawing.Point(496, 460)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox21)
        Me.TextBox20.Location = New System.Drawing.Point(660, 460)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(156, 20)
        Me.CallsTab.Controls.Add(Me.TextBox20)
        Me.DetailsTab.Name = "DetailsTab"
        Me.DetailsTab.Text = "DetailsTab"
        Me.DetailsTab.AutoScroll = True
        Me.MainTabs.Controls.Add(Me.DetailsTab)
        Me.ExtraTextBox10.Location = New System.Drawing.Point(4, 4)
        Me.ExtraTextBox10.Name = "ExtraTextBox10"
        Me.ExtraTextBox10.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.ExtraTextBox10)
        Me.TextBox19.Location = New System.Drawing.Point(168, 4)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox19)
        Me.TextBox18.Location = New System.Drawing.Point(332, 4)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox18)
        Me.TextBox17.Location = New System.Drawing.Point(496, 4)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox17)
        Me.TextBox16.Location = New System.Drawing.Point(660, 4)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox16)
        Me.TextBox15.Location = New System.Drawing.Point(824, 4)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox15)
        Me.TextBox14.Location = New System.Drawing.Point(4, 28)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox14)
        Me.TextBox13.Location = New System.Drawing.Point(168, 28)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox13)
        Me.TextBox12.Location = New System.Drawing.Point(332, 28)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox12)
        Me.TextBox11.Location = New System.Drawing.Point(496, 28)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox11)
        Me.TextBox10.Location = New System.Drawing.Point(660, 28)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox10)
        Me.TextBox09.Location = New System.Drawing.Point(824, 28)
        Me.TextBox09.Name = "TextBox09"
        Me.TextBox09.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox09)
        Me.TextBox08.Location = New System.Drawing.Point(4, 52)
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox08)
        Me.TextBox07.Location = New System.Drawing.Point(168, 52)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox07)
        Me.TextBox06.Location = New System.Drawing.Point(332, 52)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox06)
        Me.TextBox05.Location = New System.Drawing.Point(496, 52)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox05)
        Me.TextBox04.Location = New System.Drawing.Point(660, 52)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox04)
        Me.TextBox03.Location = New System.Drawing.Point(824, 52)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox03)
        Me.TextBox02.Location = New System.Drawing.Point(4, 76)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox02)
        Me.TextBox01.Location = New System.Drawing.Point(168, 76)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TextBox01)
        Me.RecordBox4.Location = New System.Drawing.Point(332, 76)
        Me.RecordBox4.Name = "RecordBox4"
        Me.RecordBox4.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.RecordBox4)
        Me.RecordBox5.Location = New System.Drawing.Point(496, 76)
        Me.RecordBox5.Name = "RecordBox5"
        Me.RecordBox5.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.RecordBox5)
        Me.SeventeenthWatchedBox.Location = New System.Drawing.Point(660, 76)
        Me.SeventeenthWatchedBox.Name = "SeventeenthWatchedBox"
        Me.SeventeenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.SeventeenthWatchedBox)
        Me.SixthBox.Location = New System.Drawing.Point(824, 76)
        Me.SixthBox.Name = "SixthBox"
        Me.SixthBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.SixthBox)
        Me.TimeBox.Location = New System.Drawing.Point(4, 100)
        Me.TimeBox.Name = "TimeBox"
        Me.TimeBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.TimeBox)
        Me.ArtistBox.Location = New System.Drawing.Point(168, 100)
        Me.ArtistBox.Name = "ArtistBox"
        Me.ArtistBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.ArtistBox)
        Me.AlbumBox.Location = New System.Drawing.Point(332, 100)
        Me.AlbumBox.Name = "AlbumBox"
        Me.AlbumBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.AlbumBox)
        Me.GenreBox.Location = New System.Drawing.Point(496, 100)
        Me.GenreBox.Name = "GenreBox"
        Me.GenreBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.GenreBox)
        Me.YearBox.Location = New System.Drawing.Point(660, 100)
        Me.YearBox.Name = "YearBox"
        Me.YearBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.YearBox)
        Me.FifthBox.Location = New System.Drawing.Point(824, 100)
        Me.FifthBox.Name = "FifthBox"
        Me.FifthBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.FifthBox)
        Me.FourthBox2.Location = New System.Drawing.Point(4, 124)
        Me.FourthBox2.Name = "FourthBox2"
        Me.FourthBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.FourthBox2)
        Me.OutputBox2.Location = New System.Drawing.Point(168, 124)
        Me.OutputBox2.Name = "OutputBox2"
        Me.OutputBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.OutputBox2)
        Me.WatchedBox14.Location = New System.Drawing.Point(332, 124)
        Me.WatchedBox14.Name = "WatchedBox14"
        Me.WatchedBox14.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox14)
        Me.TitleLabel2.Location = New System.Drawing.Point(496, 124)
        Me.TitleLabel2.Name = "TitleLabel2"
        Me.TitleLabel2.Size = New System.Drawing.Size(156, 20)
        Me.TitleLabel2.Text = "TitleLabel2"
        Me.DetailsTab.Controls.Add(Me.TitleLabel2)
        Me.SubtitleLabel.Location = New System.Drawing.Point(660, 124)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Size = New System.Drawing.Size(156, 20)
        Me.SubtitleLabel.Text = "SubtitleLabel"
        Me.DetailsTab.Controls.Add(Me.SubtitleLabel)
        Me.StatusLabel2.Location = New System.Drawing.Point(824, 124)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Size = New System.Drawing.Size(156, 20)
        Me.StatusLabel2.Text = "StatusLabel2"
        Me.DetailsTab.Controls.Add(Me.StatusLabel2)
        Me.HintLabel.Location = New System.Drawing.Point(4, 148)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Size = New System.Drawing.Size(156, 20)
        Me.HintLabel.Text = "HintLabel"
        Me.DetailsTab.Controls.Add(Me.HintLabel)
        Me.FooterLabel.Location = New System.Drawing.Point(168, 148)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Size = New System.Drawing.Size(156, 20)
        Me.FooterLabel.Text = "FooterLabel"
        Me.DetailsTab.Controls.Add(Me.FooterLabel)
        Me.ErrorLabel.Location = New System.Drawing.Point(332, 148)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Size = New System.Drawing.Size(156, 20)
        Me.ErrorLabel.Text = "ErrorLabel"
        Me.DetailsTab.Controls.Add(Me.ErrorLabel)
        Me.WarningLabel.Location = New System.Drawing.Point(496, 148)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Size = New System.Drawing.Size(156, 20)
        Me.WarningLabel.Text = "WarningLabel"
        Me.DetailsTab.Controls.Add(Me.WarningLabel)
        Me.InfoLabel2.Location = New System.Drawing.Point(660, 148)
        Me.InfoLabel2.Name = "InfoLabel2"
        Me.InfoLabel2.Size = New System.Drawing.Size(156, 20)
        Me.InfoLabel2.Text = "InfoLabel2"
        Me.DetailsTab.Controls.Add(Me.InfoLabel2)
        Me.NoteLabel.Location = New System.Drawing.Point(824, 148)
        Me.NoteLabel.Name = "NoteLabel"
        Me.NoteLabel.Size = New System.Drawing.Size(156, 20)
        Me.NoteLabel.Text = "NoteLabel"
        Me.DetailsTab.Controls.Add(Me.NoteLabel)
        Me.PrimaryLabel.Location = New System.Drawing.Point(4, 172)
        Me.PrimaryLabel.Name = "PrimaryLabel"
        Me.PrimaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.PrimaryLabel.Text = "PrimaryLabel"
        Me.DetailsTab.Controls.Add(Me.PrimaryLabel)
        Me.SecondaryLabel.Location = New System.Drawing.Point(168, 172)
        Me.SecondaryLabel.Name = "SecondaryLabel"
        Me.SecondaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.SecondaryLabel.Text = "SecondaryLabel"
        Me.DetailsTab.Controls.Add(Me.SecondaryLabel)
        Me.TertiaryLabel.Location = New System.Drawing.Point(332, 172)
        Me.TertiaryLabel.Name = "TertiaryLabel"
        Me.TertiaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.TertiaryLabel.Text = "TertiaryLabel"
        Me.DetailsTab.Controls.Add(Me.TertiaryLabel)
        Me.QuaternaryLabel.Location = New System.Drawing.Point(496, 172)
        Me.QuaternaryLabel.Name = "QuaternaryLabel"
        Me.QuaternaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.QuaternaryLabel.Text = "QuaternaryLabel"
        Me.DetailsTab.Controls.Add(Me.QuaternaryLabel)
        Me.QuinaryLabel.Location = New System.Drawing.Point(660, 172)
        Me.QuinaryLabel.Name = "QuinaryLabel"
        Me.QuinaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.QuinaryLabel.Text = "QuinaryLabel"
        Me.DetailsTab.Controls.Add(Me.QuinaryLabel)
        Me.SenaryLabel.Location = New System.Drawing.Point(824, 172)
        Me.SenaryLabel.Name = "SenaryLabel"
        Me.SenaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.SenaryLabel.Text = "SenaryLabel"
        Me.DetailsTab.Controls.Add(Me.SenaryLabel)
        Me.SeptenaryLabel.Location = New System.Drawing.Point(4, 196)
        Me.SeptenaryLabel.Name = "SeptenaryLabel"
        Me.SeptenaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.SeptenaryLabel.Text = "SeptenaryLabel"
        Me.DetailsTab.Controls.Add(Me.SeptenaryLabel)
        Me.OctonaryLabel.Location = New System.Drawing.Point(168, 196)
        Me.OctonaryLabel.Name = "OctonaryLabel"
        Me.OctonaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.OctonaryLabel.Text = "OctonaryLabel"
        Me.DetailsTab.Controls.Add(Me.OctonaryLabel)
        Me.NonaryLabel.Location = New System.Drawing.Point(332, 196)
        Me.NonaryLabel.Name = "NonaryLabel"
        Me.NonaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.NonaryLabel.Text = "NonaryLabel"
        Me.DetailsTab.Controls.Add(Me.NonaryLabel)
        Me.DenaryLabel.Location = New System.Drawing.Point(496, 196)
        Me.DenaryLabel.Name = "DenaryLabel"
        Me.DenaryLabel.Size = New System.Drawing.Size(156, 20)
        Me.DenaryLabel.Text = "DenaryLabel"
        Me.DetailsTab.Controls.Add(Me.DenaryLabel)
        Me.SixteenthLabel.Location = New System.Drawing.Point(660, 196)
        Me.SixteenthLabel.Name = "SixteenthLabel"
        Me.SixteenthLabel.Size = New System.Drawing.Size(156, 20)
        Me.SixteenthLabel.Text = "SixteenthLabel"
        Me.DetailsTab.Controls.Add(Me.SixteenthLabel)
        Me.DataLabel01.Location = New System.Drawing.Point(824, 196)
        Me.DataLabel01.Name = "DataLabel01"
        Me.DataLabel01.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel01.Text = "DataLabel01"
        Me.DetailsTab.Controls.Add(Me.DataLabel01)
        Me.DataLabel02.Location = New System.Drawing.Point(4, 220)
        Me.DataLabel02.Name = "DataLabel02"
        Me.DataLabel02.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel02.Text = "DataLabel02"
        Me.DetailsTab.Controls.Add(Me.DataLabel02)
        Me.DataLabel03.Location = New System.Drawing.Point(168, 220)
        Me.DataLabel03.Name = "DataLabel03"
        Me.DataLabel03.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel03.Text = "DataLabel03"
        Me.DetailsTab.Controls.Add(Me.DataLabel03)
        Me.DataLabel04.Location = New System.Drawing.Point(332, 220)
        Me.DataLabel04.Name = "DataLabel04"
        Me.DataLabel04.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel04.Text = "DataLabel04"
        Me.DetailsTab.Controls.Add(Me.DataLabel04)
        Me.DataLabel05.Location = New System.Drawing.Point(496, 220)
        Me.DataLabel05.Name = "DataLabel05"
        Me.DataLabel05.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel05.Text = "DataLabel05"
        Me.DetailsTab.Controls.Add(Me.DataLabel05)
        Me.DataLabel06.Location = New System.Drawing.Point(660, 220)
        Me.DataLabel06.Name = "DataLabel06"
        Me.DataLabel06.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel06.Text = "DataLabel06"
        Me.DetailsTab.Controls.Add(Me.DataLabel06)
        Me.DataLabel07.Location = New System.Drawing.Point(824, 220)
        Me.DataLabel07.Name = "DataLabel07"
        Me.DataLabel07.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel07.Text = "DataLabel07"
        Me.DetailsTab.Controls.Add(Me.DataLabel07)
        Me.DataLabel08.Location = New System.Drawing.Point(4, 244)
        Me.DataLabel08.Name = "DataLabel08"
        Me.DataLabel08.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel08.Text = "DataLabel08"
        Me.DetailsTab.Controls.Add(Me.DataLabel08)
        Me.DataLabel09.Location = New System.Drawing.Point(168, 244)
        Me.DataLabel09.Name = "DataLabel09"
        Me.DataLabel09.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel09.Text = "DataLabel09"
        Me.DetailsTab.Controls.Add(Me.DataLabel09)
        Me.DataLabel10.Location = New System.Drawing.Point(332, 244)
        Me.DataLabel10.Name = "DataLabel10"
        Me.DataLabel10.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel10.Text = "DataLabel10"
        Me.DetailsTab.Controls.Add(Me.DataLabel10)
        Me.DataLabel11.Location = New System.Drawing.Point(496, 244)
        Me.DataLabel11.Name = "DataLabel11"
        Me.DataLabel11.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel11.Text = "DataLabel11"
        Me.DetailsTab.Controls.Add(Me.DataLabel11)
        Me.DataLabel12.Location = New System.Drawing.Point(660, 244)
        Me.DataLabel12.Name = "DataLabel12"
        Me.DataLabel12.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel12.Text = "DataLabel12"
        Me.DetailsTab.Controls.Add(Me.DataLabel12)
        Me.DataLabel13.Location = New System.Drawing.Point(824, 244)
        Me.DataLabel13.Name = "DataLabel13"
        Me.DataLabel13.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel13.Text = "DataLabel13"
        Me.DetailsTab.Controls.Add(Me.DataLabel13)
        Me.DataLabel14.Location = New System.Drawing.Point(4, 268)
        Me.DataLabel14.Name = "DataLabel14"
        Me.DataLabel14.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel14.Text = "DataLabel14"
        Me.DetailsTab.Controls.Add(Me.DataLabel14)
        Me.TwentyFirstLabel.Location = New System.Drawing.Point(168, 268)
        Me.TwentyFirstLabel.Name = "TwentyFirstLabel"
        Me.TwentyFirstLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentyFirstLabel.Text = "TwentyFirstLabel"
        Me.DetailsTab.Controls.Add(Me.TwentyFirstLabel)
        Me.TwentiethLabel.Location = New System.Drawing.Point(332, 268)
        Me.TwentiethLabel.Name = "TwentiethLabel"
        Me.TwentiethLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentiethLabel.Text = "TwentiethLabel"
        Me.DetailsTab.Controls.Add(Me.TwentiethLabel)
        Me.NineteenthLabel.Location = New System.Drawing.Point(496, 268)
        Me.NineteenthLabel.Name = "NineteenthLabel"
        Me.NineteenthLabel.Size = New System.Drawing.Size(156, 20)
        Me.NineteenthLabel.Text = "NineteenthLabel"
        Me.DetailsTab.Controls.Add(Me.NineteenthLabel)
        Me.EighteenthLabel.Location = New System.Drawing.Point(660, 268)
        Me.EighteenthLabel.Name = "EighteenthLabel"
        Me.EighteenthLabel.Size = New System.Drawing.Size(156, 20)
        Me.EighteenthLabel.Text = "EighteenthLabel"
        Me.DetailsTab.Controls.Add(Me.EighteenthLabel)
        Me.SeventeenthLabel.Location = New System.Drawing.Point(824, 268)
        Me.SeventeenthLabel.Name = "SeventeenthLabel"
        Me.SeventeenthLabel.Size = New System.Drawing.Size(156, 20)
        Me.SeventeenthLabel.Text = "SeventeenthLabel"
        Me.DetailsTab.Controls.Add(Me.SeventeenthLabel)
        Me.ExtraTextBox12.Location = New System.Drawing.Point(4, 292)
        Me.ExtraTextBox12.Name = "ExtraTextBox12"
        Me.ExtraTextBox12.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.ExtraTextBox12)
        Me.Label06.Location = New System.Drawing.Point(168, 292)
        Me.Label06.Name = "Label06"
        Me.Label06.Size = New System.Drawing.Size(156, 20)
        Me.Label06.Text = "Label06"
        Me.DetailsTab.Controls.Add(Me.Label06)
        Me.Label05.Location = New System.Drawing.Point(332, 292)
        Me.Label05.Name = "Label05"
        Me.Label05.Size = New System.Drawing.Size(156, 20)
        Me.Label05.Text = "Label05"
        Me.DetailsTab.Controls.Add(Me.Label05)
        Me.Label04.Location = New System.Drawing.Point(496, 292)
        Me.Label04.Name = "Label04"
        Me.Label04.Size = New System.Drawing.Size(156, 20)
        Me.Label04.Text = "Label04"
        Me.DetailsTab.Controls.Add(Me.Label04)
        Me.Label03.Location = New System.Drawing.Point(660, 292)
        Me.Label03.Name = "Label03"
        Me.Label03.Size = New System.Drawing.Size(156, 20)
        Me.Label03.Text = "Label03"
        Me.DetailsTab.Controls.Add(Me.Label03)
        Me.Label02.Location = New System.Drawing.Point(824, 292)
        Me.Label02.Name = "Label02"
        Me.Label02.Size = New System.Drawing.Size(156, 20)
        Me.Label02.Text = "Label02"
        Me.DetailsTab.Controls.Add(Me.Label02)
        Me.KeyLabelTwentyEight.Location = New System.Drawing.Point(4, 316)
        Me.KeyLabelTwentyEight.Name = "KeyLabelTwentyEight"
        Me.KeyLabelTwentyEight.Size = New System.Drawing.Size(156, 20)
        Me.KeyLabelTwentyEight.Text = "KeyLabelTwentyEight"
        Me.DetailsTab.Controls.Add(Me.KeyLabelTwentyEight)
        Me.DataLabel15.Location = New System.Drawing.Point(168, 316)
        Me.DataLabel15.Name = "DataLabel15"
        Me.DataLabel15.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel15.Text = "DataLabel15"
        Me.DetailsTab.Controls.Add(Me.DataLabel15)
        Me.DataLabel16.Location = New System.Drawing.Point(332, 316)
        Me.DataLabel16.Name = "DataLabel16"
        Me.DataLabel16.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel16.Text = "DataLabel16"
        Me.DetailsTab.Controls.Add(Me.DataLabel16)
        Me.DataLabel17.Location = New System.Drawing.Point(496, 316)
        Me.DataLabel17.Name = "DataLabel17"
        Me.DataLabel17.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel17.Text = "DataLabel17"
        Me.DetailsTab.Controls.Add(Me.DataLabel17)
        Me.DataLabel18.Location = New System.Drawing.Point(660, 316)
        Me.DataLabel18.Name = "DataLabel18"
        Me.DataLabel18.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel18.Text = "DataLabel18"
        Me.DetailsTab.Controls.Add(Me.DataLabel18)
        Me.DataLabel19.Location = New System.Drawing.Point(824, 316)
        Me.DataLabel19.Name = "DataLabel19"
        Me.DataLabel19.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel19.Text = "DataLabel19"
        Me.DetailsTab.Controls.Add(Me.DataLabel19)
        Me.DataLabel20.Location = New System.Drawing.Point(4, 340)
        Me.DataLabel20.Name = "DataLabel20"
        Me.DataLabel20.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel20.Text = "DataLabel20"
        Me.DetailsTab.Controls.Add(Me.DataLabel20)
        Me.DataLabel21.Location = New System.Drawing.Point(168, 340)
        Me.DataLabel21.Name = "DataLabel21"
        Me.DataLabel21.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel21.Text = "DataLabel21"
        Me.DetailsTab.Controls.Add(Me.DataLabel21)
        Me.DataLabel22.Location = New System.Drawing.Point(332, 340)
        Me.DataLabel22.Name = "DataLabel22"
        Me.DataLabel22.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel22.Text = "DataLabel22"
        Me.DetailsTab.Controls.Add(Me.DataLabel22)
        Me.DataLabel23.Location = New System.Drawing.Point(496, 340)
        Me.DataLabel23.Name = "DataLabel23"
        Me.DataLabel23.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel23.Text = "DataLabel23"
        Me.DetailsTab.Controls.Add(Me.DataLabel23)
        Me.DataLabel24.Location = New System.Drawing.Point(660, 340)
        Me.DataLabel24.Name = "DataLabel24"
        Me.DataLabel24.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel24.Text = "DataLabel24"
        Me.DetailsTab.Controls.Add(Me.DataLabel24)
        Me.DataLabel25.Location = New System.Drawing.Point(824, 340)
        Me.DataLabel25.Name = "DataLabel25"
        Me.DataLabel25.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel25.Text = "DataLabel25"
        Me.DetailsTab.Controls.Add(Me.DataLabel25)
        Me.DataLabel26.Location = New System.Drawing.Point(4, 364)
        Me.DataLabel26.Name = "DataLabel26"
        Me.DataLabel26.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel26.Text = "DataLabel26"
        Me.DetailsTab.Controls.Add(Me.DataLabel26)
        Me.DataLabel27.Location = New System.Drawing.Point(168, 364)
        Me.DataLabel27.Name = "DataLabel27"
        Me.DataLabel27.Size = New System.Drawing.Size(156, 20)
        Me.DataLabel27.Text = "DataLabel27"
        Me.DetailsTab.Controls.Add(Me.DataLabel27)
        Me.StatBox01.Location = New System.Drawing.Point(332, 364)
        Me.StatBox01.Name = "StatBox01"
        Me.StatBox01.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox01)
        Me.StatBox02.Location = New System.Drawing.Point(496, 364)
        Me.StatBox02.Name = "StatBox02"
        Me.StatBox02.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox02)
        Me.StatBox03.Location = New System.Drawing.Point(660, 364)
        Me.StatBox03.Name = "StatBox03"
        Me.StatBox03.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox03)
        Me.StatBox04.Location = New System.Drawing.Point(824, 364)
        Me.StatBox04.Name = "StatBox04"
        Me.StatBox04.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox04)
        Me.StatBox05.Location = New System.Drawing.Point(4, 388)
        Me.StatBox05.Name = "StatBox05"
        Me.StatBox05.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox05)
        Me.StatBox06.Location = New System.Drawing.Point(168, 388)
        Me.StatBox06.Name = "StatBox06"
        Me.StatBox06.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox06)
        Me.StatBox07.Location = New System.Drawing.Point(332, 388)
        Me.StatBox07.Name = "StatBox07"
        Me.StatBox07.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox07)
        Me.StatBox08.Location = New System.Drawing.Point(496, 388)
        Me.StatBox08.Name = "StatBox08"
        Me.StatBox08.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox08)
        Me.StatBox09.Location = New System.Drawing.Point(660, 388)
        Me.StatBox09.Name = "StatBox09"
        Me.StatBox09.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox09)
        Me.StatBox10.Location = New System.Drawing.Point(824, 388)
        Me.StatBox10.Name = "StatBox10"
        Me.StatBox10.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox10)
        Me.StatBox11.Location = New System.Drawing.Point(4, 412)
        Me.StatBox11.Name = "StatBox11"
        Me.StatBox11.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox11)
        Me.StatBox12.Location = New System.Drawing.Point(168, 412)
        Me.StatBox12.Name = "StatBox12"
        Me.StatBox12.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox12)
        Me.StatBox13.Location = New System.Drawing.Point(332, 412)
        Me.StatBox13.Name = "StatBox13"
        Me.StatBox13.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox13)
        Me.StatBox14.Location = New System.Drawing.Point(496, 412)
        Me.StatBox14.Name = "StatBox14"
        Me.StatBox14.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox14)
        Me.StatBox15.Location = New System.Drawing.Point(660, 412)
        Me.StatBox15.Name = "StatBox15"
        Me.StatBox15.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox15)
        Me.StatBox16.Location = New System.Drawing.Point(824, 412)
        Me.StatBox16.Name = "StatBox16"
        Me.StatBox16.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox16)
        Me.StatBox17.Location = New System.Drawing.Point(4, 436)
        Me.StatBox17.Name = "StatBox17"
        Me.StatBox17.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox17)
        Me.StatBox18.Location = New System.Drawing.Point(168, 436)
        Me.StatBox18.Name = "StatBox18"
        Me.StatBox18.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.StatBox18)
        Me.WatchedBox01.Location = New System.Drawing.Point(332, 436)
        Me.WatchedBox01.Name = "WatchedBox01"
        Me.WatchedBox01.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox01)
        Me.WatchedBox02.Location = New System.Drawing.Point(496, 436)
        Me.WatchedBox02.Name = "WatchedBox02"
        Me.WatchedBox02.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox02)
        Me.WatchedBox03.Location = New System.Drawing.Point(660, 436)
        Me.WatchedBox03.Name = "WatchedBox03"
        Me.WatchedBox03.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox03)
        Me.WatchedBox04.Location = New System.Drawing.Point(824, 436)
        Me.WatchedBox04.Name = "WatchedBox04"
        Me.WatchedBox04.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox04)
        Me.WatchedBox05.Location = New System.Drawing.Point(4, 460)
        Me.WatchedBox05.Name = "WatchedBox05"
        Me.WatchedBox05.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox05)
        Me.WatchedBox06.Location = New System.Drawing.Point(168, 460)
        Me.WatchedBox06.Name = "WatchedBox06"
        Me.WatchedBox06.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox06)
        Me.WatchedBox07.Location = New System.Drawing.Point(332, 460)
        Me.WatchedBox07.Name = "WatchedBox07"
        Me.WatchedBox07.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox07)
        Me.WatchedBox08.Location = New System.Drawing.Point(496, 460)
        Me.WatchedBox08.Name = "WatchedBox08"
        Me.WatchedBox08.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox08)
        Me.WatchedBox09.Location = New System.Drawing.Point(660, 460)
        Me.WatchedBox09.Name = "WatchedBox09"
        Me.WatchedBox09.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab.Controls.Add(Me.WatchedBox09)
        ' The entries of the screens nothing else opens (MainForm.AccountForms.vb), then the boxes those screens
        ' write back into, in rows at the end of the Details tab.
        Me.CoBorrowerButton = New System.Windows.Forms.Button()
        Me.CoBorrowerButton.Text = "Co-Debtor Information"
        Me.CustomerMessageButton = New System.Windows.Forms.Button()
        Me.CustomerMessageButton.Text = "John Smith"
        Me.AddContactButton = New System.Windows.Forms.Button()
        Me.AddContactButton.Text = "Add Contact Form"
        Me.AttorneyContactButton = New System.Windows.Forms.Button()
        Me.AttorneyContactButton.Text = "Add/Edit Attorney Information"
        Me.AttorneyLetterButton = New System.Windows.Forms.Button()
        Me.AttorneyLetterButton.Text = "OpenAttorneyLetterForm"
        Me.EmploymentButton = New System.Windows.Forms.Button()
        Me.EmploymentButton.Text = "OpenEmploymentForm"
        Me.AssignedCommentsButton = New System.Windows.Forms.Button()
        Me.AssignedCommentsButton.Text = "ASSIGNED COMMENTS"
        Me.FirstLettersButton = New System.Windows.Forms.Button()
        Me.FirstLettersButton.Text = "First Letters"
        Me.ATTORNEYNAMEBOX = New System.Windows.Forms.TextBox()
        Me.ATTORNEYLETTERSBOX = New System.Windows.Forms.TextBox()
        Me.DOCKETNUMBERBOX = New System.Windows.Forms.TextBox()
        Me.DATEFILEDBOX = New System.Windows.Forms.TextBox()
        Me.COURTFILEDBOX = New System.Windows.Forms.TextBox()
        Me.BANKRUPTCYTYPEBOX = New System.Windows.Forms.TextBox()
        Me.BKVERIFICATIONSTATUSBOX = New System.Windows.Forms.TextBox()
        Me.OCCUPATIONBOX = New System.Windows.Forms.TextBox()
        Me.EMPLOYERADDRESSBOX = New System.Windows.Forms.TextBox()
        Me.CURRENTLYEMPLOYEDBOX = New System.Windows.Forms.TextBox()
        Me.SPOUSEOCCUPATIONBOX = New System.Windows.Forms.TextBox()
        Me.SPOUSEEMPLOYERADDRESSBOX = New System.Windows.Forms.TextBox()
        Me.editWORKPHONE = New System.Windows.Forms.TextBox()
        Me.editSPOUSEWORKPHONE = New System.Windows.Forms.TextBox()
        Me.editEMPLOYER = New System.Windows.Forms.TextBox()
        Me.editSPOUSEEMPLOYER = New System.Windows.Forms.TextBox()
        Dim joinedControls() As System.Windows.Forms.Control = {Me.CoBorrowerButton, Me.CustomerMessageButton, Me.AddContactButton,
            Me.AttorneyContactButton, Me.AttorneyLetterButton, Me.EmploymentButton, Me.AssignedCommentsButton,
            Me.FirstLettersButton, Me.ATTORNEYNAMEBOX, Me.ATTORNEYLETTERSBOX, Me.DOCKETNUMBERBOX, Me.DATEFILEDBOX, Me.COURTFILEDBOX,
            Me.BANKRUPTCYTYPEBOX, Me.BKVERIFICATIONSTATUSBOX, Me.OCCUPATIONBOX, Me.EMPLOYERADDRESSBOX, Me.CURRENTLYEMPLOYEDBOX,
            Me.SPOUSEOCCUPATIONBOX, Me.SPOUSEEMPLOYERADDRESSBOX, Me.editWORKPHONE, Me.editSPOUSEWORKPHONE,
            Me.editEMPLOYER, Me.editSPOUSEEMPLOYER}
        For i As Integer = 0 To joinedControls.Length - 1
            joinedControls(i).Location = New System.Drawing.Point(4 + 164 * (i Mod 6), 488 + 28 * (i \ 6))
            joinedControls(i).Size = New System.Drawing.Size(156, 24)
            Me.DetailsTab.Controls.Add(joinedControls(i))
        Next
        Me.DetailsTab2.Name = "DetailsTab2"
        Me.DetailsTab2.Text = "DetailsTab2"
        Me.DetailsTab2.AutoScroll = True
        Me.MainTabs.Controls.Add(Me.DetailsTab2)
        Me.WatchedBox10.Location = New System.Drawing.Point(4, 4)
        Me.WatchedBox10.Name = "WatchedBox10"
        Me.WatchedBox10.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox10)
        Me.WatchedBox11.Location = New System.Drawing.Point(168, 4)
        Me.WatchedBox11.Name = "WatchedBox11"
        Me.WatchedBox11.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox11)
        Me.WatchedBox12.Location = New System.Drawing.Point(332, 4)
        Me.WatchedBox12.Name = "WatchedBox12"
        Me.WatchedBox12.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox12)
        Me.WatchedBox13.Location = New System.Drawing.Point(496, 4)
        Me.WatchedBox13.Name = "WatchedBox13"
        Me.WatchedBox13.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox13)
        Me.SixteenthWatchedBox.Location = New System.Drawing.Point(660, 4)
        Me.SixteenthWatchedBox.Name = "SixteenthWatchedBox"
        Me.SixteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SixteenthWatchedBox)
        Me.FifteenthWatchedBox.Location = New System.Drawing.Point(824, 4)
        Me.FifteenthWatchedBox.Name = "FifteenthWatchedBox"
        Me.FifteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FifteenthWatchedBox)
        Me.FourteenthWatchedBox.Location = New System.Drawing.Point(4, 28)
        Me.FourteenthWatchedBox.Name = "FourteenthWatchedBox"
        Me.FourteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FourteenthWatchedBox)
        Me.ThirteenthWatchedBox.Location = New System.Drawing.Point(168, 28)
        Me.ThirteenthWatchedBox.Name = "ThirteenthWatchedBox"
        Me.ThirteenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ThirteenthWatchedBox)
        Me.TwelfthWatchedBox.Location = New System.Drawing.Point(332, 28)
        Me.TwelfthWatchedBox.Name = "TwelfthWatchedBox"
        Me.TwelfthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TwelfthWatchedBox)
        Me.EleventhWatchedBox.Location = New System.Drawing.Point(496, 28)
        Me.EleventhWatchedBox.Name = "EleventhWatchedBox"
        Me.EleventhWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.EleventhWatchedBox)
        Me.TenthWatchedBox.Location = New System.Drawing.Point(660, 28)
        Me.TenthWatchedBox.Name = "TenthWatchedBox"
        Me.TenthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TenthWatchedBox)
        Me.NinthWatchedBox.Location = New System.Drawing.Point(824, 28)
        Me.NinthWatchedBox.Name = "NinthWatchedBox"
        Me.NinthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.NinthWatchedBox)
        Me.EighthWatchedBox.Location = New System.Drawing.Point(4, 52)
        Me.EighthWatchedBox.Name = "EighthWatchedBox"
        Me.EighthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.EighthWatchedBox)
        Me.SeventhWatchedBox.Location = New System.Drawing.Point(168, 52)
        Me.SeventhWatchedBox.Name = "SeventhWatchedBox"
        Me.SeventhWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SeventhWatchedBox)
        Me.SixthWatchedBox.Location = New System.Drawing.Point(332, 52)
        Me.SixthWatchedBox.Name = "SixthWatchedBox"
        Me.SixthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SixthWatchedBox)
        Me.FifthWatchedBox.Location = New System.Drawing.Point(496, 52)
        Me.FifthWatchedBox.Name = "FifthWatchedBox"
        Me.FifthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FifthWatchedBox)
        Me.FourthWatchedBox.Location = New System.Drawing.Point(660, 52)
        Me.FourthWatchedBox.Name = "FourthWatchedBox"
        Me.FourthWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FourthWatchedBox)
        Me.ThirdWatchedBox.Location = New System.Drawing.Point(824, 52)
        Me.ThirdWatchedBox.Name = "ThirdWatchedBox"
        Me.ThirdWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ThirdWatchedBox)
        Me.SecondWatchedBox.Location = New System.Drawing.Point(4, 76)
        Me.SecondWatchedBox.Name = "SecondWatchedBox"
        Me.SecondWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SecondWatchedBox)
        Me.WatchedBox28.Location = New System.Drawing.Point(168, 76)
        Me.WatchedBox28.Name = "WatchedBox28"
        Me.WatchedBox28.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox28)
        Me.WatchedBox27.Location = New System.Drawing.Point(332, 76)
        Me.WatchedBox27.Name = "WatchedBox27"
        Me.WatchedBox27.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox27)
        Me.WatchedBox26.Location = New System.Drawing.Point(496, 76)
        Me.WatchedBox26.Name = "WatchedBox26"
        Me.WatchedBox26.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox26)
        Me.WatchedBox25.Location = New System.Drawing.Point(660, 76)
        Me.WatchedBox25.Name = "WatchedBox25"
        Me.WatchedBox25.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox25)
        Me.WatchedBox24.Location = New System.Drawing.Point(824, 76)
        Me.WatchedBox24.Name = "WatchedBox24"
        Me.WatchedBox24.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox24)
        Me.WatchedBox23.Location = New System.Drawing.Point(4, 100)
        Me.WatchedBox23.Name = "WatchedBox23"
        Me.WatchedBox23.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox23)
        Me.WatchedBox22.Location = New System.Drawing.Point(168, 100)
        Me.WatchedBox22.Name = "WatchedBox22"
        Me.WatchedBox22.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox22)
        Me.WatchedBox21.Location = New System.Drawing.Point(332, 100)
        Me.WatchedBox21.Name = "WatchedBox21"
        Me.WatchedBox21.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox21)
        Me.WatchedBox20.Location = New System.Drawing.Point(496, 100)
        Me.WatchedBox20.Name = "WatchedBox20"
        Me.WatchedBox20.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox20)
        Me.WatchedBox19.Location = New System.Drawing.Point(660, 100)
        Me.WatchedBox19.Name = "WatchedBox19"
        Me.WatchedBox19.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox19)
        Me.WatchedBox18.Location = New System.Drawing.Point(824, 100)
        Me.WatchedBox18.Name = "WatchedBox18"
        Me.WatchedBox18.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox18)
        Me.WatchedBox17.Location = New System.Drawing.Point(4, 124)
        Me.WatchedBox17.Name = "WatchedBox17"
        Me.WatchedBox17.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox17)
        Me.WatchedBox16.Location = New System.Drawing.Point(168, 124)
        Me.WatchedBox16.Name = "WatchedBox16"
        Me.WatchedBox16.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox16)
        Me.WatchedBox15.Location = New System.Drawing.Point(332, 124)
        Me.WatchedBox15.Name = "WatchedBox15"
        Me.WatchedBox15.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.WatchedBox15)
        Me.TagInput.Location = New System.Drawing.Point(496, 124)
        Me.TagInput.Name = "TagInput"
        Me.TagInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TagInput)
        Me.ImportInput.Location = New System.Drawing.Point(660, 124)
        Me.ImportInput.Name = "ImportInput"
        Me.ImportInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ImportInput)
        Me.FilterBox2.Location = New System.Drawing.Point(824, 124)
        Me.FilterBox2.Name = "FilterBox2"
        Me.FilterBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FilterBox2)
        Me.SearchInput.Location = New System.Drawing.Point(4, 148)
        Me.SearchInput.Name = "SearchInput"
        Me.SearchInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SearchInput)
        Me.FilterInput.Location = New System.Drawing.Point(168, 148)
        Me.FilterInput.Name = "FilterInput"
        Me.FilterInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FilterInput)
        Me.StatusLabel6.Location = New System.Drawing.Point(332, 148)
        Me.StatusLabel6.Name = "StatusLabel6"
        Me.StatusLabel6.Size = New System.Drawing.Size(156, 20)
        Me.StatusLabel6.Text = "StatusLabel6"
        Me.DetailsTab2.Controls.Add(Me.StatusLabel6)
        Me.CodeBox2.Location = New System.Drawing.Point(496, 148)
        Me.CodeBox2.Name = "CodeBox2"
        Me.CodeBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.CodeBox2)
        Me.QueryBox.Location = New System.Drawing.Point(660, 148)
        Me.QueryBox.Name = "QueryBox"
        Me.QueryBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.QueryBox)
        Me.ReferenceBox.Location = New System.Drawing.Point(824, 148)
        Me.ReferenceBox.Name = "ReferenceBox"
        Me.ReferenceBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ReferenceBox)
        Me.UserBox.Location = New System.Drawing.Point(4, 172)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.UserBox)
        Me.StatusLabel5.Location = New System.Drawing.Point(168, 172)
        Me.StatusLabel5.Name = "StatusLabel5"
        Me.StatusLabel5.Size = New System.Drawing.Size(156, 20)
        Me.StatusLabel5.Text = "StatusLabel5"
        Me.DetailsTab2.Controls.Add(Me.StatusLabel5)
        Me.TextSlot10.Location = New System.Drawing.Point(332, 172)
        Me.TextSlot10.Name = "TextSlot10"
        Me.TextSlot10.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextSlot10)
        Me.TextSlot11.Location = New System.Drawing.Point(496, 172)
        Me.TextSlot11.Name = "TextSlot11"
        Me.TextSlot11.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextSlot11)
        Me.TwentiethWatchedBox.Location = New System.Drawing.Point(660, 172)
        Me.TwentiethWatchedBox.Name = "TwentiethWatchedBox"
        Me.TwentiethWatchedBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TwentiethWatchedBox)
        Me.TextBox38.Location = New System.Drawing.Point(824, 172)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox38)
        Me.TextBox37.Location = New System.Drawing.Point(4, 196)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox37)
        Me.TextBox36.Location = New System.Drawing.Point(168, 196)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox36)
        Me.TextBox35.Location = New System.Drawing.Point(332, 196)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox35)
        Me.TextBox34.Location = New System.Drawing.Point(496, 196)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox34)
        Me.TextBox33.Location = New System.Drawing.Point(660, 196)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox33)
        Me.TextBox32.Location = New System.Drawing.Point(824, 196)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox32)
        Me.TextBox31.Location = New System.Drawing.Point(4, 220)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox31)
        Me.TextBox30.Location = New System.Drawing.Point(168, 220)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox30)
        Me.TextBox39.Location = New System.Drawing.Point(332, 220)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox39)
        Me.TextBox41.Location = New System.Drawing.Point(496, 220)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TextBox41)
        Me.SecondInput.Location = New System.Drawing.Point(660, 220)
        Me.SecondInput.Name = "SecondInput"
        Me.SecondInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SecondInput)
        Me.ExtraBox1.Location = New System.Drawing.Point(824, 220)
        Me.ExtraBox1.Name = "ExtraBox1"
        Me.ExtraBox1.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ExtraBox1)
        Me.ExtraBox2.Location = New System.Drawing.Point(4, 244)
        Me.ExtraBox2.Name = "ExtraBox2"
        Me.ExtraBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ExtraBox2)
        Me.StatusCodeBox1.Location = New System.Drawing.Point(168, 244)
        Me.StatusCodeBox1.Name = "StatusCodeBox1"
        Me.StatusCodeBox1.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox1)
        Me.StatusCodeBox2.Location = New System.Drawing.Point(332, 244)
        Me.StatusCodeBox2.Name = "StatusCodeBox2"
        Me.StatusCodeBox2.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox2)
        Me.StatusCodeBox3.Location = New System.Drawing.Point(496, 244)
        Me.StatusCodeBox3.Name = "StatusCodeBox3"
        Me.StatusCodeBox3.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox3)
        Me.StatusCodeBox4.Location = New System.Drawing.Point(660, 244)
        Me.StatusCodeBox4.Name = "StatusCodeBox4"
        Me.StatusCodeBox4.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox4)
        Me.StatusCodeBox5.Location = New System.Drawing.Point(824, 244)
        Me.StatusCodeBox5.Name = "StatusCodeBox5"
        Me.StatusCodeBox5.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox5)
        Me.StatusCodeBox6.Location = New System.Drawing.Point(4, 268)
        Me.StatusCodeBox6.Name = "StatusCodeBox6"
        Me.StatusCodeBox6.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox6)
        Me.StatusCodeBox7.Location = New System.Drawing.Point(168, 268)
        Me.StatusCodeBox7.Name = "StatusCodeBox7"
        Me.StatusCodeBox7.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StatusCodeBox7)
        Me.FirstStatusInput.Location = New System.Drawing.Point(332, 268)
        Me.FirstStatusInput.Name = "FirstStatusInput"
        Me.FirstStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FirstStatusInput)
        Me.SecondStatusInput.Location = New System.Drawing.Point(496, 268)
        Me.SecondStatusInput.Name = "SecondStatusInput"
        Me.SecondStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SecondStatusInput)
        Me.ThirdStatusInput.Location = New System.Drawing.Point(660, 268)
        Me.ThirdStatusInput.Name = "ThirdStatusInput"
        Me.ThirdStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.ThirdStatusInput)
        Me.FourthStatusInput.Location = New System.Drawing.Point(824, 268)
        Me.FourthStatusInput.Name = "FourthStatusInput"
        Me.FourthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FourthStatusInput)
        Me.FifthStatusInput.Location = New System.Drawing.Point(4, 292)
        Me.FifthStatusInput.Name = "FifthStatusInput"
        Me.FifthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.FifthStatusInput)
        Me.SixthStatusInput.Location = New System.Drawing.Point(168, 292)
        Me.SixthStatusInput.Name = "SixthStatusInput"
        Me.SixthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SixthStatusInput)
        Me.SeventhStatusInput.Location = New System.Drawing.Point(332, 292)
        Me.SeventhStatusInput.Name = "SeventhStatusInput"
        Me.SeventhStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.SeventhStatusInput)
        Me.EighthStatusInput.Location = New System.Drawing.Point(496, 292)
        Me.EighthStatusInput.Name = "EighthStatusInput"
        Me.EighthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.EighthStatusInput)
        Me.NinthStatusInput.Location = New System.Drawing.Point(660, 292)
        Me.NinthStatusInput.Name = "NinthStatusInput"
        Me.NinthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.NinthStatusInput)
        Me.TenthStatusInput.Location = New System.Drawing.Point(824, 292)
        Me.TenthStatusInput.Name = "TenthStatusInput"
        Me.TenthStatusInput.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.TenthStatusInput)
        Me.StageFourLabel.Location = New System.Drawing.Point(4, 316)
        Me.StageFourLabel.Name = "StageFourLabel"
        Me.StageFourLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageFourLabel.Text = "StageFourLabel"
        Me.DetailsTab2.Controls.Add(Me.StageFourLabel)
        Me.StageFourField.Location = New System.Drawing.Point(168, 316)
        Me.StageFourField.Name = "StageFourField"
        Me.StageFourField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageFourField)
        Me.StageFiveLabel.Location = New System.Drawing.Point(332, 316)
        Me.StageFiveLabel.Name = "StageFiveLabel"
        Me.StageFiveLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageFiveLabel.Text = "StageFiveLabel"
        Me.DetailsTab2.Controls.Add(Me.StageFiveLabel)
        Me.StageFiveField.Location = New System.Drawing.Point(496, 316)
        Me.StageFiveField.Name = "StageFiveField"
        Me.StageFiveField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageFiveField)
        Me.StageSixLabel.Location = New System.Drawing.Point(660, 316)
        Me.StageSixLabel.Name = "StageSixLabel"
        Me.StageSixLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageSixLabel.Text = "StageSixLabel"
        Me.DetailsTab2.Controls.Add(Me.StageSixLabel)
        Me.StageSixField.Location = New System.Drawing.Point(824, 316)
        Me.StageSixField.Name = "StageSixField"
        Me.StageSixField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageSixField)
        Me.StageSevenLabel.Location = New System.Drawing.Point(4, 340)
        Me.StageSevenLabel.Name = "StageSevenLabel"
        Me.StageSevenLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageSevenLabel.Text = "StageSevenLabel"
        Me.DetailsTab2.Controls.Add(Me.StageSevenLabel)
        Me.StageSevenField.Location = New System.Drawing.Point(168, 340)
        Me.StageSevenField.Name = "StageSevenField"
        Me.StageSevenField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageSevenField)
        Me.StageEightLabel.Location = New System.Drawing.Point(332, 340)
        Me.StageEightLabel.Name = "StageEightLabel"
        Me.StageEightLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageEightLabel.Text = "StageEightLabel"
        Me.DetailsTab2.Controls.Add(Me.StageEightLabel)
        Me.StageEightField.Location = New System.Drawing.Point(496, 340)
        Me.StageEightField.Name = "StageEightField"
        Me.StageEightField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageEightField)
        Me.StageNineLabel.Location = New System.Drawing.Point(660, 340)
        Me.StageNineLabel.Name = "StageNineLabel"
        Me.StageNineLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageNineLabel.Text = "StageNineLabel"
        Me.DetailsTab2.Controls.Add(Me.StageNineLabel)
        Me.StageNineField.Location = New System.Drawing.Point(824, 340)
        Me.StageNineField.Name = "StageNineField"
        Me.StageNineField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageNineField)
        Me.StageTenLabel.Location = New System.Drawing.Point(4, 364)
        Me.StageTenLabel.Name = "StageTenLabel"
        Me.StageTenLabel.Size = New System.Drawing.Size(156, 20)
        Me.StageTenLabel.Text = "StageTenLabel"
        Me.DetailsTab2.Controls.Add(Me.StageTenLabel)
        Me.StageTenField.Location = New System.Drawing.Point(168, 364)
        Me.StageTenField.Name = "StageTenField"
        Me.StageTenField.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.StageTenField)
        Me.TwentyEighthLabel.Location = New System.Drawing.Point(332, 364)
        Me.TwentyEighthLabel.Name = "TwentyEighthLabel"
        Me.TwentyEighthLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentyEighthLabel.Text = "TwentyEighthLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentyEighthLabel)
        Me.TwentySeventhLabel.Location = New System.Drawing.Point(496, 364)
        Me.TwentySeventhLabel.Name = "TwentySeventhLabel"
        Me.TwentySeventhLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentySeventhLabel.Text = "TwentySeventhLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentySeventhLabel)
        Me.TwentySixthLabel.Location = New System.Drawing.Point(660, 364)
        Me.TwentySixthLabel.Name = "TwentySixthLabel"
        Me.TwentySixthLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentySixthLabel.Text = "TwentySixthLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentySixthLabel)
        Me.TwentyFifthLabel.Location = New System.Drawing.Point(824, 364)
        Me.TwentyFifthLabel.Name = "TwentyFifthLabel"
        Me.TwentyFifthLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentyFifthLabel.Text = "TwentyFifthLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentyFifthLabel)
        Me.TwentyFourthLabel.Location = New System.Drawing.Point(4, 388)
        Me.TwentyFourthLabel.Name = "TwentyFourthLabel"
        Me.TwentyFourthLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentyFourthLabel.Text = "TwentyFourthLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentyFourthLabel)
        Me.TwentyThirdLabel.Location = New System.Drawing.Point(168, 388)
        Me.TwentyThirdLabel.Name = "TwentyThirdLabel"
        Me.TwentyThirdLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentyThirdLabel.Text = "TwentyThirdLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentyThirdLabel)
        Me.TwentySecondLabel.Location = New System.Drawing.Point(332, 388)
        Me.TwentySecondLabel.Name = "TwentySecondLabel"
        Me.TwentySecondLabel.Size = New System.Drawing.Size(156, 20)
        Me.TwentySecondLabel.Text = "TwentySecondLabel"
        Me.DetailsTab2.Controls.Add(Me.TwentySecondLabel)
        Me.HighlightBox12.Location = New System.Drawing.Point(496, 388)
        Me.HighlightBox12.Name = "HighlightBox12"
        Me.HighlightBox12.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox12.Text = "HighlightBox12"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox12)
        Me.HighlightBox11.Location = New System.Drawing.Point(660, 388)
        Me.HighlightBox11.Name = "HighlightBox11"
        Me.HighlightBox11.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox11.Text = "HighlightBox11"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox11)
        Me.HighlightBox10.Location = New System.Drawing.Point(824, 388)
        Me.HighlightBox10.Name = "HighlightBox10"
        Me.HighlightBox10.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox10.Text = "HighlightBox10"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox10)
        Me.HighlightBox09.Location = New System.Drawing.Point(4, 412)
        Me.HighlightBox09.Name = "HighlightBox09"
        Me.HighlightBox09.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox09.Text = "HighlightBox09"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox09)
        Me.HighlightBox08.Location = New System.Drawing.Point(168, 412)
        Me.HighlightBox08.Name = "HighlightBox08"
        Me.HighlightBox08.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox08.Text = "HighlightBox08"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox08)
        Me.HighlightBox07.Location = New System.Drawing.Point(332, 412)
        Me.HighlightBox07.Name = "HighlightBox07"
        Me.HighlightBox07.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox07.Text = "HighlightBox07"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox07)
        Me.HighlightBox06.Location = New System.Drawing.Point(496, 412)
        Me.HighlightBox06.Name = "HighlightBox06"
        Me.HighlightBox06.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox06.Text = "HighlightBox06"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox06)
        Me.HighlightBox05.Location = New System.Drawing.Point(660, 412)
        Me.HighlightBox05.Name = "HighlightBox05"
        Me.HighlightBox05.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox05.Text = "HighlightBox05"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox05)
        Me.HighlightBox04.Location = New System.Drawing.Point(824, 412)
        Me.HighlightBox04.Name = "HighlightBox04"
        Me.HighlightBox04.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox04.Text = "HighlightBox04"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox04)
        Me.HighlightBox03.Location = New System.Drawing.Point(4, 436)
        Me.HighlightBox03.Name = "HighlightBox03"
        Me.HighlightBox03.Size = New System.Drawing.Size(156, 20)
        Me.HighlightBox03.Text = "HighlightBox03"
        Me.DetailsTab2.Controls.Add(Me.HighlightBox03)
        Me.RecordLabel.Location = New System.Drawing.Point(168, 436)
        Me.RecordLabel.Name = "RecordLabel"
        Me.RecordLabel.Size = New System.Drawing.Size(156, 20)
        Me.RecordLabel.Text = "RecordLabel"
        Me.DetailsTab2.Controls.Add(Me.RecordLabel)
        Me.RecordLabel2.Location = New System.Drawing.Point(332, 436)
        Me.RecordLabel2.Name = "RecordLabel2"
        Me.RecordLabel2.Size = New System.Drawing.Size(156, 20)
        Me.RecordLabel2.Text = "RecordLabel2"
        Me.DetailsTab2.Controls.Add(Me.RecordLabel2)
        Me.RecordLabel3.Location = New System.Drawing.Point(496, 436)
        Me.RecordLabel3.Name = "RecordLabel3"
        Me.RecordLabel3.Size = New System.Drawing.Size(156, 20)
        Me.RecordLabel3.Text = "RecordLabel3"
        Me.DetailsTab2.Controls.Add(Me.RecordLabel3)
        Me.WatchedLabel.Location = New System.Drawing.Point(660, 436)
        Me.WatchedLabel.Name = "WatchedLabel"
        Me.WatchedLabel.Size = New System.Drawing.Size(156, 20)
        Me.WatchedLabel.Text = "WatchedLabel"
        Me.DetailsTab2.Controls.Add(Me.WatchedLabel)
        Me.OrderBox.Location = New System.Drawing.Point(824, 436)
        Me.OrderBox.Name = "OrderBox"
        Me.OrderBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.OrderBox)
        Me.NumberBox.Location = New System.Drawing.Point(4, 460)
        Me.NumberBox.Name = "NumberBox"
        Me.NumberBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.NumberBox)
        Me.LinkBox.Location = New System.Drawing.Point(168, 460)
        Me.LinkBox.Name = "LinkBox"
        Me.LinkBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.LinkBox)
        Me.EntryBox.Location = New System.Drawing.Point(332, 460)
        Me.EntryBox.Name = "EntryBox"
        Me.EntryBox.Size = New System.Drawing.Size(156, 20)
        Me.DetailsTab2.Controls.Add(Me.EntryBox)
        Me.ResultGrid2.Location = New System.Drawing.Point(4, 488)
        Me.ResultGrid2.Name = "ResultGrid2"
        Me.ResultGrid2.Size = New System.Drawing.Size(320, 200)
        Me.DetailsTab2.Controls.Add(Me.ResultGrid2)
        Me.TrackList.Location = New System.Drawing.Point(334, 488)
        Me.TrackList.Name = "TrackList"
        Me.TrackList.Size = New System.Drawing.Size(320, 200)
        Me.DetailsTab2.Controls.Add(Me.TrackList)
        Me.Browser.Location = New System.Drawing.Point(664, 488)
        Me.Browser.Name = "Browser"
        Me.Browser.Size = New System.Drawing.Size(320, 200)
        Me.DetailsTab2.Controls.Add(Me.Browser)
        Me.MainTabs.Location = New System.Drawing.Point(4, 172)
        Me.MainTabs.Name = "MainTabs"
        Me.MainTabs.SelectedIndex = 0
        Me.MainTabs.Size = New System.Drawing.Size(1008, 580)
        Me.Controls.Add(Me.MainTabs)
        Me.TimeLabel.Location = New System.Drawing.Point(4, 4)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Size = New System.Drawing.Size(156, 20)
        Me.TimeLabel.Text = "TimeLabel"
        Me.StatusPanel.Controls.Add(Me.TimeLabel)
        Me.UserLabel.Location = New System.Drawing.Point(168, 4)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Size = New System.Drawing.Size(156, 20)
        Me.UserLabel.Text = "UserLabel"
        Me.StatusPanel.Controls.Add(Me.UserLabel)
        Me.CountLabel.Location = New System.Drawing.Point(332, 4)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Size = New System.Drawing.Size(156, 20)
        Me.CountLabel.Text = "CountLabel"
        Me.StatusPanel.Controls.Add(Me.CountLabel)
        CountLabel2.Location = New System.Drawing.Point(496, 4)
        CountLabel2.Name = "CountLabel2"
        CountLabel2.Size = New System.Drawing.Size(156, 20)
        Me.StatusPanel.Controls.Add(CountLabel2)
        Me.StatusPanel.Location = New System.Drawing.Point(4, 756)
        Me.StatusPanel.Name = "StatusPanel"
        Me.StatusPanel.Size = New System.Drawing.Size(1008, 28)
        Me.Controls.Add(Me.StatusPanel)
        Me.Menu = New System.Windows.Forms.MainMenu(New System.Windows.Forms.MenuItem() {Me.AddressSearchEntry, Me.OptionsEntry, Me.DateRangeEntry, Me.LookupEntry, Me.QueryResultsEntry, Me.ImportEntry, Me.LedgerEntry, Me.SplashEntry, Me.ConnectionEntry})
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(1016, 788)
        Me.Name = "MainForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.MainTabs.ResumeLayout(False)
        Me.StatusPanel.ResumeLayout(False)
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
