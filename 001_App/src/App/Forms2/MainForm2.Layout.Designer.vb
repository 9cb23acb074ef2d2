Namespace App.Forms2
Partial Public NotInheritable Class MainForm2
    Friend WithEvents AccountBox1 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox10 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox2 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox3 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox4 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox5 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox6 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox7 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox8 As System.Windows.Forms.TextBox
    Friend WithEvents AccountBox9 As System.Windows.Forms.TextBox
    Friend WithEvents AliasBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents AutoSaveTimer As System.Windows.Forms.Timer
    Friend WithEvents CashBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents CheckAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents clCheckBoxHC As System.Windows.Forms.TextBox
    Friend WithEvents clLableHC As System.Windows.Forms.Label
    Friend WithEvents ClockTimer As System.Windows.Forms.Timer
    Friend WithEvents ContactBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox01 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox02 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox03 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox04 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox05 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox06 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox07 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox08 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox09 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox11 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox12 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox13 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox14 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox15 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox16 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox17 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox18 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox19 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox20 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox21 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox22 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox23 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox24 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox25 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox26 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox27 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox28 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox29 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox30 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox31 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox32 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox33 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox34 As System.Windows.Forms.TextBox
    Friend WithEvents DataBox35 As System.Windows.Forms.TextBox
    Friend WithEvents DelayTimer As System.Windows.Forms.Timer
    Friend WithEvents DetailBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox10 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox6 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox7 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox8 As System.Windows.Forms.TextBox
    Friend WithEvents DetailBox9 As System.Windows.Forms.TextBox
    Friend WithEvents DetailsTab As System.Windows.Forms.TabPage
    Friend WithEvents DisplayLabel1 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel2 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel3 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel4 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel5 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel6 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel7 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel8 As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel9 As System.Windows.Forms.TextBox
    Friend WithEvents EndDateBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox1 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox10 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox11 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox12 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox13 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox14 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox15 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox16 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox17 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox18 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox19 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox2 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox20 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox21 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox22 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox23 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox24 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox25 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox26 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox27 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox28 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox29 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox3 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox30 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox31 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox32 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox33 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox34 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox35 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox36 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox37 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox38 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox39 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox4 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox40 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox5 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox6 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox7 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox8 As System.Windows.Forms.TextBox
    Friend WithEvents EntryBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ExtraLabel As System.Windows.Forms.Label
    Friend WithEvents FieldBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox4 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox5 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox6 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox7 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox8 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox9 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox As System.Windows.Forms.TextBox
    Friend WithEvents FilteredInputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents FilteredInputBox04 As System.Windows.Forms.TextBox
    Friend WithEvents FinalBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents GlCollectionBox As System.Windows.Forms.TextBox
    Friend WithEvents InputBox01 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox02 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox03 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox05 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox06 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox07 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox08 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox09 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox1 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox10 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox102 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox11 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox112 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox12 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox122 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox13 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox132 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox14 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox142 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox15 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox152 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox16 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox162 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox17 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox172 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox18 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox182 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox19 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox192 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox2 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox20 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox202 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox21 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox212 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox22 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox222 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox23 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox232 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox24 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox242 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox25 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox252 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox26 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox262 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox27 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox272 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox28 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox282 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox29 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox292 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox3 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox30 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox302 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox31 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox312 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox32 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox322 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox33 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox332 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox34 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox342 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox35 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox352 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox36 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox362 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox37 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox372 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox382 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox392 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox4 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox402 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox5 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox6 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox7 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox8 As System.Windows.Forms.TextBox
    Friend WithEvents InputBox9 As System.Windows.Forms.TextBox
    Friend WithEvents InterestBox As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ItemBox7 As System.Windows.Forms.TextBox
    Friend WithEvents KeyBox As System.Windows.Forms.TextBox
    Friend WithEvents LastBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents LineBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LineBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LoanBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents ManagedByBox As System.Windows.Forms.TextBox
    Friend WithEvents ManagedByBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ManagedByBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ManagedByBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MemoBox As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA10 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA2 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA3 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA4 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA5 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA6 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA7 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA8 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxA9 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB1 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB10 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB2 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB3 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB4 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB5 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB6 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB7 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB8 As System.Windows.Forms.TextBox
    Friend WithEvents NumericBoxB9 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox1 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox10 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox2 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox3 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox4 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox6 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox7 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox8 As System.Windows.Forms.TextBox
    Friend WithEvents OptionBox9 As System.Windows.Forms.TextBox
    Friend WithEvents OptionControl1 As System.Windows.Forms.Panel
    Friend WithEvents OptionControl2 As System.Windows.Forms.Panel
    Friend WithEvents OverpaymentBox As System.Windows.Forms.TextBox
    Friend WithEvents OwnerBox As System.Windows.Forms.TextBox
    Friend WithEvents PaymentTypeBox As System.Windows.Forms.TextBox
    Friend WithEvents PointInfo As System.Windows.Forms.TabPage
    Friend WithEvents PollTimer As System.Windows.Forms.Timer
    Friend WithEvents QueryBox As System.Windows.Forms.TextBox
    Friend WithEvents ReceiptAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox1 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox10 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox2 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox3 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox4 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox5 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox6 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox7 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RecordBox9 As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents RefreshTimer As System.Windows.Forms.Timer
    Friend WithEvents ReportBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchHintBox As System.Windows.Forms.TextBox
    Friend WithEvents SignatureBox As System.Windows.Forms.TextBox
    Friend WithEvents StartDateBox As System.Windows.Forms.TextBox
    Friend WithEvents SubjectBox As System.Windows.Forms.TextBox
    Friend WithEvents Tab2 As System.Windows.Forms.TabPage
    Friend WithEvents tabHome As System.Windows.Forms.TabControl
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents TagBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirtyFirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirtySecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ThirtyThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TotalBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TwentyEighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentyFirstTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentySecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentySeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentySixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TwentyThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents txbAccountBalance As System.Windows.Forms.TextBox
    Friend WithEvents txbCollectionManager As System.Windows.Forms.TextBox
    Friend WithEvents txbCurrentAR As System.Windows.Forms.TextBox
    Friend WithEvents txbGyneManager As System.Windows.Forms.TextBox
    Friend WithEvents txbGynManager As System.Windows.Forms.TextBox
    Friend WithEvents txbPhoneNumber2 As System.Windows.Forms.TextBox
    Friend WithEvents UccInfo As System.Windows.Forms.TabPage
    Friend WithEvents ValueBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox10 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox2 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox5 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox6 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox7 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox8 As System.Windows.Forms.TextBox
    Friend WithEvents ValueBox9 As System.Windows.Forms.TextBox

    Private Sub InitializeComponent()
        Me.AccountBox1 = New System.Windows.Forms.TextBox()
        Me.AccountBox10 = New System.Windows.Forms.TextBox()
        Me.AccountBox2 = New System.Windows.Forms.TextBox()
        Me.AccountBox3 = New System.Windows.Forms.TextBox()
        Me.AccountBox4 = New System.Windows.Forms.TextBox()
        Me.AccountBox5 = New System.Windows.Forms.TextBox()
        Me.AccountBox6 = New System.Windows.Forms.TextBox()
        Me.AccountBox7 = New System.Windows.Forms.TextBox()
        Me.AccountBox8 = New System.Windows.Forms.TextBox()
        Me.AccountBox9 = New System.Windows.Forms.TextBox()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.AddressBox2 = New System.Windows.Forms.TextBox()
        Me.AddressLabel = New System.Windows.Forms.Label()
        Me.AddressLabel2 = New System.Windows.Forms.Label()
        Me.AliasBox = New System.Windows.Forms.TextBox()
        Me.AmountBox = New System.Windows.Forms.TextBox()
        Me.AutoSaveTimer = New System.Windows.Forms.Timer()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.CaptionLabel = New System.Windows.Forms.Label()
        Me.CashBalanceBox = New System.Windows.Forms.TextBox()
        Me.CheckAmountBox = New System.Windows.Forms.TextBox()
        Me.CityBox = New System.Windows.Forms.TextBox()
        Me.CityBox2 = New System.Windows.Forms.TextBox()
        Me.CityLabel = New System.Windows.Forms.Label()
        Me.CityLabel2 = New System.Windows.Forms.Label()
        Me.clCheckBoxHC = New System.Windows.Forms.TextBox()
        Me.clLableHC = New System.Windows.Forms.Label()
        Me.ClockLabel = New System.Windows.Forms.Label()
        Me.ClockTimer = New System.Windows.Forms.Timer()
        Me.CodeBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2Address2Box = New System.Windows.Forms.TextBox()
        Me.CoDebtor2AddressBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2CityBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2FirstNameBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2LastNameBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2MiddleNameBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2SocialSecurityNumberBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2StateBox = New System.Windows.Forms.TextBox()
        Me.CoDebtor2ZipBox = New System.Windows.Forms.TextBox()
        Me.CodeLabel = New System.Windows.Forms.Label()
        Me.CompanyBox = New System.Windows.Forms.TextBox()
        Me.CompanyLabel = New System.Windows.Forms.Label()
        Me.ContactBox1 = New System.Windows.Forms.TextBox()
        Me.ContactBox10 = New System.Windows.Forms.TextBox()
        Me.ContactBox2 = New System.Windows.Forms.TextBox()
        Me.ContactBox3 = New System.Windows.Forms.TextBox()
        Me.ContactBox4 = New System.Windows.Forms.TextBox()
        Me.ContactBox5 = New System.Windows.Forms.TextBox()
        Me.ContactBox6 = New System.Windows.Forms.TextBox()
        Me.ContactBox7 = New System.Windows.Forms.TextBox()
        Me.ContactBox8 = New System.Windows.Forms.TextBox()
        Me.ContactBox9 = New System.Windows.Forms.TextBox()
        Me.CounterLabel = New System.Windows.Forms.Label()
        Me.CountryBox = New System.Windows.Forms.TextBox()
        Me.CountryLabel = New System.Windows.Forms.Label()
        Me.CountryLabel2 = New System.Windows.Forms.Label()
        Me.DataBox01 = New System.Windows.Forms.TextBox()
        Me.DataBox02 = New System.Windows.Forms.TextBox()
        Me.DataBox03 = New System.Windows.Forms.TextBox()
        Me.DataBox04 = New System.Windows.Forms.TextBox()
        Me.DataBox05 = New System.Windows.Forms.TextBox()
        Me.DataBox06 = New System.Windows.Forms.TextBox()
        Me.DataBox07 = New System.Windows.Forms.TextBox()
        Me.DataBox08 = New System.Windows.Forms.TextBox()
        Me.DataBox09 = New System.Windows.Forms.TextBox()
        Me.DataBox10 = New System.Windows.Forms.TextBox()
        Me.DataBox11 = New System.Windows.Forms.TextBox()
        Me.DataBox12 = New System.Windows.Forms.TextBox()
        Me.DataBox13 = New System.Windows.Forms.TextBox()
        Me.DataBox14 = New System.Windows.Forms.TextBox()
        Me.DataBox15 = New System.Windows.Forms.TextBox()
        Me.DataBox16 = New System.Windows.Forms.TextBox()
        Me.DataBox17 = New System.Windows.Forms.TextBox()
        Me.DataBox18 = New System.Windows.Forms.TextBox()
        Me.DataBox19 = New System.Windows.Forms.TextBox()
        Me.DataBox20 = New System.Windows.Forms.TextBox()
        Me.DataBox21 = New System.Windows.Forms.TextBox()
        Me.DataBox22 = New System.Windows.Forms.TextBox()
        Me.DataBox23 = New System.Windows.Forms.TextBox()
        Me.DataBox24 = New System.Windows.Forms.TextBox()
        Me.DataBox25 = New System.Windows.Forms.TextBox()
        Me.DataBox26 = New System.Windows.Forms.TextBox()
        Me.DataBox27 = New System.Windows.Forms.TextBox()
        Me.DataBox28 = New System.Windows.Forms.TextBox()
        Me.DataBox29 = New System.Windows.Forms.TextBox()
        Me.DataBox30 = New System.Windows.Forms.TextBox()
        Me.DataBox31 = New System.Windows.Forms.TextBox()
        Me.DataBox32 = New System.Windows.Forms.TextBox()
        Me.DataBox33 = New System.Windows.Forms.TextBox()
        Me.DataBox34 = New System.Windows.Forms.TextBox()
        Me.DataBox35 = New System.Windows.Forms.TextBox()
        Me.DateLabel = New System.Windows.Forms.Label()
        Me.DelayTimer = New System.Windows.Forms.Timer()
        Me.DetailBox1 = New System.Windows.Forms.TextBox()
        Me.DetailBox10 = New System.Windows.Forms.TextBox()
        Me.DetailBox2 = New System.Windows.Forms.TextBox()
        Me.DetailBox3 = New System.Windows.Forms.TextBox()
        Me.DetailBox4 = New System.Windows.Forms.TextBox()
        Me.DetailBox5 = New System.Windows.Forms.TextBox()
        Me.DetailBox6 = New System.Windows.Forms.TextBox()
        Me.DetailBox7 = New System.Windows.Forms.TextBox()
        Me.DetailBox8 = New System.Windows.Forms.TextBox()
        Me.DetailBox9 = New System.Windows.Forms.TextBox()
        Me.DetailLabel = New System.Windows.Forms.Label()
        Me.DetailLabel2 = New System.Windows.Forms.Label()
        Me.DetailsTab = New System.Windows.Forms.TabPage()
        Me.DisplayLabel1 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel2 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel3 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel4 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel5 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel6 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel7 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel8 = New System.Windows.Forms.TextBox()
        Me.DisplayLabel9 = New System.Windows.Forms.TextBox()
        Me.EighteenthTextBox = New System.Windows.Forms.TextBox()
        Me.EighthTextBox = New System.Windows.Forms.TextBox()
        Me.EleventhTextBox = New System.Windows.Forms.TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.EmailLabel = New System.Windows.Forms.Label()
        Me.EmailLabel2 = New System.Windows.Forms.Label()
        Me.EndDateBox = New System.Windows.Forms.TextBox()
        Me.EntryBox1 = New System.Windows.Forms.TextBox()
        Me.EntryBox10 = New System.Windows.Forms.TextBox()
        Me.EntryBox11 = New System.Windows.Forms.TextBox()
        Me.EntryBox12 = New System.Windows.Forms.TextBox()
        Me.EntryBox13 = New System.Windows.Forms.TextBox()
        Me.EntryBox14 = New System.Windows.Forms.TextBox()
        Me.EntryBox15 = New System.Windows.Forms.TextBox()
        Me.EntryBox16 = New System.Windows.Forms.TextBox()
        Me.EntryBox17 = New System.Windows.Forms.TextBox()
        Me.EntryBox18 = New System.Windows.Forms.TextBox()
        Me.EntryBox19 = New System.Windows.Forms.TextBox()
        Me.EntryBox2 = New System.Windows.Forms.TextBox()
        Me.EntryBox20 = New System.Windows.Forms.TextBox()
        Me.EntryBox21 = New System.Windows.Forms.TextBox()
        Me.EntryBox22 = New System.Windows.Forms.TextBox()
        Me.EntryBox23 = New System.Windows.Forms.TextBox()
        Me.EntryBox24 = New System.Windows.Forms.TextBox()
        Me.EntryBox25 = New System.Windows.Forms.TextBox()
        Me.EntryBox26 = New System.Windows.Forms.TextBox()
        Me.EntryBox27 = New System.Windows.Forms.TextBox()
        Me.EntryBox28 = New System.Windows.Forms.TextBox()
        Me.EntryBox29 = New System.Windows.Forms.TextBox()
        Me.EntryBox3 = New System.Windows.Forms.TextBox()
        Me.EntryBox30 = New System.Windows.Forms.TextBox()
        Me.EntryBox31 = New System.Windows.Forms.TextBox()
        Me.EntryBox32 = New System.Windows.Forms.TextBox()
        Me.EntryBox33 = New System.Windows.Forms.TextBox()
        Me.EntryBox34 = New System.Windows.Forms.TextBox()
        Me.EntryBox35 = New System.Windows.Forms.TextBox()
        Me.EntryBox36 = New System.Windows.Forms.TextBox()
        Me.EntryBox37 = New System.Windows.Forms.TextBox()
        Me.EntryBox38 = New System.Windows.Forms.TextBox()
        Me.EntryBox39 = New System.Windows.Forms.TextBox()
        Me.EntryBox4 = New System.Windows.Forms.TextBox()
        Me.EntryBox40 = New System.Windows.Forms.TextBox()
        Me.EntryBox5 = New System.Windows.Forms.TextBox()
        Me.EntryBox6 = New System.Windows.Forms.TextBox()
        Me.EntryBox7 = New System.Windows.Forms.TextBox()
        Me.EntryBox8 = New System.Windows.Forms.TextBox()
        Me.EntryBox9 = New System.Windows.Forms.TextBox()
        Me.ErrorLabel = New System.Windows.Forms.Label()
        Me.ExtraBox1 = New System.Windows.Forms.TextBox()
        Me.ExtraBox2 = New System.Windows.Forms.TextBox()
        Me.ExtraBox3 = New System.Windows.Forms.TextBox()
        Me.ExtraLabel = New System.Windows.Forms.Label()
        Me.FieldBox1 = New System.Windows.Forms.TextBox()
        Me.FieldBox2 = New System.Windows.Forms.TextBox()
        Me.FieldBox3 = New System.Windows.Forms.TextBox()
        Me.FieldBox4 = New System.Windows.Forms.TextBox()
        Me.FieldBox5 = New System.Windows.Forms.TextBox()
        Me.FieldBox6 = New System.Windows.Forms.TextBox()
        Me.FieldBox7 = New System.Windows.Forms.TextBox()
        Me.FieldBox8 = New System.Windows.Forms.TextBox()
        Me.FieldBox9 = New System.Windows.Forms.TextBox()
        Me.FifteenthTextBox = New System.Windows.Forms.TextBox()
        Me.FifthTextBox = New System.Windows.Forms.TextBox()
        Me.FilterBox = New System.Windows.Forms.TextBox()
        Me.FilteredInputBox03 = New System.Windows.Forms.TextBox()
        Me.FilteredInputBox04 = New System.Windows.Forms.TextBox()
        Me.FinalBalanceBox = New System.Windows.Forms.TextBox()
        Me.FirstPanel = New System.Windows.Forms.Panel()
        Me.FirstTextBox = New System.Windows.Forms.TextBox()
        Me.FooterLabel = New System.Windows.Forms.Label()
        Me.FooterLabel2 = New System.Windows.Forms.Label()
        Me.FourteenthTextBox = New System.Windows.Forms.TextBox()
        Me.FourthTextBox = New System.Windows.Forms.TextBox()
        Me.FullNameBox = New System.Windows.Forms.TextBox()
        Me.GlCollectionBox = New System.Windows.Forms.TextBox()
        Me.HeaderLabel = New System.Windows.Forms.Label()
        Me.HeaderLabel2 = New System.Windows.Forms.Label()
        Me.HintLabel = New System.Windows.Forms.Label()
        Me.ImageButton1 = New VbPowerPack.ImageButton()
        Me.ImageButton2 = New VbPowerPack.ImageButton()
        Me.InfoLabel = New System.Windows.Forms.Label()
        Me.InputAddress = New System.Windows.Forms.TextBox()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.InputBox1 = New System.Windows.Forms.TextBox()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.InputBox102 = New System.Windows.Forms.TextBox()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox112 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox122 = New System.Windows.Forms.TextBox()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox132 = New System.Windows.Forms.TextBox()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.InputBox142 = New System.Windows.Forms.TextBox()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.InputBox152 = New System.Windows.Forms.TextBox()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox162 = New System.Windows.Forms.TextBox()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.InputBox172 = New System.Windows.Forms.TextBox()
        Me.InputBox18 = New System.Windows.Forms.TextBox()
        Me.InputBox182 = New System.Windows.Forms.TextBox()
        Me.InputBox19 = New System.Windows.Forms.TextBox()
        Me.InputBox192 = New System.Windows.Forms.TextBox()
        Me.InputBox2 = New System.Windows.Forms.TextBox()
        Me.InputBox20 = New System.Windows.Forms.TextBox()
        Me.InputBox202 = New System.Windows.Forms.TextBox()
        Me.InputBox21 = New System.Windows.Forms.TextBox()
        Me.InputBox212 = New System.Windows.Forms.TextBox()
        Me.InputBox22 = New System.Windows.Forms.TextBox()
        Me.InputBox222 = New System.Windows.Forms.TextBox()
        Me.InputBox23 = New System.Windows.Forms.TextBox()
        Me.InputBox232 = New System.Windows.Forms.TextBox()
        Me.InputBox24 = New System.Windows.Forms.TextBox()
        Me.InputBox242 = New System.Windows.Forms.TextBox()
        Me.InputBox25 = New System.Windows.Forms.TextBox()
        Me.InputBox252 = New System.Windows.Forms.TextBox()
        Me.InputBox26 = New System.Windows.Forms.TextBox()
        Me.InputBox262 = New System.Windows.Forms.TextBox()
        Me.InputBox27 = New System.Windows.Forms.TextBox()
        Me.InputBox272 = New System.Windows.Forms.TextBox()
        Me.InputBox28 = New System.Windows.Forms.TextBox()
        Me.InputBox282 = New System.Windows.Forms.TextBox()
        Me.InputBox29 = New System.Windows.Forms.TextBox()
        Me.InputBox292 = New System.Windows.Forms.TextBox()
        Me.InputBox3 = New System.Windows.Forms.TextBox()
        Me.InputBox30 = New System.Windows.Forms.TextBox()
        Me.InputBox302 = New System.Windows.Forms.TextBox()
        Me.InputBox31 = New System.Windows.Forms.TextBox()
        Me.InputBox312 = New System.Windows.Forms.TextBox()
        Me.InputBox32 = New System.Windows.Forms.TextBox()
        Me.InputBox322 = New System.Windows.Forms.TextBox()
        Me.InputBox33 = New System.Windows.Forms.TextBox()
        Me.InputBox332 = New System.Windows.Forms.TextBox()
        Me.InputBox34 = New System.Windows.Forms.TextBox()
        Me.InputBox342 = New System.Windows.Forms.TextBox()
        Me.InputBox35 = New System.Windows.Forms.TextBox()
        Me.InputBox352 = New System.Windows.Forms.TextBox()
        Me.InputBox36 = New System.Windows.Forms.TextBox()
        Me.InputBox362 = New System.Windows.Forms.TextBox()
        Me.InputBox37 = New System.Windows.Forms.TextBox()
        Me.InputBox372 = New System.Windows.Forms.TextBox()
        Me.InputBox382 = New System.Windows.Forms.TextBox()
        Me.InputBox392 = New System.Windows.Forms.TextBox()
        Me.InputBox4 = New System.Windows.Forms.TextBox()
        Me.InputBox402 = New System.Windows.Forms.TextBox()
        Me.InputBox5 = New System.Windows.Forms.TextBox()
        Me.InputBox6 = New System.Windows.Forms.TextBox()
        Me.InputBox7 = New System.Windows.Forms.TextBox()
        Me.InputBox8 = New System.Windows.Forms.TextBox()
        Me.InputBox9 = New System.Windows.Forms.TextBox()
        Me.InputCity = New System.Windows.Forms.TextBox()
        Me.InputCode = New System.Windows.Forms.TextBox()
        Me.InputEmail = New System.Windows.Forms.TextBox()
        Me.InputName = New System.Windows.Forms.TextBox()
        Me.InputNotes = New System.Windows.Forms.TextBox()
        Me.InputPhone = New System.Windows.Forms.TextBox()
        Me.InputSearch = New System.Windows.Forms.TextBox()
        Me.InputZip = New System.Windows.Forms.TextBox()
        Me.InterestBox = New System.Windows.Forms.TextBox()
        Me.ItemBox1 = New System.Windows.Forms.TextBox()
        Me.ItemBox10 = New System.Windows.Forms.TextBox()
        Me.ItemBox2 = New System.Windows.Forms.TextBox()
        Me.ItemBox5 = New System.Windows.Forms.TextBox()
        Me.ItemBox6 = New System.Windows.Forms.TextBox()
        Me.ItemBox7 = New System.Windows.Forms.TextBox()
        Me.KeyBox = New System.Windows.Forms.TextBox()
        Me.LastBalanceBox = New System.Windows.Forms.TextBox()
        Me.LastNameBox = New System.Windows.Forms.TextBox()
        Me.LineBox1 = New System.Windows.Forms.TextBox()
        Me.LineBox2 = New System.Windows.Forms.TextBox()
        Me.LineBox3 = New System.Windows.Forms.TextBox()
        Me.LineBox4 = New System.Windows.Forms.TextBox()
        Me.LineBox5 = New System.Windows.Forms.TextBox()
        Me.LineBox6 = New System.Windows.Forms.TextBox()
        Me.LineBox7 = New System.Windows.Forms.TextBox()
        Me.LineBox8 = New System.Windows.Forms.TextBox()
        Me.LineBox9 = New System.Windows.Forms.TextBox()
        Me.LoanBalanceBox = New System.Windows.Forms.TextBox()
        Me.ManagedByBox = New System.Windows.Forms.TextBox()
        Me.ManagedByBox1 = New System.Windows.Forms.TextBox()
        Me.ManagedByBox2 = New System.Windows.Forms.TextBox()
        Me.ManagedByBox3 = New System.Windows.Forms.TextBox()
        Me.MemoBox = New System.Windows.Forms.TextBox()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.NameLabel = New System.Windows.Forms.Label()
        Me.NameLabel2 = New System.Windows.Forms.Label()
        Me.NineteenthTextBox = New System.Windows.Forms.TextBox()
        Me.NinthTextBox = New System.Windows.Forms.TextBox()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.NotesLabel = New System.Windows.Forms.Label()
        Me.NoticeLabel = New System.Windows.Forms.Label()
        Me.NumericBoxA1 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA10 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA2 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA3 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA4 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA5 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA6 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA7 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA8 = New System.Windows.Forms.TextBox()
        Me.NumericBoxA9 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB1 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB10 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB2 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB3 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB4 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB5 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB6 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB7 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB8 = New System.Windows.Forms.TextBox()
        Me.NumericBoxB9 = New System.Windows.Forms.TextBox()
        Me.OptionBox1 = New System.Windows.Forms.TextBox()
        Me.OptionBox10 = New System.Windows.Forms.TextBox()
        Me.OptionBox2 = New System.Windows.Forms.TextBox()
        Me.OptionBox3 = New System.Windows.Forms.TextBox()
        Me.OptionBox4 = New System.Windows.Forms.TextBox()
        Me.OptionBox6 = New System.Windows.Forms.TextBox()
        Me.OptionBox7 = New System.Windows.Forms.TextBox()
        Me.OptionBox8 = New System.Windows.Forms.TextBox()
        Me.OptionBox9 = New System.Windows.Forms.TextBox()
        Me.OptionControl1 = New System.Windows.Forms.Panel()
        Me.OptionControl2 = New System.Windows.Forms.Panel()
        Me.OverpaymentBox = New System.Windows.Forms.TextBox()
        Me.OwnerBox = New System.Windows.Forms.TextBox()
        Me.PasswordBox = New System.Windows.Forms.TextBox()
        Me.PasswordLabel = New System.Windows.Forms.Label()
        Me.PaymentTypeBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.PhoneLabel = New System.Windows.Forms.Label()
        Me.PhoneLabel2 = New System.Windows.Forms.Label()
        Me.PointInfo = New System.Windows.Forms.TabPage()
        Me.PollTimer = New System.Windows.Forms.Timer()
        Me.PostalBox = New System.Windows.Forms.TextBox()
        Me.PostalLabel = New System.Windows.Forms.Label()
        Me.PrincipalBox = New System.Windows.Forms.TextBox()
        Me.QuantityLabel = New System.Windows.Forms.Label()
        Me.QueryBox = New System.Windows.Forms.TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.ReceiptAmountBox = New System.Windows.Forms.TextBox()
        Me.RecordBox1 = New System.Windows.Forms.TextBox()
        Me.RecordBox10 = New System.Windows.Forms.TextBox()
        Me.RecordBox2 = New System.Windows.Forms.TextBox()
        Me.RecordBox3 = New System.Windows.Forms.TextBox()
        Me.RecordBox4 = New System.Windows.Forms.TextBox()
        Me.RecordBox5 = New System.Windows.Forms.TextBox()
        Me.RecordBox6 = New System.Windows.Forms.TextBox()
        Me.RecordBox7 = New System.Windows.Forms.TextBox()
        Me.RecordBox8 = New System.Windows.Forms.TextBox()
        Me.RecordBox9 = New System.Windows.Forms.TextBox()
        Me.ReferenceBox = New System.Windows.Forms.TextBox()
        Me.ReferenceLabel = New System.Windows.Forms.Label()
        Me.ReferenceNumberBox = New System.Windows.Forms.TextBox()
        Me.RefreshTimer = New System.Windows.Forms.Timer()
        Me.RegionBox = New System.Windows.Forms.TextBox()
        Me.RegionLabel = New System.Windows.Forms.Label()
        Me.RegionLabel2 = New System.Windows.Forms.Label()
        Me.ReportBox = New System.Windows.Forms.TextBox()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.SearchHintBox = New System.Windows.Forms.TextBox()
        Me.SearchLabel = New System.Windows.Forms.Label()
        Me.SecondPanel = New System.Windows.Forms.Panel()
        Me.SecondTextBox = New System.Windows.Forms.TextBox()
        Me.SeventeenthTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhTextBox = New System.Windows.Forms.TextBox()
        Me.SidebarLabel = New System.Windows.Forms.Label()
        Me.SignatureBox = New System.Windows.Forms.TextBox()
        Me.SixteenthTextBox = New System.Windows.Forms.TextBox()
        Me.SixthTextBox = New System.Windows.Forms.TextBox()
        Me.StartDateBox = New System.Windows.Forms.TextBox()
        Me.StartTimer = New System.Windows.Forms.Timer()
        ' It watches QueryBox, which the client settings (DataContext) fill, and runs the receipt saves.
        Me.StartTimer.Enabled = True
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.StatusLabel2 = New System.Windows.Forms.Label()
        Me.SubjectBox = New System.Windows.Forms.TextBox()
        Me.SubtitleLabel = New System.Windows.Forms.Label()
        Me.SummaryLabel = New System.Windows.Forms.Label()
        Me.Tab2 = New System.Windows.Forms.TabPage()
        Me.tabHome = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New TabPage()
        Me.TabPage2 = New TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.TagBox = New System.Windows.Forms.TextBox()
        Me.TenthTextBox = New System.Windows.Forms.TextBox()
        Me.ThirdTextBox = New System.Windows.Forms.TextBox()
        Me.ThirteenthTextBox = New System.Windows.Forms.TextBox()
        Me.ThirtyFirstTextBox = New System.Windows.Forms.TextBox()
        Me.ThirtySecondTextBox = New System.Windows.Forms.TextBox()
        Me.ThirtyThirdTextBox = New System.Windows.Forms.TextBox()
        Me.TimeLabel = New System.Windows.Forms.Label()
        Me.TitleBox = New System.Windows.Forms.TextBox()
        Me.TitleBox2 = New System.Windows.Forms.TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TitleLabel2 = New System.Windows.Forms.Label()
        Me.TooltipLabel = New System.Windows.Forms.Label()
        Me.TotalBox1 = New System.Windows.Forms.TextBox()
        Me.TotalBox10 = New System.Windows.Forms.TextBox()
        Me.TotalBox2 = New System.Windows.Forms.TextBox()
        Me.TotalBox3 = New System.Windows.Forms.TextBox()
        Me.TotalBox4 = New System.Windows.Forms.TextBox()
        Me.TotalBox5 = New System.Windows.Forms.TextBox()
        Me.TotalBox6 = New System.Windows.Forms.TextBox()
        Me.TotalBox7 = New System.Windows.Forms.TextBox()
        Me.TotalBox8 = New System.Windows.Forms.TextBox()
        Me.TotalBox9 = New System.Windows.Forms.TextBox()
        Me.TotalLabel = New System.Windows.Forms.Label()
        Me.TwelfthTextBox = New System.Windows.Forms.TextBox()
        Me.TwentiethTextBox = New System.Windows.Forms.TextBox()
        Me.TwentyEighthTextBox = New System.Windows.Forms.TextBox()
        Me.TwentyFirstTextBox = New System.Windows.Forms.TextBox()
        Me.TwentySecondTextBox = New System.Windows.Forms.TextBox()
        Me.TwentySeventhTextBox = New System.Windows.Forms.TextBox()
        Me.TwentySixthTextBox = New System.Windows.Forms.TextBox()
        Me.TwentyThirdTextBox = New System.Windows.Forms.TextBox()
        Me.txbAccountBalance = New System.Windows.Forms.TextBox()
        Me.txbCollectionManager = New System.Windows.Forms.TextBox()
        Me.txbCurrentAR = New System.Windows.Forms.TextBox()
        Me.txbGyneManager = New System.Windows.Forms.TextBox()
        Me.txbGynManager = New System.Windows.Forms.TextBox()
        Me.txbPhoneNumber2 = New System.Windows.Forms.TextBox()
        Me.UccInfo = New System.Windows.Forms.TabPage()
        Me.UserBox = New System.Windows.Forms.TextBox()
        Me.UserLabel = New System.Windows.Forms.Label()
        Me.ValueBox1 = New System.Windows.Forms.TextBox()
        Me.ValueBox10 = New System.Windows.Forms.TextBox()
        Me.ValueBox2 = New System.Windows.Forms.TextBox()
        Me.ValueBox3 = New System.Windows.Forms.TextBox()
        Me.ValueBox4 = New System.Windows.Forms.TextBox()
        Me.ValueBox5 = New System.Windows.Forms.TextBox()
        Me.ValueBox6 = New System.Windows.Forms.TextBox()
        Me.ValueBox7 = New System.Windows.Forms.TextBox()
        Me.ValueBox8 = New System.Windows.Forms.TextBox()
        Me.ValueBox9 = New System.Windows.Forms.TextBox()
        Me.ValueLabel = New System.Windows.Forms.Label()
        Me.WarningLabel = New System.Windows.Forms.Label()
        Me.ZipBox = New System.Windows.Forms.TextBox()
        Me.ZipLabel = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        Me.AccountBox1.Name = "AccountBox1"
        Me.AccountBox1.Location = New System.Drawing.Point(10, 10)
        Me.AccountBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox1)
        Me.AccountBox10.Name = "AccountBox10"
        Me.AccountBox10.Location = New System.Drawing.Point(10, 38)
        Me.AccountBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox10)
        Me.AccountBox2.Name = "AccountBox2"
        Me.AccountBox2.Location = New System.Drawing.Point(10, 66)
        Me.AccountBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox2)
        Me.AccountBox3.Name = "AccountBox3"
        Me.AccountBox3.Location = New System.Drawing.Point(10, 94)
        Me.AccountBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox3)
        Me.AccountBox4.Name = "AccountBox4"
        Me.AccountBox4.Location = New System.Drawing.Point(10, 122)
        Me.AccountBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox4)
        Me.AccountBox5.Name = "AccountBox5"
        Me.AccountBox5.Location = New System.Drawing.Point(10, 150)
        Me.AccountBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox5)
        Me.AccountBox6.Name = "AccountBox6"
        Me.AccountBox6.Location = New System.Drawing.Point(10, 178)
        Me.AccountBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox6)
        Me.AccountBox7.Name = "AccountBox7"
        Me.AccountBox7.Location = New System.Drawing.Point(10, 206)
        Me.AccountBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox7)
        Me.AccountBox8.Name = "AccountBox8"
        Me.AccountBox8.Location = New System.Drawing.Point(10, 234)
        Me.AccountBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox8)
        Me.AccountBox9.Name = "AccountBox9"
        Me.AccountBox9.Location = New System.Drawing.Point(10, 262)
        Me.AccountBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AccountBox9)
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Location = New System.Drawing.Point(10, 290)
        Me.AddressBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AddressBox)
        Me.AddressBox2.Name = "AddressBox2"
        Me.AddressBox2.Location = New System.Drawing.Point(10, 318)
        Me.AddressBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AddressBox2)
        Me.AddressLabel.Name = "AddressLabel"
        Me.AddressLabel.Location = New System.Drawing.Point(10, 346)
        Me.AddressLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AddressLabel)
        Me.AddressLabel2.Name = "AddressLabel2"
        Me.AddressLabel2.Location = New System.Drawing.Point(10, 374)
        Me.AddressLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AddressLabel2)
        Me.AliasBox.Name = "AliasBox"
        Me.AliasBox.Location = New System.Drawing.Point(10, 402)
        Me.AliasBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AliasBox)
        Me.AmountBox.Name = "AmountBox"
        Me.AmountBox.Location = New System.Drawing.Point(10, 430)
        Me.AmountBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button2.Location = New System.Drawing.Point(10, 458)
        Me.Button2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button2)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        Me.Button3.Location = New System.Drawing.Point(10, 486)
        Me.Button3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button3)
        Me.CaptionLabel.Name = "CaptionLabel"
        Me.CaptionLabel.Location = New System.Drawing.Point(10, 514)
        Me.CaptionLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CaptionLabel)
        Me.CashBalanceBox.Name = "CashBalanceBox"
        Me.CashBalanceBox.Location = New System.Drawing.Point(10, 542)
        Me.CashBalanceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CashBalanceBox)
        Me.CheckAmountBox.Name = "CheckAmountBox"
        Me.CheckAmountBox.Location = New System.Drawing.Point(10, 570)
        Me.CheckAmountBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CheckAmountBox)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Location = New System.Drawing.Point(10, 598)
        Me.CityBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityBox)
        Me.CityBox2.Name = "CityBox2"
        Me.CityBox2.Location = New System.Drawing.Point(10, 626)
        Me.CityBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityBox2)
        Me.CityLabel.Name = "CityLabel"
        Me.CityLabel.Location = New System.Drawing.Point(10, 654)
        Me.CityLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityLabel)
        Me.CityLabel2.Name = "CityLabel2"
        Me.CityLabel2.Location = New System.Drawing.Point(180, 10)
        Me.CityLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityLabel2)
        Me.clCheckBoxHC.Name = "clCheckBoxHC"
        Me.clCheckBoxHC.Location = New System.Drawing.Point(180, 38)
        Me.clCheckBoxHC.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.clCheckBoxHC)
        Me.clLableHC.Name = "clLableHC"
        Me.clLableHC.Location = New System.Drawing.Point(180, 66)
        Me.clLableHC.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.clLableHC)
        Me.ClockLabel.Name = "ClockLabel"
        Me.ClockLabel.Location = New System.Drawing.Point(180, 94)
        Me.ClockLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ClockLabel)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Location = New System.Drawing.Point(180, 122)
        Me.CodeBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CodeBox)
        Me.CoDebtor2Address2Box.Name = "CoDebtor2Address2Box"
        Me.CoDebtor2Address2Box.Location = New System.Drawing.Point(180, 150)
        Me.CoDebtor2Address2Box.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2Address2Box)
        Me.CoDebtor2AddressBox.Name = "CoDebtor2AddressBox"
        Me.CoDebtor2AddressBox.Location = New System.Drawing.Point(180, 178)
        Me.CoDebtor2AddressBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2AddressBox)
        Me.CoDebtor2CityBox.Name = "CoDebtor2CityBox"
        Me.CoDebtor2CityBox.Location = New System.Drawing.Point(180, 206)
        Me.CoDebtor2CityBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2CityBox)
        Me.CoDebtor2FirstNameBox.Name = "CoDebtor2FirstNameBox"
        Me.CoDebtor2FirstNameBox.Location = New System.Drawing.Point(180, 234)
        Me.CoDebtor2FirstNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2FirstNameBox)
        Me.CoDebtor2LastNameBox.Name = "CoDebtor2LastNameBox"
        Me.CoDebtor2LastNameBox.Location = New System.Drawing.Point(180, 262)
        Me.CoDebtor2LastNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2LastNameBox)
        Me.CoDebtor2MiddleNameBox.Name = "CoDebtor2MiddleNameBox"
        Me.CoDebtor2MiddleNameBox.Location = New System.Drawing.Point(180, 290)
        Me.CoDebtor2MiddleNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2MiddleNameBox)
        Me.CoDebtor2SocialSecurityNumberBox.Name = "CoDebtor2SocialSecurityNumberBox"
        Me.CoDebtor2SocialSecurityNumberBox.Location = New System.Drawing.Point(180, 318)
        Me.CoDebtor2SocialSecurityNumberBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2SocialSecurityNumberBox)
        Me.CoDebtor2StateBox.Name = "CoDebtor2StateBox"
        Me.CoDebtor2StateBox.Location = New System.Drawing.Point(180, 346)
        Me.CoDebtor2StateBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2StateBox)
        Me.CoDebtor2ZipBox.Name = "CoDebtor2ZipBox"
        Me.CoDebtor2ZipBox.Location = New System.Drawing.Point(180, 374)
        Me.CoDebtor2ZipBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CoDebtor2ZipBox)
        Me.CodeLabel.Name = "CodeLabel"
        Me.CodeLabel.Location = New System.Drawing.Point(180, 402)
        Me.CodeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CodeLabel)
        Me.CompanyBox.Name = "CompanyBox"
        Me.CompanyBox.Location = New System.Drawing.Point(180, 430)
        Me.CompanyBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CompanyBox)
        Me.CompanyLabel.Name = "CompanyLabel"
        Me.CompanyLabel.Location = New System.Drawing.Point(180, 458)
        Me.CompanyLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CompanyLabel)
        Me.ContactBox1.Name = "ContactBox1"
        Me.ContactBox1.Location = New System.Drawing.Point(180, 486)
        Me.ContactBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox1)
        Me.ContactBox10.Name = "ContactBox10"
        Me.ContactBox10.Location = New System.Drawing.Point(180, 514)
        Me.ContactBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox10)
        Me.ContactBox2.Name = "ContactBox2"
        Me.ContactBox2.Location = New System.Drawing.Point(180, 542)
        Me.ContactBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox2)
        Me.ContactBox3.Name = "ContactBox3"
        Me.ContactBox3.Location = New System.Drawing.Point(180, 570)
        Me.ContactBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox3)
        Me.ContactBox4.Name = "ContactBox4"
        Me.ContactBox4.Location = New System.Drawing.Point(180, 598)
        Me.ContactBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox4)
        Me.ContactBox5.Name = "ContactBox5"
        Me.ContactBox5.Location = New System.Drawing.Point(180, 626)
        Me.ContactBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox5)
        Me.ContactBox6.Name = "ContactBox6"
        Me.ContactBox6.Location = New System.Drawing.Point(180, 654)
        Me.ContactBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox6)
        Me.ContactBox7.Name = "ContactBox7"
        Me.ContactBox7.Location = New System.Drawing.Point(350, 10)
        Me.ContactBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox7)
        Me.ContactBox8.Name = "ContactBox8"
        Me.ContactBox8.Location = New System.Drawing.Point(350, 38)
        Me.ContactBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox8)
        Me.ContactBox9.Name = "ContactBox9"
        Me.ContactBox9.Location = New System.Drawing.Point(350, 66)
        Me.ContactBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox9)
        Me.CounterLabel.Name = "CounterLabel"
        Me.CounterLabel.Location = New System.Drawing.Point(350, 94)
        Me.CounterLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CounterLabel)
        Me.CountryBox.Name = "CountryBox"
        Me.CountryBox.Location = New System.Drawing.Point(350, 122)
        Me.CountryBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryBox)
        Me.CountryLabel.Name = "CountryLabel"
        Me.CountryLabel.Location = New System.Drawing.Point(350, 150)
        Me.CountryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryLabel)
        Me.CountryLabel2.Name = "CountryLabel2"
        Me.CountryLabel2.Location = New System.Drawing.Point(350, 178)
        Me.CountryLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryLabel2)
        Me.DataBox01.Name = "DataBox01"
        Me.DataBox01.Location = New System.Drawing.Point(350, 206)
        Me.DataBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox01)
        Me.DataBox02.Name = "DataBox02"
        Me.DataBox02.Location = New System.Drawing.Point(350, 234)
        Me.DataBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox02)
        Me.DataBox03.Name = "DataBox03"
        Me.DataBox03.Location = New System.Drawing.Point(350, 262)
        Me.DataBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox03)
        Me.DataBox04.Name = "DataBox04"
        Me.DataBox04.Location = New System.Drawing.Point(350, 290)
        Me.DataBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox04)
        Me.DataBox05.Name = "DataBox05"
        Me.DataBox05.Location = New System.Drawing.Point(350, 318)
        Me.DataBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox05)
        Me.DataBox06.Name = "DataBox06"
        Me.DataBox06.Location = New System.Drawing.Point(350, 346)
        Me.DataBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox06)
        Me.DataBox07.Name = "DataBox07"
        Me.DataBox07.Location = New System.Drawing.Point(350, 374)
        Me.DataBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox07)
        Me.DataBox08.Name = "DataBox08"
        Me.DataBox08.Location = New System.Drawing.Point(350, 402)
        Me.DataBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox08)
        Me.DataBox09.Name = "DataBox09"
        Me.DataBox09.Location = New System.Drawing.Point(350, 430)
        Me.DataBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox09)
        Me.DataBox10.Name = "DataBox10"
        Me.DataBox10.Location = New System.Drawing.Point(350, 458)
        Me.DataBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox10)
        Me.DataBox11.Name = "DataBox11"
        Me.DataBox11.Location = New System.Drawing.Point(350, 486)
        Me.DataBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox11)
        Me.DataBox12.Name = "DataBox12"
        Me.DataBox12.Location = New System.Drawing.Point(350, 514)
        Me.DataBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox12)
        Me.DataBox13.Name = "DataBox13"
        Me.DataBox13.Location = New System.Drawing.Point(350, 542)
        Me.DataBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox13)
        Me.DataBox14.Name = "DataBox14"
        Me.DataBox14.Location = New System.Drawing.Point(350, 570)
        Me.DataBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox14)
        Me.DataBox15.Name = "DataBox15"
        Me.DataBox15.Location = New System.Drawing.Point(350, 598)
        Me.DataBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox15)
        Me.DataBox16.Name = "DataBox16"
        Me.DataBox16.Location = New System.Drawing.Point(350, 626)
        Me.DataBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox16)
        Me.DataBox17.Name = "DataBox17"
        Me.DataBox17.Location = New System.Drawing.Point(350, 654)
        Me.DataBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox17)
        Me.DataBox18.Name = "DataBox18"
        Me.DataBox18.Location = New System.Drawing.Point(520, 10)
        Me.DataBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox18)
        Me.DataBox19.Name = "DataBox19"
        Me.DataBox19.Location = New System.Drawing.Point(520, 38)
        Me.DataBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox19)
        Me.DataBox20.Name = "DataBox20"
        Me.DataBox20.Location = New System.Drawing.Point(520, 66)
        Me.DataBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox20)
        Me.DataBox21.Name = "DataBox21"
        Me.DataBox21.Location = New System.Drawing.Point(520, 94)
        Me.DataBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox21)
        Me.DataBox22.Name = "DataBox22"
        Me.DataBox22.Location = New System.Drawing.Point(520, 122)
        Me.DataBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox22)
        Me.DataBox23.Name = "DataBox23"
        Me.DataBox23.Location = New System.Drawing.Point(520, 150)
        Me.DataBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox23)
        Me.DataBox24.Name = "DataBox24"
        Me.DataBox24.Location = New System.Drawing.Point(520, 178)
        Me.DataBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox24)
        Me.DataBox25.Name = "DataBox25"
        Me.DataBox25.Location = New System.Drawing.Point(520, 206)
        Me.DataBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox25)
        Me.DataBox26.Name = "DataBox26"
        Me.DataBox26.Location = New System.Drawing.Point(520, 234)
        Me.DataBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox26)
        Me.DataBox27.Name = "DataBox27"
        Me.DataBox27.Location = New System.Drawing.Point(520, 262)
        Me.DataBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox27)
        Me.DataBox28.Name = "DataBox28"
        Me.DataBox28.Location = New System.Drawing.Point(520, 290)
        Me.DataBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox28)
        Me.DataBox29.Name = "DataBox29"
        Me.DataBox29.Location = New System.Drawing.Point(520, 318)
        Me.DataBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox29)
        Me.DataBox30.Name = "DataBox30"
        Me.DataBox30.Location = New System.Drawing.Point(520, 346)
        Me.DataBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox30)
        Me.DataBox31.Name = "DataBox31"
        Me.DataBox31.Location = New System.Drawing.Point(520, 374)
        Me.DataBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox31)
        Me.DataBox32.Name = "DataBox32"
        Me.DataBox32.Location = New System.Drawing.Point(520, 402)
        Me.DataBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox32)
        Me.DataBox33.Name = "DataBox33"
        Me.DataBox33.Location = New System.Drawing.Point(520, 430)
        Me.DataBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox33)
        Me.DataBox34.Name = "DataBox34"
        Me.DataBox34.Location = New System.Drawing.Point(520, 458)
        Me.DataBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox34)
        Me.DataBox35.Name = "DataBox35"
        Me.DataBox35.Location = New System.Drawing.Point(520, 486)
        Me.DataBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DataBox35)
        Me.DateLabel.Name = "DateLabel"
        Me.DateLabel.Location = New System.Drawing.Point(520, 514)
        Me.DateLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateLabel)
        Me.DetailBox1.Name = "DetailBox1"
        Me.DetailBox1.Location = New System.Drawing.Point(520, 542)
        Me.DetailBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox1)
        Me.DetailBox10.Name = "DetailBox10"
        Me.DetailBox10.Location = New System.Drawing.Point(520, 570)
        Me.DetailBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox10)
        Me.DetailBox2.Name = "DetailBox2"
        Me.DetailBox2.Location = New System.Drawing.Point(520, 598)
        Me.DetailBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox2)
        Me.DetailBox3.Name = "DetailBox3"
        Me.DetailBox3.Location = New System.Drawing.Point(520, 626)
        Me.DetailBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox3)
        Me.DetailBox4.Name = "DetailBox4"
        Me.DetailBox4.Location = New System.Drawing.Point(520, 654)
        Me.DetailBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox4)
        Me.DetailBox5.Name = "DetailBox5"
        Me.DetailBox5.Location = New System.Drawing.Point(690, 10)
        Me.DetailBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox5)
        Me.DetailBox6.Name = "DetailBox6"
        Me.DetailBox6.Location = New System.Drawing.Point(690, 38)
        Me.DetailBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox6)
        Me.DetailBox7.Name = "DetailBox7"
        Me.DetailBox7.Location = New System.Drawing.Point(690, 66)
        Me.DetailBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox7)
        Me.DetailBox8.Name = "DetailBox8"
        Me.DetailBox8.Location = New System.Drawing.Point(690, 94)
        Me.DetailBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox8)
        Me.DetailBox9.Name = "DetailBox9"
        Me.DetailBox9.Location = New System.Drawing.Point(690, 122)
        Me.DetailBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailBox9)
        Me.DetailLabel.Name = "DetailLabel"
        Me.DetailLabel.Location = New System.Drawing.Point(690, 150)
        Me.DetailLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailLabel)
        Me.DetailLabel2.Name = "DetailLabel2"
        Me.DetailLabel2.Location = New System.Drawing.Point(690, 178)
        Me.DetailLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DetailLabel2)
        Me.DetailsTab.Name = "DetailsTab"
        Me.tabHome.TabPages.Add(Me.DetailsTab)
        Me.DisplayLabel1.Name = "DisplayLabel1"
        Me.DisplayLabel1.Location = New System.Drawing.Point(690, 206)
        Me.DisplayLabel1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel1)
        Me.DisplayLabel2.Name = "DisplayLabel2"
        Me.DisplayLabel2.Location = New System.Drawing.Point(690, 234)
        Me.DisplayLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel2)
        Me.DisplayLabel3.Name = "DisplayLabel3"
        Me.DisplayLabel3.Location = New System.Drawing.Point(690, 262)
        Me.DisplayLabel3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel3)
        Me.DisplayLabel4.Name = "DisplayLabel4"
        Me.DisplayLabel4.Location = New System.Drawing.Point(690, 290)
        Me.DisplayLabel4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel4)
        Me.DisplayLabel5.Name = "DisplayLabel5"
        Me.DisplayLabel5.Location = New System.Drawing.Point(690, 318)
        Me.DisplayLabel5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel5)
        Me.DisplayLabel6.Name = "DisplayLabel6"
        Me.DisplayLabel6.Location = New System.Drawing.Point(690, 346)
        Me.DisplayLabel6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel6)
        Me.DisplayLabel7.Name = "DisplayLabel7"
        Me.DisplayLabel7.Location = New System.Drawing.Point(690, 374)
        Me.DisplayLabel7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel7)
        Me.DisplayLabel8.Name = "DisplayLabel8"
        Me.DisplayLabel8.Location = New System.Drawing.Point(690, 402)
        Me.DisplayLabel8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel8)
        Me.DisplayLabel9.Name = "DisplayLabel9"
        Me.DisplayLabel9.Location = New System.Drawing.Point(690, 430)
        Me.DisplayLabel9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DisplayLabel9)
        Me.EighteenthTextBox.Name = "EighteenthTextBox"
        Me.EighteenthTextBox.Location = New System.Drawing.Point(690, 458)
        Me.EighteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EighteenthTextBox)
        Me.EighthTextBox.Name = "EighthTextBox"
        Me.EighthTextBox.Location = New System.Drawing.Point(690, 486)
        Me.EighthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EighthTextBox)
        Me.EleventhTextBox.Name = "EleventhTextBox"
        Me.EleventhTextBox.Location = New System.Drawing.Point(690, 514)
        Me.EleventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EleventhTextBox)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Location = New System.Drawing.Point(690, 542)
        Me.EmailBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailBox)
        Me.EmailLabel.Name = "EmailLabel"
        Me.EmailLabel.Location = New System.Drawing.Point(690, 570)
        Me.EmailLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailLabel)
        Me.EmailLabel2.Name = "EmailLabel2"
        Me.EmailLabel2.Location = New System.Drawing.Point(690, 598)
        Me.EmailLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailLabel2)
        Me.EndDateBox.Name = "EndDateBox"
        Me.EndDateBox.Location = New System.Drawing.Point(690, 626)
        Me.EndDateBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EndDateBox)
        Me.EntryBox1.Name = "EntryBox1"
        Me.EntryBox1.Location = New System.Drawing.Point(690, 654)
        Me.EntryBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox1)
        Me.EntryBox10.Name = "EntryBox10"
        Me.EntryBox10.Location = New System.Drawing.Point(860, 10)
        Me.EntryBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox10)
        Me.EntryBox11.Name = "EntryBox11"
        Me.EntryBox11.Location = New System.Drawing.Point(860, 38)
        Me.EntryBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox11)
        Me.EntryBox12.Name = "EntryBox12"
        Me.EntryBox12.Location = New System.Drawing.Point(860, 66)
        Me.EntryBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox12)
        Me.EntryBox13.Name = "EntryBox13"
        Me.EntryBox13.Location = New System.Drawing.Point(860, 94)
        Me.EntryBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox13)
        Me.EntryBox14.Name = "EntryBox14"
        Me.EntryBox14.Location = New System.Drawing.Point(860, 122)
        Me.EntryBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox14)
        Me.EntryBox15.Name = "EntryBox15"
        Me.EntryBox15.Location = New System.Drawing.Point(860, 150)
        Me.EntryBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox15)
        Me.EntryBox16.Name = "EntryBox16"
        Me.EntryBox16.Location = New System.Drawing.Point(860, 178)
        Me.EntryBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox16)
        Me.EntryBox17.Name = "EntryBox17"
        Me.EntryBox17.Location = New System.Drawing.Point(860, 206)
        Me.EntryBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox17)
        Me.EntryBox18.Name = "EntryBox18"
        Me.EntryBox18.Location = New System.Drawing.Point(860, 234)
        Me.EntryBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox18)
        Me.EntryBox19.Name = "EntryBox19"
        Me.EntryBox19.Location = New System.Drawing.Point(860, 262)
        Me.EntryBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox19)
        Me.EntryBox2.Name = "EntryBox2"
        Me.EntryBox2.Location = New System.Drawing.Point(860, 290)
        Me.EntryBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox2)
        Me.EntryBox20.Name = "EntryBox20"
        Me.EntryBox20.Location = New System.Drawing.Point(860, 318)
        Me.EntryBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox20)
        Me.EntryBox21.Name = "EntryBox21"
        Me.EntryBox21.Location = New System.Drawing.Point(860, 346)
        Me.EntryBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox21)
        Me.EntryBox22.Name = "EntryBox22"
        Me.EntryBox22.Location = New System.Drawing.Point(860, 374)
        Me.EntryBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox22)
        Me.EntryBox23.Name = "EntryBox23"
        Me.EntryBox23.Location = New System.Drawing.Point(860, 402)
        Me.EntryBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox23)
        Me.EntryBox24.Name = "EntryBox24"
        Me.EntryBox24.Location = New System.Drawing.Point(860, 430)
        Me.EntryBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox24)
        Me.EntryBox25.Name = "EntryBox25"
        Me.EntryBox25.Location = New System.Drawing.Point(860, 458)
        Me.EntryBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox25)
        Me.EntryBox26.Name = "EntryBox26"
        Me.EntryBox26.Location = New System.Drawing.Point(860, 486)
        Me.EntryBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox26)
        Me.EntryBox27.Name = "EntryBox27"
        Me.EntryBox27.Location = New System.Drawing.Point(860, 514)
        Me.EntryBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox27)
        Me.EntryBox28.Name = "EntryBox28"
        Me.EntryBox28.Location = New System.Drawing.Point(860, 542)
        Me.EntryBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox28)
        Me.EntryBox29.Name = "EntryBox29"
        Me.EntryBox29.Location = New System.Drawing.Point(860, 570)
        Me.EntryBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox29)
        Me.EntryBox3.Name = "EntryBox3"
        Me.EntryBox3.Location = New System.Drawing.Point(860, 598)
        Me.EntryBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox3)
        Me.EntryBox30.Name = "EntryBox30"
        Me.EntryBox30.Location = New System.Drawing.Point(860, 626)
        Me.EntryBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox30)
        Me.EntryBox31.Name = "EntryBox31"
        Me.EntryBox31.Location = New System.Drawing.Point(860, 654)
        Me.EntryBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox31)
        Me.EntryBox32.Name = "EntryBox32"
        Me.EntryBox32.Location = New System.Drawing.Point(1030, 10)
        Me.EntryBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox32)
        Me.EntryBox33.Name = "EntryBox33"
        Me.EntryBox33.Location = New System.Drawing.Point(1030, 38)
        Me.EntryBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox33)
        Me.EntryBox34.Name = "EntryBox34"
        Me.EntryBox34.Location = New System.Drawing.Point(1030, 66)
        Me.EntryBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox34)
        Me.EntryBox35.Name = "EntryBox35"
        Me.EntryBox35.Location = New System.Drawing.Point(1030, 94)
        Me.EntryBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox35)
        Me.EntryBox36.Name = "EntryBox36"
        Me.EntryBox36.Location = New System.Drawing.Point(1030, 122)
        Me.EntryBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox36)
        Me.EntryBox37.Name = "EntryBox37"
        Me.EntryBox37.Location = New System.Drawing.Point(1030, 150)
        Me.EntryBox37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox37)
        Me.EntryBox38.Name = "EntryBox38"
        Me.EntryBox38.Location = New System.Drawing.Point(1030, 178)
        Me.EntryBox38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox38)
        Me.EntryBox39.Name = "EntryBox39"
        Me.EntryBox39.Location = New System.Drawing.Point(1030, 206)
        Me.EntryBox39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox39)
        Me.EntryBox4.Name = "EntryBox4"
        Me.EntryBox4.Location = New System.Drawing.Point(1030, 234)
        Me.EntryBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox4)
        Me.EntryBox40.Name = "EntryBox40"
        Me.EntryBox40.Location = New System.Drawing.Point(1030, 262)
        Me.EntryBox40.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox40)
        Me.EntryBox5.Name = "EntryBox5"
        Me.EntryBox5.Location = New System.Drawing.Point(1030, 290)
        Me.EntryBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox5)
        Me.EntryBox6.Name = "EntryBox6"
        Me.EntryBox6.Location = New System.Drawing.Point(1030, 318)
        Me.EntryBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox6)
        Me.EntryBox7.Name = "EntryBox7"
        Me.EntryBox7.Location = New System.Drawing.Point(1030, 346)
        Me.EntryBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox7)
        Me.EntryBox8.Name = "EntryBox8"
        Me.EntryBox8.Location = New System.Drawing.Point(1030, 374)
        Me.EntryBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox8)
        Me.EntryBox9.Name = "EntryBox9"
        Me.EntryBox9.Location = New System.Drawing.Point(1030, 402)
        Me.EntryBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryBox9)
        Me.ErrorLabel.Name = "ErrorLabel"
        Me.ErrorLabel.Location = New System.Drawing.Point(1030, 430)
        Me.ErrorLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ErrorLabel)
        Me.ExtraBox1.Name = "ExtraBox1"
        Me.ExtraBox1.Location = New System.Drawing.Point(1030, 458)
        Me.ExtraBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ExtraBox1)
        Me.ExtraBox2.Name = "ExtraBox2"
        Me.ExtraBox2.Location = New System.Drawing.Point(1030, 486)
        Me.ExtraBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ExtraBox2)
        Me.ExtraBox3.Name = "ExtraBox3"
        Me.ExtraBox3.Location = New System.Drawing.Point(1030, 514)
        Me.ExtraBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ExtraBox3)
        Me.ExtraLabel.Name = "ExtraLabel"
        Me.ExtraLabel.Location = New System.Drawing.Point(1030, 542)
        Me.ExtraLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ExtraLabel)
        Me.FieldBox1.Name = "FieldBox1"
        Me.FieldBox1.Location = New System.Drawing.Point(1030, 570)
        Me.FieldBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox1)
        Me.FieldBox2.Name = "FieldBox2"
        Me.FieldBox2.Location = New System.Drawing.Point(1030, 598)
        Me.FieldBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox2)
        Me.FieldBox3.Name = "FieldBox3"
        Me.FieldBox3.Location = New System.Drawing.Point(1030, 626)
        Me.FieldBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox3)
        Me.FieldBox4.Name = "FieldBox4"
        Me.FieldBox4.Location = New System.Drawing.Point(1030, 654)
        Me.FieldBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox4)
        Me.FieldBox5.Name = "FieldBox5"
        Me.FieldBox5.Location = New System.Drawing.Point(1200, 10)
        Me.FieldBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox5)
        Me.FieldBox6.Name = "FieldBox6"
        Me.FieldBox6.Location = New System.Drawing.Point(1200, 38)
        Me.FieldBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox6)
        Me.FieldBox7.Name = "FieldBox7"
        Me.FieldBox7.Location = New System.Drawing.Point(1200, 66)
        Me.FieldBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox7)
        Me.FieldBox8.Name = "FieldBox8"
        Me.FieldBox8.Location = New System.Drawing.Point(1200, 94)
        Me.FieldBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox8)
        Me.FieldBox9.Name = "FieldBox9"
        Me.FieldBox9.Location = New System.Drawing.Point(1200, 122)
        Me.FieldBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox9)
        Me.FifteenthTextBox.Name = "FifteenthTextBox"
        Me.FifteenthTextBox.Location = New System.Drawing.Point(1200, 150)
        Me.FifteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifteenthTextBox)
        Me.FifthTextBox.Name = "FifthTextBox"
        Me.FifthTextBox.Location = New System.Drawing.Point(1200, 178)
        Me.FifthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifthTextBox)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Location = New System.Drawing.Point(1200, 206)
        Me.FilterBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox)
        Me.FilteredInputBox03.Name = "FilteredInputBox03"
        Me.FilteredInputBox03.Location = New System.Drawing.Point(1200, 234)
        Me.FilteredInputBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilteredInputBox03)
        Me.FilteredInputBox04.Name = "FilteredInputBox04"
        Me.FilteredInputBox04.Location = New System.Drawing.Point(1200, 262)
        Me.FilteredInputBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilteredInputBox04)
        Me.FinalBalanceBox.Name = "FinalBalanceBox"
        Me.FinalBalanceBox.Location = New System.Drawing.Point(1200, 290)
        Me.FinalBalanceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FinalBalanceBox)
        Me.FirstPanel.Name = "FirstPanel"
        Me.FirstPanel.Location = New System.Drawing.Point(1200, 318)
        Me.FirstPanel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstPanel)
        Me.FirstTextBox.Name = "FirstTextBox"
        Me.FirstTextBox.Location = New System.Drawing.Point(1200, 346)
        Me.FirstTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstTextBox)
        Me.FooterLabel.Name = "FooterLabel"
        Me.FooterLabel.Location = New System.Drawing.Point(1200, 374)
        Me.FooterLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FooterLabel)
        Me.FooterLabel2.Name = "FooterLabel2"
        Me.FooterLabel2.Location = New System.Drawing.Point(1200, 402)
        Me.FooterLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FooterLabel2)
        Me.FourteenthTextBox.Name = "FourteenthTextBox"
        Me.FourteenthTextBox.Location = New System.Drawing.Point(1200, 430)
        Me.FourteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourteenthTextBox)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Location = New System.Drawing.Point(1200, 458)
        Me.FourthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourthTextBox)
        Me.FullNameBox.Name = "FullNameBox"
        Me.FullNameBox.Location = New System.Drawing.Point(1200, 486)
        Me.FullNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FullNameBox)
        Me.GlCollectionBox.Name = "GlCollectionBox"
        Me.GlCollectionBox.Location = New System.Drawing.Point(1200, 514)
        Me.GlCollectionBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GlCollectionBox)
        Me.HeaderLabel.Name = "HeaderLabel"
        Me.HeaderLabel.Location = New System.Drawing.Point(1200, 542)
        Me.HeaderLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HeaderLabel)
        Me.HeaderLabel2.Name = "HeaderLabel2"
        Me.HeaderLabel2.Location = New System.Drawing.Point(1200, 570)
        Me.HeaderLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HeaderLabel2)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Location = New System.Drawing.Point(1200, 598)
        Me.HintLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HintLabel)
        Me.ImageButton1.Name = "ImageButton1"
        Me.ImageButton1.Text = "ImageButton1"
        Me.ImageButton1.Location = New System.Drawing.Point(1200, 626)
        Me.ImageButton1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ImageButton1)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.Text = "ImageButton2"
        Me.ImageButton2.Location = New System.Drawing.Point(1200, 654)
        Me.ImageButton2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ImageButton2)
        Me.InfoLabel.Name = "InfoLabel"
        Me.InfoLabel.Location = New System.Drawing.Point(1370, 10)
        Me.InfoLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InfoLabel)
        Me.InputAddress.Name = "InputAddress"
        Me.InputAddress.Location = New System.Drawing.Point(1370, 38)
        Me.InputAddress.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputAddress)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Location = New System.Drawing.Point(1370, 66)
        Me.InputBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox01)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Location = New System.Drawing.Point(1370, 94)
        Me.InputBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox02)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Location = New System.Drawing.Point(1370, 122)
        Me.InputBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox03)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Location = New System.Drawing.Point(1370, 150)
        Me.InputBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox05)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Location = New System.Drawing.Point(1370, 178)
        Me.InputBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox06)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Location = New System.Drawing.Point(1370, 206)
        Me.InputBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox07)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Location = New System.Drawing.Point(1370, 234)
        Me.InputBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox08)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Location = New System.Drawing.Point(1370, 262)
        Me.InputBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox09)
        Me.InputBox1.Name = "InputBox1"
        Me.InputBox1.Location = New System.Drawing.Point(1370, 290)
        Me.InputBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox1)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Location = New System.Drawing.Point(1370, 318)
        Me.InputBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox10)
        Me.InputBox102.Name = "InputBox102"
        Me.InputBox102.Location = New System.Drawing.Point(1370, 346)
        Me.InputBox102.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox102)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Location = New System.Drawing.Point(1370, 374)
        Me.InputBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox11)
        Me.InputBox112.Name = "InputBox112"
        Me.InputBox112.Location = New System.Drawing.Point(1370, 402)
        Me.InputBox112.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox112)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Location = New System.Drawing.Point(1370, 430)
        Me.InputBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox12)
        Me.InputBox122.Name = "InputBox122"
        Me.InputBox122.Location = New System.Drawing.Point(1370, 458)
        Me.InputBox122.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox122)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Location = New System.Drawing.Point(1370, 486)
        Me.InputBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox13)
        Me.InputBox132.Name = "InputBox132"
        Me.InputBox132.Location = New System.Drawing.Point(1370, 514)
        Me.InputBox132.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox132)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Location = New System.Drawing.Point(1370, 542)
        Me.InputBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox14)
        Me.InputBox142.Name = "InputBox142"
        Me.InputBox142.Location = New System.Drawing.Point(1370, 570)
        Me.InputBox142.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox142)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Location = New System.Drawing.Point(1370, 598)
        Me.InputBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox15)
        Me.InputBox152.Name = "InputBox152"
        Me.InputBox152.Location = New System.Drawing.Point(1370, 626)
        Me.InputBox152.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox152)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Location = New System.Drawing.Point(1370, 654)
        Me.InputBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox16)
        Me.InputBox162.Name = "InputBox162"
        Me.InputBox162.Location = New System.Drawing.Point(1540, 10)
        Me.InputBox162.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox162)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Location = New System.Drawing.Point(1540, 38)
        Me.InputBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox17)
        Me.InputBox172.Name = "InputBox172"
        Me.InputBox172.Location = New System.Drawing.Point(1540, 66)
        Me.InputBox172.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox172)
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Location = New System.Drawing.Point(1540, 94)
        Me.InputBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox18)
        Me.InputBox182.Name = "InputBox182"
        Me.InputBox182.Location = New System.Drawing.Point(1540, 122)
        Me.InputBox182.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox182)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Location = New System.Drawing.Point(1540, 150)
        Me.InputBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox19)
        Me.InputBox192.Name = "InputBox192"
        Me.InputBox192.Location = New System.Drawing.Point(1540, 178)
        Me.InputBox192.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox192)
        Me.InputBox2.Name = "InputBox2"
        Me.InputBox2.Location = New System.Drawing.Point(1540, 206)
        Me.InputBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox2)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Location = New System.Drawing.Point(1540, 234)
        Me.InputBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox20)
        Me.InputBox202.Name = "InputBox202"
        Me.InputBox202.Location = New System.Drawing.Point(1540, 262)
        Me.InputBox202.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox202)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Location = New System.Drawing.Point(1540, 290)
        Me.InputBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox21)
        Me.InputBox212.Name = "InputBox212"
        Me.InputBox212.Location = New System.Drawing.Point(1540, 318)
        Me.InputBox212.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox212)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Location = New System.Drawing.Point(1540, 346)
        Me.InputBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox22)
        Me.InputBox222.Name = "InputBox222"
        Me.InputBox222.Location = New System.Drawing.Point(1540, 374)
        Me.InputBox222.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox222)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Location = New System.Drawing.Point(1540, 402)
        Me.InputBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox23)
        Me.InputBox232.Name = "InputBox232"
        Me.InputBox232.Location = New System.Drawing.Point(1540, 430)
        Me.InputBox232.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox232)
        Me.InputBox24.Name = "InputBox24"
        Me.InputBox24.Location = New System.Drawing.Point(1540, 458)
        Me.InputBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox24)
        Me.InputBox242.Name = "InputBox242"
        Me.InputBox242.Location = New System.Drawing.Point(1540, 486)
        Me.InputBox242.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox242)
        Me.InputBox25.Name = "InputBox25"
        Me.InputBox25.Location = New System.Drawing.Point(1540, 514)
        Me.InputBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox25)
        Me.InputBox252.Name = "InputBox252"
        Me.InputBox252.Location = New System.Drawing.Point(1540, 542)
        Me.InputBox252.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox252)
        Me.InputBox26.Name = "InputBox26"
        Me.InputBox26.Location = New System.Drawing.Point(1540, 570)
        Me.InputBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox26)
        Me.InputBox262.Name = "InputBox262"
        Me.InputBox262.Location = New System.Drawing.Point(1540, 598)
        Me.InputBox262.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox262)
        Me.InputBox27.Name = "InputBox27"
        Me.InputBox27.Location = New System.Drawing.Point(1540, 626)
        Me.InputBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox27)
        Me.InputBox272.Name = "InputBox272"
        Me.InputBox272.Location = New System.Drawing.Point(1540, 654)
        Me.InputBox272.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox272)
        Me.InputBox28.Name = "InputBox28"
        Me.InputBox28.Location = New System.Drawing.Point(1710, 10)
        Me.InputBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox28)
        Me.InputBox282.Name = "InputBox282"
        Me.InputBox282.Location = New System.Drawing.Point(1710, 38)
        Me.InputBox282.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox282)
        Me.InputBox29.Name = "InputBox29"
        Me.InputBox29.Location = New System.Drawing.Point(1710, 66)
        Me.InputBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox29)
        Me.InputBox292.Name = "InputBox292"
        Me.InputBox292.Location = New System.Drawing.Point(1710, 94)
        Me.InputBox292.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox292)
        Me.InputBox3.Name = "InputBox3"
        Me.InputBox3.Location = New System.Drawing.Point(1710, 122)
        Me.InputBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox3)
        Me.InputBox30.Name = "InputBox30"
        Me.InputBox30.Location = New System.Drawing.Point(1710, 150)
        Me.InputBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox30)
        Me.InputBox302.Name = "InputBox302"
        Me.InputBox302.Location = New System.Drawing.Point(1710, 178)
        Me.InputBox302.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox302)
        Me.InputBox31.Name = "InputBox31"
        Me.InputBox31.Location = New System.Drawing.Point(1710, 206)
        Me.InputBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox31)
        Me.InputBox312.Name = "InputBox312"
        Me.InputBox312.Location = New System.Drawing.Point(1710, 234)
        Me.InputBox312.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox312)
        Me.InputBox32.Name = "InputBox32"
        Me.InputBox32.Location = New System.Drawing.Point(1710, 262)
        Me.InputBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox32)
        Me.InputBox322.Name = "InputBox322"
        Me.InputBox322.Location = New System.Drawing.Point(1710, 290)
        Me.InputBox322.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox322)
        Me.InputBox33.Name = "InputBox33"
        Me.InputBox33.Location = New System.Drawing.Point(1710, 318)
        Me.InputBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox33)
        Me.InputBox332.Name = "InputBox332"
        Me.InputBox332.Location = New System.Drawing.Point(1710, 346)
        Me.InputBox332.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox332)
        Me.InputBox34.Name = "InputBox34"
        Me.InputBox34.Location = New System.Drawing.Point(1710, 374)
        Me.InputBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox34)
        Me.InputBox342.Name = "InputBox342"
        Me.InputBox342.Location = New System.Drawing.Point(1710, 402)
        Me.InputBox342.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox342)
        Me.InputBox35.Name = "InputBox35"
        Me.InputBox35.Location = New System.Drawing.Point(1710, 430)
        Me.InputBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox35)
        Me.InputBox352.Name = "InputBox352"
        Me.InputBox352.Location = New System.Drawing.Point(1710, 458)
        Me.InputBox352.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox352)
        Me.InputBox36.Name = "InputBox36"
        Me.InputBox36.Location = New System.Drawing.Point(1710, 486)
        Me.InputBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox36)
        Me.InputBox362.Name = "InputBox362"
        Me.InputBox362.Location = New System.Drawing.Point(1710, 514)
        Me.InputBox362.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox362)
        Me.InputBox37.Name = "InputBox37"
        Me.InputBox37.Location = New System.Drawing.Point(1710, 542)
        Me.InputBox37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox37)
        Me.InputBox372.Name = "InputBox372"
        Me.InputBox372.Location = New System.Drawing.Point(1710, 570)
        Me.InputBox372.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox372)
        Me.InputBox382.Name = "InputBox382"
        Me.InputBox382.Location = New System.Drawing.Point(1710, 598)
        Me.InputBox382.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox382)
        Me.InputBox392.Name = "InputBox392"
        Me.InputBox392.Location = New System.Drawing.Point(1710, 626)
        Me.InputBox392.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox392)
        Me.InputBox4.Name = "InputBox4"
        Me.InputBox4.Location = New System.Drawing.Point(1710, 654)
        Me.InputBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox4)
        Me.InputBox402.Name = "InputBox402"
        Me.InputBox402.Location = New System.Drawing.Point(1880, 10)
        Me.InputBox402.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox402)
        Me.InputBox5.Name = "InputBox5"
        Me.InputBox5.Location = New System.Drawing.Point(1880, 38)
        Me.InputBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox5)
        Me.InputBox6.Name = "InputBox6"
        Me.InputBox6.Location = New System.Drawing.Point(1880, 66)
        Me.InputBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox6)
        Me.InputBox7.Name = "InputBox7"
        Me.InputBox7.Location = New System.Drawing.Point(1880, 94)
        Me.InputBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox7)
        Me.InputBox8.Name = "InputBox8"
        Me.InputBox8.Location = New System.Drawing.Point(1880, 122)
        Me.InputBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox8)
        Me.InputBox9.Name = "InputBox9"
        Me.InputBox9.Location = New System.Drawing.Point(1880, 150)
        Me.InputBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox9)
        Me.InputCity.Name = "InputCity"
        Me.InputCity.Location = New System.Drawing.Point(1880, 178)
        Me.InputCity.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputCity)
        Me.InputCode.Name = "InputCode"
        Me.InputCode.Location = New System.Drawing.Point(1880, 206)
        Me.InputCode.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputCode)
        Me.InputEmail.Name = "InputEmail"
        Me.InputEmail.Location = New System.Drawing.Point(1880, 234)
        Me.InputEmail.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputEmail)
        Me.InputName.Name = "InputName"
        Me.InputName.Location = New System.Drawing.Point(1880, 262)
        Me.InputName.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputName)
        Me.InputNotes.Name = "InputNotes"
        Me.InputNotes.Location = New System.Drawing.Point(1880, 290)
        Me.InputNotes.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputNotes)
        Me.InputPhone.Name = "InputPhone"
        Me.InputPhone.Location = New System.Drawing.Point(1880, 318)
        Me.InputPhone.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputPhone)
        Me.InputSearch.Name = "InputSearch"
        Me.InputSearch.Location = New System.Drawing.Point(1880, 346)
        Me.InputSearch.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputSearch)
        Me.InputZip.Name = "InputZip"
        Me.InputZip.Location = New System.Drawing.Point(1880, 374)
        Me.InputZip.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputZip)
        Me.InterestBox.Name = "InterestBox"
        Me.InterestBox.Location = New System.Drawing.Point(1880, 402)
        Me.InterestBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InterestBox)
        Me.ItemBox1.Name = "ItemBox1"
        Me.ItemBox1.Location = New System.Drawing.Point(1880, 430)
        Me.ItemBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox1)
        Me.ItemBox10.Name = "ItemBox10"
        Me.ItemBox10.Location = New System.Drawing.Point(1880, 458)
        Me.ItemBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox10)
        Me.ItemBox2.Name = "ItemBox2"
        Me.ItemBox2.Location = New System.Drawing.Point(1880, 486)
        Me.ItemBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox2)
        Me.ItemBox5.Name = "ItemBox5"
        Me.ItemBox5.Location = New System.Drawing.Point(1880, 514)
        Me.ItemBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox5)
        Me.ItemBox6.Name = "ItemBox6"
        Me.ItemBox6.Location = New System.Drawing.Point(1880, 542)
        Me.ItemBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox6)
        Me.ItemBox7.Name = "ItemBox7"
        Me.ItemBox7.Location = New System.Drawing.Point(1880, 570)
        Me.ItemBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemBox7)
        Me.KeyBox.Name = "KeyBox"
        Me.KeyBox.Location = New System.Drawing.Point(1880, 598)
        Me.KeyBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.KeyBox)
        Me.LastBalanceBox.Name = "LastBalanceBox"
        Me.LastBalanceBox.Location = New System.Drawing.Point(1880, 626)
        Me.LastBalanceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LastBalanceBox)
        Me.LastNameBox.Name = "LastNameBox"
        Me.LastNameBox.Location = New System.Drawing.Point(1880, 654)
        Me.LastNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LastNameBox)
        Me.LineBox1.Name = "LineBox1"
        Me.LineBox1.Location = New System.Drawing.Point(2050, 10)
        Me.LineBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox1)
        Me.LineBox2.Name = "LineBox2"
        Me.LineBox2.Location = New System.Drawing.Point(2050, 38)
        Me.LineBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox2)
        Me.LineBox3.Name = "LineBox3"
        Me.LineBox3.Location = New System.Drawing.Point(2050, 66)
        Me.LineBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox3)
        Me.LineBox4.Name = "LineBox4"
        Me.LineBox4.Location = New System.Drawing.Point(2050, 94)
        Me.LineBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox4)
        Me.LineBox5.Name = "LineBox5"
        Me.LineBox5.Location = New System.Drawing.Point(2050, 122)
        Me.LineBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox5)
        Me.LineBox6.Name = "LineBox6"
        Me.LineBox6.Location = New System.Drawing.Point(2050, 150)
        Me.LineBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox6)
        Me.LineBox7.Name = "LineBox7"
        Me.LineBox7.Location = New System.Drawing.Point(2050, 178)
        Me.LineBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox7)
        Me.LineBox8.Name = "LineBox8"
        Me.LineBox8.Location = New System.Drawing.Point(2050, 206)
        Me.LineBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox8)
        Me.LineBox9.Name = "LineBox9"
        Me.LineBox9.Location = New System.Drawing.Point(2050, 234)
        Me.LineBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LineBox9)
        Me.LoanBalanceBox.Name = "LoanBalanceBox"
        Me.LoanBalanceBox.Location = New System.Drawing.Point(2050, 262)
        Me.LoanBalanceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LoanBalanceBox)
        Me.ManagedByBox.Name = "ManagedByBox"
        Me.ManagedByBox.Location = New System.Drawing.Point(2050, 290)
        Me.ManagedByBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ManagedByBox)
        Me.ManagedByBox1.Name = "ManagedByBox1"
        Me.ManagedByBox1.Location = New System.Drawing.Point(2050, 318)
        Me.ManagedByBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ManagedByBox1)
        Me.ManagedByBox2.Name = "ManagedByBox2"
        Me.ManagedByBox2.Location = New System.Drawing.Point(2050, 346)
        Me.ManagedByBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ManagedByBox2)
        Me.ManagedByBox3.Name = "ManagedByBox3"
        Me.ManagedByBox3.Location = New System.Drawing.Point(2050, 374)
        Me.ManagedByBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ManagedByBox3)
        Me.MemoBox.Name = "MemoBox"
        Me.MemoBox.Location = New System.Drawing.Point(2050, 402)
        Me.MemoBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MemoBox)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Location = New System.Drawing.Point(2050, 430)
        Me.NameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameBox)
        Me.NameLabel.Name = "NameLabel"
        Me.NameLabel.Location = New System.Drawing.Point(2050, 458)
        Me.NameLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameLabel)
        Me.NameLabel2.Name = "NameLabel2"
        Me.NameLabel2.Location = New System.Drawing.Point(2050, 486)
        Me.NameLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameLabel2)
        Me.NineteenthTextBox.Name = "NineteenthTextBox"
        Me.NineteenthTextBox.Location = New System.Drawing.Point(2050, 514)
        Me.NineteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NineteenthTextBox)
        Me.NinthTextBox.Name = "NinthTextBox"
        Me.NinthTextBox.Location = New System.Drawing.Point(2050, 542)
        Me.NinthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NinthTextBox)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Location = New System.Drawing.Point(2050, 570)
        Me.NotesBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NotesBox)
        Me.NotesLabel.Name = "NotesLabel"
        Me.NotesLabel.Location = New System.Drawing.Point(2050, 598)
        Me.NotesLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NotesLabel)
        Me.NoticeLabel.Name = "NoticeLabel"
        Me.NoticeLabel.Location = New System.Drawing.Point(2050, 626)
        Me.NoticeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NoticeLabel)
        Me.NumericBoxA1.Name = "NumericBoxA1"
        Me.NumericBoxA1.Location = New System.Drawing.Point(2050, 654)
        Me.NumericBoxA1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA1)
        Me.NumericBoxA10.Name = "NumericBoxA10"
        Me.NumericBoxA10.Location = New System.Drawing.Point(2220, 10)
        Me.NumericBoxA10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA10)
        Me.NumericBoxA2.Name = "NumericBoxA2"
        Me.NumericBoxA2.Location = New System.Drawing.Point(2220, 38)
        Me.NumericBoxA2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA2)
        Me.NumericBoxA3.Name = "NumericBoxA3"
        Me.NumericBoxA3.Location = New System.Drawing.Point(2220, 66)
        Me.NumericBoxA3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA3)
        Me.NumericBoxA4.Name = "NumericBoxA4"
        Me.NumericBoxA4.Location = New System.Drawing.Point(2220, 94)
        Me.NumericBoxA4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA4)
        Me.NumericBoxA5.Name = "NumericBoxA5"
        Me.NumericBoxA5.Location = New System.Drawing.Point(2220, 122)
        Me.NumericBoxA5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA5)
        Me.NumericBoxA6.Name = "NumericBoxA6"
        Me.NumericBoxA6.Location = New System.Drawing.Point(2220, 150)
        Me.NumericBoxA6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA6)
        Me.NumericBoxA7.Name = "NumericBoxA7"
        Me.NumericBoxA7.Location = New System.Drawing.Point(2220, 178)
        Me.NumericBoxA7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA7)
        Me.NumericBoxA8.Name = "NumericBoxA8"
        Me.NumericBoxA8.Location = New System.Drawing.Point(2220, 206)
        Me.NumericBoxA8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA8)
        Me.NumericBoxA9.Name = "NumericBoxA9"
        Me.NumericBoxA9.Location = New System.Drawing.Point(2220, 234)
        Me.NumericBoxA9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxA9)
        Me.NumericBoxB1.Name = "NumericBoxB1"
        Me.NumericBoxB1.Location = New System.Drawing.Point(2220, 262)
        Me.NumericBoxB1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB1)
        Me.NumericBoxB10.Name = "NumericBoxB10"
        Me.NumericBoxB10.Location = New System.Drawing.Point(2220, 290)
        Me.NumericBoxB10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB10)
        Me.NumericBoxB2.Name = "NumericBoxB2"
        Me.NumericBoxB2.Location = New System.Drawing.Point(2220, 318)
        Me.NumericBoxB2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB2)
        Me.NumericBoxB3.Name = "NumericBoxB3"
        Me.NumericBoxB3.Location = New System.Drawing.Point(2220, 346)
        Me.NumericBoxB3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB3)
        Me.NumericBoxB4.Name = "NumericBoxB4"
        Me.NumericBoxB4.Location = New System.Drawing.Point(2220, 374)
        Me.NumericBoxB4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB4)
        Me.NumericBoxB5.Name = "NumericBoxB5"
        Me.NumericBoxB5.Location = New System.Drawing.Point(2220, 402)
        Me.NumericBoxB5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB5)
        Me.NumericBoxB6.Name = "NumericBoxB6"
        Me.NumericBoxB6.Location = New System.Drawing.Point(2220, 430)
        Me.NumericBoxB6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB6)
        Me.NumericBoxB7.Name = "NumericBoxB7"
        Me.NumericBoxB7.Location = New System.Drawing.Point(2220, 458)
        Me.NumericBoxB7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB7)
        Me.NumericBoxB8.Name = "NumericBoxB8"
        Me.NumericBoxB8.Location = New System.Drawing.Point(2220, 486)
        Me.NumericBoxB8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB8)
        Me.NumericBoxB9.Name = "NumericBoxB9"
        Me.NumericBoxB9.Location = New System.Drawing.Point(2220, 514)
        Me.NumericBoxB9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumericBoxB9)
        Me.OptionBox1.Name = "OptionBox1"
        Me.OptionBox1.Location = New System.Drawing.Point(2220, 542)
        Me.OptionBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox1)
        Me.OptionBox10.Name = "OptionBox10"
        Me.OptionBox10.Location = New System.Drawing.Point(2220, 570)
        Me.OptionBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox10)
        Me.OptionBox2.Name = "OptionBox2"
        Me.OptionBox2.Location = New System.Drawing.Point(2220, 598)
        Me.OptionBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox2)
        Me.OptionBox3.Name = "OptionBox3"
        Me.OptionBox3.Location = New System.Drawing.Point(2220, 626)
        Me.OptionBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox3)
        Me.OptionBox4.Name = "OptionBox4"
        Me.OptionBox4.Location = New System.Drawing.Point(2220, 654)
        Me.OptionBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox4)
        Me.OptionBox6.Name = "OptionBox6"
        Me.OptionBox6.Location = New System.Drawing.Point(2390, 10)
        Me.OptionBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox6)
        Me.OptionBox7.Name = "OptionBox7"
        Me.OptionBox7.Location = New System.Drawing.Point(2390, 38)
        Me.OptionBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox7)
        Me.OptionBox8.Name = "OptionBox8"
        Me.OptionBox8.Location = New System.Drawing.Point(2390, 66)
        Me.OptionBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox8)
        Me.OptionBox9.Name = "OptionBox9"
        Me.OptionBox9.Location = New System.Drawing.Point(2390, 94)
        Me.OptionBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionBox9)
        Me.OptionControl1.Name = "OptionControl1"
        Me.OptionControl1.Location = New System.Drawing.Point(2390, 122)
        Me.OptionControl1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionControl1)
        Me.OptionControl2.Name = "OptionControl2"
        Me.OptionControl2.Location = New System.Drawing.Point(2390, 150)
        Me.OptionControl2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OptionControl2)
        Me.OverpaymentBox.Name = "OverpaymentBox"
        Me.OverpaymentBox.Location = New System.Drawing.Point(2390, 178)
        Me.OverpaymentBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OverpaymentBox)
        Me.OwnerBox.Name = "OwnerBox"
        Me.OwnerBox.Location = New System.Drawing.Point(2390, 206)
        Me.OwnerBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OwnerBox)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Location = New System.Drawing.Point(2390, 234)
        Me.PasswordBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PasswordBox)
        Me.PasswordLabel.Name = "PasswordLabel"
        Me.PasswordLabel.Location = New System.Drawing.Point(2390, 262)
        Me.PasswordLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PasswordLabel)
        Me.PaymentTypeBox.Name = "PaymentTypeBox"
        Me.PaymentTypeBox.Location = New System.Drawing.Point(2390, 290)
        Me.PaymentTypeBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PaymentTypeBox)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Location = New System.Drawing.Point(2390, 318)
        Me.PhoneBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox)
        Me.PhoneLabel.Name = "PhoneLabel"
        Me.PhoneLabel.Location = New System.Drawing.Point(2390, 346)
        Me.PhoneLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneLabel)
        Me.PhoneLabel2.Name = "PhoneLabel2"
        Me.PhoneLabel2.Location = New System.Drawing.Point(2390, 374)
        Me.PhoneLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneLabel2)
        Me.PointInfo.Name = "PointInfo"
        Me.tabHome.TabPages.Add(Me.PointInfo)
        Me.PostalBox.Name = "PostalBox"
        Me.PostalBox.Location = New System.Drawing.Point(2390, 402)
        Me.PostalBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PostalBox)
        Me.PostalLabel.Name = "PostalLabel"
        Me.PostalLabel.Location = New System.Drawing.Point(2390, 430)
        Me.PostalLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PostalLabel)
        Me.PrincipalBox.Name = "PrincipalBox"
        Me.PrincipalBox.Location = New System.Drawing.Point(2390, 458)
        Me.PrincipalBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PrincipalBox)
        Me.QuantityLabel.Name = "QuantityLabel"
        Me.QuantityLabel.Location = New System.Drawing.Point(2390, 486)
        Me.QuantityLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuantityLabel)
        Me.QueryBox.Name = "QueryBox"
        Me.QueryBox.Location = New System.Drawing.Point(2390, 514)
        Me.QueryBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QueryBox)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(2390, 542)
        Me.RadioButton1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RadioButton1)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(2390, 570)
        Me.RadioButton2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RadioButton2)
        Me.ReceiptAmountBox.Name = "ReceiptAmountBox"
        Me.ReceiptAmountBox.Location = New System.Drawing.Point(2390, 598)
        Me.ReceiptAmountBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReceiptAmountBox)
        Me.RecordBox1.Name = "RecordBox1"
        Me.RecordBox1.Location = New System.Drawing.Point(2390, 626)
        Me.RecordBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox1)
        Me.RecordBox10.Name = "RecordBox10"
        Me.RecordBox10.Location = New System.Drawing.Point(2390, 654)
        Me.RecordBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox10)
        Me.RecordBox2.Name = "RecordBox2"
        Me.RecordBox2.Location = New System.Drawing.Point(2560, 10)
        Me.RecordBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox2)
        Me.RecordBox3.Name = "RecordBox3"
        Me.RecordBox3.Location = New System.Drawing.Point(2560, 38)
        Me.RecordBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox3)
        Me.RecordBox4.Name = "RecordBox4"
        Me.RecordBox4.Location = New System.Drawing.Point(2560, 66)
        Me.RecordBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox4)
        Me.RecordBox5.Name = "RecordBox5"
        Me.RecordBox5.Location = New System.Drawing.Point(2560, 94)
        Me.RecordBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox5)
        Me.RecordBox6.Name = "RecordBox6"
        Me.RecordBox6.Location = New System.Drawing.Point(2560, 122)
        Me.RecordBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox6)
        Me.RecordBox7.Name = "RecordBox7"
        Me.RecordBox7.Location = New System.Drawing.Point(2560, 150)
        Me.RecordBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox7)
        Me.RecordBox8.Name = "RecordBox8"
        Me.RecordBox8.Location = New System.Drawing.Point(2560, 178)
        Me.RecordBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox8)
        Me.RecordBox9.Name = "RecordBox9"
        Me.RecordBox9.Location = New System.Drawing.Point(2560, 206)
        Me.RecordBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecordBox9)
        Me.ReferenceBox.Name = "ReferenceBox"
        Me.ReferenceBox.Location = New System.Drawing.Point(2560, 234)
        Me.ReferenceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReferenceBox)
        Me.ReferenceLabel.Name = "ReferenceLabel"
        Me.ReferenceLabel.Location = New System.Drawing.Point(2560, 262)
        Me.ReferenceLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReferenceLabel)
        Me.ReferenceNumberBox.Name = "ReferenceNumberBox"
        Me.ReferenceNumberBox.Location = New System.Drawing.Point(2560, 290)
        Me.ReferenceNumberBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReferenceNumberBox)
        Me.RegionBox.Name = "RegionBox"
        Me.RegionBox.Location = New System.Drawing.Point(2560, 318)
        Me.RegionBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionBox)
        Me.RegionLabel.Name = "RegionLabel"
        Me.RegionLabel.Location = New System.Drawing.Point(2560, 346)
        Me.RegionLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionLabel)
        Me.RegionLabel2.Name = "RegionLabel2"
        Me.RegionLabel2.Location = New System.Drawing.Point(2560, 374)
        Me.RegionLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionLabel2)
        Me.ReportBox.Name = "ReportBox"
        Me.ReportBox.Location = New System.Drawing.Point(2560, 402)
        Me.ReportBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReportBox)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Location = New System.Drawing.Point(2560, 430)
        Me.SearchBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchBox)
        Me.SearchHintBox.Name = "SearchHintBox"
        Me.SearchHintBox.Location = New System.Drawing.Point(2560, 458)
        Me.SearchHintBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchHintBox)
        Me.SearchLabel.Name = "SearchLabel"
        Me.SearchLabel.Location = New System.Drawing.Point(2560, 486)
        Me.SearchLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchLabel)
        Me.SecondPanel.Name = "SecondPanel"
        Me.SecondPanel.Location = New System.Drawing.Point(2560, 514)
        Me.SecondPanel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondPanel)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Location = New System.Drawing.Point(2560, 542)
        Me.SecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondTextBox)
        Me.SeventeenthTextBox.Name = "SeventeenthTextBox"
        Me.SeventeenthTextBox.Location = New System.Drawing.Point(2560, 570)
        Me.SeventeenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeventeenthTextBox)
        Me.SeventhTextBox.Name = "SeventhTextBox"
        Me.SeventhTextBox.Location = New System.Drawing.Point(2560, 598)
        Me.SeventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeventhTextBox)
        Me.SidebarLabel.Name = "SidebarLabel"
        Me.SidebarLabel.Location = New System.Drawing.Point(2560, 626)
        Me.SidebarLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SidebarLabel)
        Me.SignatureBox.Name = "SignatureBox"
        Me.SignatureBox.Location = New System.Drawing.Point(2560, 654)
        Me.SignatureBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SignatureBox)
        Me.SixteenthTextBox.Name = "SixteenthTextBox"
        Me.SixteenthTextBox.Location = New System.Drawing.Point(2730, 10)
        Me.SixteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixteenthTextBox)
        Me.SixthTextBox.Name = "SixthTextBox"
        Me.SixthTextBox.Location = New System.Drawing.Point(2730, 38)
        Me.SixthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixthTextBox)
        Me.StartDateBox.Name = "StartDateBox"
        Me.StartDateBox.Location = New System.Drawing.Point(2730, 66)
        Me.StartDateBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StartDateBox)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(2730, 94)
        Me.StatusLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel)
        Me.StatusLabel2.Name = "StatusLabel2"
        Me.StatusLabel2.Location = New System.Drawing.Point(2730, 122)
        Me.StatusLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel2)
        Me.SubjectBox.Name = "SubjectBox"
        Me.SubjectBox.Location = New System.Drawing.Point(2730, 150)
        Me.SubjectBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubjectBox)
        Me.SubtitleLabel.Name = "SubtitleLabel"
        Me.SubtitleLabel.Location = New System.Drawing.Point(2730, 178)
        Me.SubtitleLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubtitleLabel)
        Me.SummaryLabel.Name = "SummaryLabel"
        Me.SummaryLabel.Location = New System.Drawing.Point(2730, 206)
        Me.SummaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SummaryLabel)
        Me.Tab2.Name = "Tab2"
        Me.tabHome.TabPages.Add(Me.Tab2)
        Me.tabHome.Name = "tabHome"
        Me.tabHome.Location = New System.Drawing.Point(2730, 234)
        Me.tabHome.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.tabHome)
        Me.TabPage1.Name = "TabPage1"
        Me.tabHome.TabPages.Add(Me.TabPage1)
        Me.TabPage2.Name = "TabPage2"
        Me.tabHome.TabPages.Add(Me.TabPage2)
        Me.TabPage4.Name = "TabPage4"
        Me.tabHome.TabPages.Add(Me.TabPage4)
        Me.TabPage5.Name = "TabPage5"
        Me.tabHome.TabPages.Add(Me.TabPage5)
        Me.TagBox.Name = "TagBox"
        Me.TagBox.Location = New System.Drawing.Point(2730, 262)
        Me.TagBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TagBox)
        Me.TenthTextBox.Name = "TenthTextBox"
        Me.TenthTextBox.Location = New System.Drawing.Point(2730, 290)
        Me.TenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TenthTextBox)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Location = New System.Drawing.Point(2730, 318)
        Me.ThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirdTextBox)
        Me.ThirteenthTextBox.Name = "ThirteenthTextBox"
        Me.ThirteenthTextBox.Location = New System.Drawing.Point(2730, 346)
        Me.ThirteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirteenthTextBox)
        Me.ThirtyFirstTextBox.Name = "ThirtyFirstTextBox"
        Me.ThirtyFirstTextBox.Location = New System.Drawing.Point(2730, 374)
        Me.ThirtyFirstTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirtyFirstTextBox)
        Me.ThirtySecondTextBox.Name = "ThirtySecondTextBox"
        Me.ThirtySecondTextBox.Location = New System.Drawing.Point(2730, 402)
        Me.ThirtySecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirtySecondTextBox)
        Me.ThirtyThirdTextBox.Name = "ThirtyThirdTextBox"
        Me.ThirtyThirdTextBox.Location = New System.Drawing.Point(2730, 430)
        Me.ThirtyThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirtyThirdTextBox)
        Me.TimeLabel.Name = "TimeLabel"
        Me.TimeLabel.Location = New System.Drawing.Point(2730, 458)
        Me.TimeLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TimeLabel)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Location = New System.Drawing.Point(2730, 486)
        Me.TitleBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleBox)
        Me.TitleBox2.Name = "TitleBox2"
        Me.TitleBox2.Location = New System.Drawing.Point(2730, 514)
        Me.TitleBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleBox2)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(2730, 542)
        Me.TitleLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleLabel)
        Me.TitleLabel2.Name = "TitleLabel2"
        Me.TitleLabel2.Location = New System.Drawing.Point(2730, 570)
        Me.TitleLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleLabel2)
        Me.TooltipLabel.Name = "TooltipLabel"
        Me.TooltipLabel.Location = New System.Drawing.Point(2730, 598)
        Me.TooltipLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TooltipLabel)
        Me.TotalBox1.Name = "TotalBox1"
        Me.TotalBox1.Location = New System.Drawing.Point(2730, 626)
        Me.TotalBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox1)
        Me.TotalBox10.Name = "TotalBox10"
        Me.TotalBox10.Location = New System.Drawing.Point(2730, 654)
        Me.TotalBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox10)
        Me.TotalBox2.Name = "TotalBox2"
        Me.TotalBox2.Location = New System.Drawing.Point(2900, 10)
        Me.TotalBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox2)
        Me.TotalBox3.Name = "TotalBox3"
        Me.TotalBox3.Location = New System.Drawing.Point(2900, 38)
        Me.TotalBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox3)
        Me.TotalBox4.Name = "TotalBox4"
        Me.TotalBox4.Location = New System.Drawing.Point(2900, 66)
        Me.TotalBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox4)
        Me.TotalBox5.Name = "TotalBox5"
        Me.TotalBox5.Location = New System.Drawing.Point(2900, 94)
        Me.TotalBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox5)
        Me.TotalBox6.Name = "TotalBox6"
        Me.TotalBox6.Location = New System.Drawing.Point(2900, 122)
        Me.TotalBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox6)
        Me.TotalBox7.Name = "TotalBox7"
        Me.TotalBox7.Location = New System.Drawing.Point(2900, 150)
        Me.TotalBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox7)
        Me.TotalBox8.Name = "TotalBox8"
        Me.TotalBox8.Location = New System.Drawing.Point(2900, 178)
        Me.TotalBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox8)
        Me.TotalBox9.Name = "TotalBox9"
        Me.TotalBox9.Location = New System.Drawing.Point(2900, 206)
        Me.TotalBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox9)
        Me.TotalLabel.Name = "TotalLabel"
        Me.TotalLabel.Location = New System.Drawing.Point(2900, 234)
        Me.TotalLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalLabel)
        Me.TwelfthTextBox.Name = "TwelfthTextBox"
        Me.TwelfthTextBox.Location = New System.Drawing.Point(2900, 262)
        Me.TwelfthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwelfthTextBox)
        Me.TwentiethTextBox.Name = "TwentiethTextBox"
        Me.TwentiethTextBox.Location = New System.Drawing.Point(2900, 290)
        Me.TwentiethTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentiethTextBox)
        Me.TwentyEighthTextBox.Name = "TwentyEighthTextBox"
        Me.TwentyEighthTextBox.Location = New System.Drawing.Point(2900, 318)
        Me.TwentyEighthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyEighthTextBox)
        Me.TwentyFirstTextBox.Name = "TwentyFirstTextBox"
        Me.TwentyFirstTextBox.Location = New System.Drawing.Point(2900, 346)
        Me.TwentyFirstTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyFirstTextBox)
        Me.TwentySecondTextBox.Name = "TwentySecondTextBox"
        Me.TwentySecondTextBox.Location = New System.Drawing.Point(2900, 374)
        Me.TwentySecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySecondTextBox)
        Me.TwentySeventhTextBox.Name = "TwentySeventhTextBox"
        Me.TwentySeventhTextBox.Location = New System.Drawing.Point(2900, 402)
        Me.TwentySeventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySeventhTextBox)
        Me.TwentySixthTextBox.Name = "TwentySixthTextBox"
        Me.TwentySixthTextBox.Location = New System.Drawing.Point(2900, 430)
        Me.TwentySixthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySixthTextBox)
        Me.TwentyThirdTextBox.Name = "TwentyThirdTextBox"
        Me.TwentyThirdTextBox.Location = New System.Drawing.Point(2900, 458)
        Me.TwentyThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyThirdTextBox)
        Me.txbAccountBalance.Name = "txbAccountBalance"
        Me.txbAccountBalance.Location = New System.Drawing.Point(2900, 486)
        Me.txbAccountBalance.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbAccountBalance)
        Me.txbCollectionManager.Name = "txbCollectionManager"
        Me.txbCollectionManager.Location = New System.Drawing.Point(2900, 514)
        Me.txbCollectionManager.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbCollectionManager)
        Me.txbCurrentAR.Name = "txbCurrentAR"
        Me.txbCurrentAR.Location = New System.Drawing.Point(2900, 542)
        Me.txbCurrentAR.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbCurrentAR)
        Me.txbGyneManager.Name = "txbGyneManager"
        Me.txbGyneManager.Location = New System.Drawing.Point(2900, 570)
        Me.txbGyneManager.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbGyneManager)
        Me.txbGynManager.Name = "txbGynManager"
        Me.txbGynManager.Location = New System.Drawing.Point(2900, 598)
        Me.txbGynManager.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbGynManager)
        Me.txbPhoneNumber2.Name = "txbPhoneNumber2"
        Me.txbPhoneNumber2.Location = New System.Drawing.Point(2900, 626)
        Me.txbPhoneNumber2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.txbPhoneNumber2)
        Me.UccInfo.Name = "UccInfo"
        Me.tabHome.TabPages.Add(Me.UccInfo)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Location = New System.Drawing.Point(2900, 654)
        Me.UserBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UserBox)
        Me.UserLabel.Name = "UserLabel"
        Me.UserLabel.Location = New System.Drawing.Point(3070, 10)
        Me.UserLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UserLabel)
        Me.ValueBox1.Name = "ValueBox1"
        Me.ValueBox1.Location = New System.Drawing.Point(3070, 38)
        Me.ValueBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox1)
        Me.ValueBox10.Name = "ValueBox10"
        Me.ValueBox10.Location = New System.Drawing.Point(3070, 66)
        Me.ValueBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox10)
        Me.ValueBox2.Name = "ValueBox2"
        Me.ValueBox2.Location = New System.Drawing.Point(3070, 94)
        Me.ValueBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox2)
        Me.ValueBox3.Name = "ValueBox3"
        Me.ValueBox3.Location = New System.Drawing.Point(3070, 122)
        Me.ValueBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox3)
        Me.ValueBox4.Name = "ValueBox4"
        Me.ValueBox4.Location = New System.Drawing.Point(3070, 150)
        Me.ValueBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox4)
        Me.ValueBox5.Name = "ValueBox5"
        Me.ValueBox5.Location = New System.Drawing.Point(3070, 178)
        Me.ValueBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox5)
        Me.ValueBox6.Name = "ValueBox6"
        Me.ValueBox6.Location = New System.Drawing.Point(3070, 206)
        Me.ValueBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox6)
        Me.ValueBox7.Name = "ValueBox7"
        Me.ValueBox7.Location = New System.Drawing.Point(3070, 234)
        Me.ValueBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox7)
        Me.ValueBox8.Name = "ValueBox8"
        Me.ValueBox8.Location = New System.Drawing.Point(3070, 262)
        Me.ValueBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox8)
        Me.ValueBox9.Name = "ValueBox9"
        Me.ValueBox9.Location = New System.Drawing.Point(3070, 290)
        Me.ValueBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueBox9)
        Me.ValueLabel.Name = "ValueLabel"
        Me.ValueLabel.Location = New System.Drawing.Point(3070, 318)
        Me.ValueLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ValueLabel)
        Me.WarningLabel.Name = "WarningLabel"
        Me.WarningLabel.Location = New System.Drawing.Point(3070, 346)
        Me.WarningLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.WarningLabel)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Location = New System.Drawing.Point(3070, 374)
        Me.ZipBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZipBox)
        Me.ZipLabel.Name = "ZipLabel"
        Me.ZipLabel.Location = New System.Drawing.Point(3070, 402)
        Me.ZipLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZipLabel)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "MainForm2"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
