Namespace App.Forms2
Partial Public NotInheritable Class MainForm4
    Friend WithEvents Editor01 As System.Windows.Forms.TextBox
    Friend WithEvents Editor02 As System.Windows.Forms.TextBox
    Friend WithEvents Editor03 As System.Windows.Forms.TextBox
    Friend WithEvents Editor04 As System.Windows.Forms.TextBox
    Friend WithEvents Editor05 As System.Windows.Forms.TextBox
    Friend WithEvents Editor06 As System.Windows.Forms.TextBox
    Friend WithEvents Editor07 As System.Windows.Forms.TextBox
    Friend WithEvents Editor08 As System.Windows.Forms.TextBox
    Friend WithEvents Editor09 As System.Windows.Forms.TextBox
    Friend WithEvents Editor10 As System.Windows.Forms.TextBox
    Friend WithEvents Editor11 As System.Windows.Forms.TextBox
    Friend WithEvents Editor12 As System.Windows.Forms.TextBox
    Friend WithEvents Editor13 As System.Windows.Forms.TextBox
    Friend WithEvents Editor14 As System.Windows.Forms.TextBox
    Friend WithEvents Editor15 As System.Windows.Forms.TextBox
    Friend WithEvents Editor17 As System.Windows.Forms.TextBox
    Friend WithEvents Editor18 As System.Windows.Forms.TextBox
    Friend WithEvents Editor19 As System.Windows.Forms.TextBox
    Friend WithEvents Editor20 As System.Windows.Forms.TextBox
    Friend WithEvents Editor21 As System.Windows.Forms.TextBox
    Friend WithEvents Editor22 As System.Windows.Forms.TextBox
    Friend WithEvents Editor23 As System.Windows.Forms.TextBox
    Friend WithEvents Editor24 As System.Windows.Forms.TextBox
    Friend WithEvents Editor25 As System.Windows.Forms.TextBox
    Friend WithEvents Editor26 As System.Windows.Forms.TextBox
    Friend WithEvents Editor27 As System.Windows.Forms.TextBox
    Friend WithEvents Editor28 As System.Windows.Forms.TextBox
    Friend WithEvents Editor29 As System.Windows.Forms.TextBox
    Friend WithEvents Editor30 As System.Windows.Forms.TextBox
    Friend WithEvents Editor31 As System.Windows.Forms.TextBox
    Friend WithEvents Editor32 As System.Windows.Forms.TextBox
    Friend WithEvents Editor33 As System.Windows.Forms.TextBox
    Friend WithEvents Editor34 As System.Windows.Forms.TextBox
    Friend WithEvents Editor35 As System.Windows.Forms.TextBox
    Friend WithEvents Editor36 As System.Windows.Forms.TextBox
    Friend WithEvents Editor38 As System.Windows.Forms.TextBox
    Friend WithEvents Editor39 As System.Windows.Forms.TextBox
    Friend WithEvents FifteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SixteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetSecondTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetThirdTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetFourthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetFifthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetSixthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetSeventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetEighthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetNinthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetEleventhTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetTwelfthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GetThirteenthTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PrimaryButton2 As System.Windows.Forms.Button
    Friend WithEvents SecondaryButton2 As System.Windows.Forms.Button
    Friend WithEvents Editor37 As System.Windows.Forms.TabPage

    Private Sub InitializeComponent()
        Me.AddressBox = New System.Windows.Forms.TextBox()
        Me.AliasBox = New System.Windows.Forms.TextBox()
        Me.ApplyButton = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.CityBox = New System.Windows.Forms.TextBox()
        Me.CLIENTBOX = New System.Windows.Forms.TextBox()
        Me.CodeBox = New System.Windows.Forms.TextBox()
        Me.CountryBox = New System.Windows.Forms.TextBox()
        Me.DenaryLabel = New Label()
        Me.DuodenaryTextBox = New TextBox()
        Me.Editor01 = New System.Windows.Forms.TextBox()
        Me.Editor02 = New System.Windows.Forms.TextBox()
        Me.Editor03 = New System.Windows.Forms.TextBox()
        Me.Editor04 = New System.Windows.Forms.TextBox()
        Me.Editor05 = New System.Windows.Forms.TextBox()
        Me.Editor06 = New System.Windows.Forms.TextBox()
        Me.Editor07 = New System.Windows.Forms.TextBox()
        Me.Editor08 = New System.Windows.Forms.TextBox()
        Me.Editor09 = New System.Windows.Forms.TextBox()
        Me.Editor10 = New System.Windows.Forms.TextBox()
        Me.Editor11 = New System.Windows.Forms.TextBox()
        Me.Editor12 = New System.Windows.Forms.TextBox()
        Me.Editor13 = New System.Windows.Forms.TextBox()
        Me.Editor14 = New System.Windows.Forms.TextBox()
        Me.Editor15 = New System.Windows.Forms.TextBox()
        Me.Editor17 = New System.Windows.Forms.TextBox()
        Me.Editor18 = New System.Windows.Forms.TextBox()
        Me.Editor19 = New System.Windows.Forms.TextBox()
        Me.Editor20 = New System.Windows.Forms.TextBox()
        Me.Editor21 = New System.Windows.Forms.TextBox()
        Me.Editor22 = New System.Windows.Forms.TextBox()
        Me.Editor23 = New System.Windows.Forms.TextBox()
        Me.Editor24 = New System.Windows.Forms.TextBox()
        Me.Editor25 = New System.Windows.Forms.TextBox()
        Me.Editor26 = New System.Windows.Forms.TextBox()
        Me.Editor27 = New System.Windows.Forms.TextBox()
        Me.Editor28 = New System.Windows.Forms.TextBox()
        Me.Editor29 = New System.Windows.Forms.TextBox()
        Me.Editor30 = New System.Windows.Forms.TextBox()
        Me.Editor31 = New System.Windows.Forms.TextBox()
        Me.Editor32 = New System.Windows.Forms.TextBox()
        Me.Editor33 = New System.Windows.Forms.TextBox()
        Me.Editor34 = New System.Windows.Forms.TextBox()
        Me.Editor35 = New System.Windows.Forms.TextBox()
        Me.Editor36 = New System.Windows.Forms.TextBox()
        Me.Editor37 = New System.Windows.Forms.TabPage()
        Me.Editor38 = New System.Windows.Forms.TextBox()
        Me.Editor39 = New System.Windows.Forms.TextBox()
        Me.EighthInputBox = New TextBox()
        Me.EighthTextBox = New System.Windows.Forms.TextBox()
        Me.EighthValueBox = New TextBox()
        Me.EleventhTextBox = New System.Windows.Forms.TextBox()
        Me.EleventhValueBox = New TextBox()
        Me.EmailBox = New System.Windows.Forms.TextBox()
        Me.EmailBox2 = New System.Windows.Forms.TextBox()
        Me.EndDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.FaxBox = New System.Windows.Forms.TextBox()
        Me.FifteenthTextBox = New System.Windows.Forms.TextBox()
        Me.FifthInputBox2 = New TextBox()
        Me.FifthPage = New System.Windows.Forms.TabPage()
        Me.FifthTextBox = New System.Windows.Forms.TextBox()
        Me.FifthValueBox = New TextBox()
        Me.FilterBox = New System.Windows.Forms.TextBox()
        Me.FirstInputBox2 = New TextBox()
        Me.FirstNameBox = New System.Windows.Forms.TextBox()
        Me.FirstPage = New System.Windows.Forms.TabPage()
        Me.FirstValueBox = New TextBox()
        Me.FourteenthTextBox = New System.Windows.Forms.TextBox()
        Me.FourthInputBox2 = New TextBox()
        Me.FourthPage = New System.Windows.Forms.TabPage()
        Me.FourthTextBox = New System.Windows.Forms.TextBox()
        Me.FourthValueBox = New TextBox()
        Me.FULLNAMEBOX = New System.Windows.Forms.TextBox()
        Me.HostBox = New System.Windows.Forms.TextBox()
        Me.InputBox01 = New System.Windows.Forms.TextBox()
        Me.InputBox02 = New System.Windows.Forms.TextBox()
        Me.InputBox03 = New System.Windows.Forms.TextBox()
        Me.InputBox04 = New System.Windows.Forms.TextBox()
        Me.InputBox05 = New System.Windows.Forms.TextBox()
        Me.InputBox06 = New System.Windows.Forms.TextBox()
        Me.InputBox07 = New System.Windows.Forms.TextBox()
        Me.InputBox08 = New System.Windows.Forms.TextBox()
        Me.InputBox09 = New System.Windows.Forms.TextBox()
        Me.InputBox10 = New System.Windows.Forms.TextBox()
        Me.InputBox11 = New System.Windows.Forms.TextBox()
        Me.InputBox12 = New System.Windows.Forms.TextBox()
        Me.InputBox13 = New System.Windows.Forms.TextBox()
        Me.InputBox14 = New System.Windows.Forms.TextBox()
        Me.InputBox15 = New System.Windows.Forms.TextBox()
        Me.InputBox16 = New System.Windows.Forms.TextBox()
        Me.InputBox17 = New System.Windows.Forms.TextBox()
        Me.InputBox18 = New System.Windows.Forms.TextBox()
        Me.InputBox19 = New System.Windows.Forms.TextBox()
        Me.InputBox20 = New System.Windows.Forms.TextBox()
        Me.InputBox21 = New System.Windows.Forms.TextBox()
        Me.InputBox22 = New System.Windows.Forms.TextBox()
        Me.InputBox23 = New System.Windows.Forms.TextBox()
        Me.InputBox24 = New System.Windows.Forms.TextBox()
        Me.InputBox25 = New System.Windows.Forms.TextBox()
        Me.InputBox26 = New System.Windows.Forms.TextBox()
        Me.InputBox27 = New System.Windows.Forms.TextBox()
        Me.InputBox28 = New System.Windows.Forms.TextBox()
        Me.InputBox29 = New System.Windows.Forms.TextBox()
        Me.InputBox30 = New System.Windows.Forms.TextBox()
        Me.InputBox31 = New System.Windows.Forms.TextBox()
        Me.InputBox32 = New System.Windows.Forms.TextBox()
        Me.InputBox33 = New System.Windows.Forms.TextBox()
        Me.InputBox34 = New System.Windows.Forms.TextBox()
        Me.InputBox35 = New System.Windows.Forms.TextBox()
        Me.InputBox36 = New System.Windows.Forms.TextBox()
        Me.InputBox37 = New System.Windows.Forms.TextBox()
        Me.KeyBox = New System.Windows.Forms.TextBox()
        Me.Label01 = New System.Windows.Forms.Label()
        Me.Label02 = New System.Windows.Forms.Label()
        Me.Label03 = New System.Windows.Forms.Label()
        Me.Label04 = New System.Windows.Forms.Label()
        Me.Label05 = New System.Windows.Forms.Label()
        Me.Label06 = New System.Windows.Forms.Label()
        Me.Label07 = New System.Windows.Forms.Label()
        Me.Label08 = New System.Windows.Forms.Label()
        Me.Label09 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LabelSlot17 = New System.Windows.Forms.Label()
        Me.LabelSlot18 = New System.Windows.Forms.Label()
        Me.LabelSlot19 = New System.Windows.Forms.Label()
        Me.LabelSlot20 = New System.Windows.Forms.Label()
        Me.LabelSlot21 = New System.Windows.Forms.Label()
        Me.LabelSlot22 = New System.Windows.Forms.Label()
        Me.LastNameBox = New System.Windows.Forms.TextBox()
        Me.LogBox = New System.Windows.Forms.TextBox()
        Me.MainTab = New System.Windows.Forms.TabPage()
        Me.MiddleNameBox = New System.Windows.Forms.TextBox()
        Me.NameBox = New System.Windows.Forms.TextBox()
        Me.NameBox2 = New System.Windows.Forms.TextBox()
        Me.NineteenthLabel = New System.Windows.Forms.Label()
        Me.NinthInputBox = New TextBox()
        Me.NinthTextBox = New System.Windows.Forms.TextBox()
        Me.NinthValueBox = New TextBox()
        Me.NonaryLabel = New Label()
        Me.NotesBox = New System.Windows.Forms.TextBox()
        Me.NotesBox2 = New System.Windows.Forms.TextBox()
        Me.NovendenaryLabel = New Label()
        Me.OctodenaryLabel = New Label()
        Me.OctonaryLabel = New Label()
        Me.PanelLabel10 = New System.Windows.Forms.Label()
        Me.PanelLabel11 = New System.Windows.Forms.Label()
        Me.PanelLabel12 = New System.Windows.Forms.Label()
        Me.PanelLabel13 = New System.Windows.Forms.Label()
        Me.PanelLabel14 = New System.Windows.Forms.Label()
        Me.PanelLabel15 = New System.Windows.Forms.Label()
        Me.PanelLabel16 = New System.Windows.Forms.Label()
        Me.PanelLabel17 = New System.Windows.Forms.Label()
        Me.PanelLabel2 = New System.Windows.Forms.Label()
        Me.PanelLabel3 = New System.Windows.Forms.Label()
        Me.PanelLabel4 = New System.Windows.Forms.Label()
        Me.PanelLabel5 = New System.Windows.Forms.Label()
        Me.PanelLabel6 = New System.Windows.Forms.Label()
        Me.PanelLabel7 = New System.Windows.Forms.Label()
        Me.PanelLabel8 = New System.Windows.Forms.Label()
        Me.PanelLabel9 = New System.Windows.Forms.Label()
        Me.PanelTextBox1 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox10 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox11 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox12 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox13 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox14 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox15 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox16 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox17 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox18 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox19 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox2 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox20 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox3 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox4 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox5 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox6 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox7 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox8 = New System.Windows.Forms.TextBox()
        Me.PanelTextBox9 = New System.Windows.Forms.TextBox()
        Me.PathBox = New System.Windows.Forms.TextBox()
        Me.PhoneBox = New System.Windows.Forms.TextBox()
        Me.PortBox = New System.Windows.Forms.TextBox()
        Me.PORTFOLIOBOX = New System.Windows.Forms.TextBox()
        Me.PrimaryButton2 = New System.Windows.Forms.Button()
        Me.PrimaryLabel = New Label()
        Me.PrimaryTextBox = New TextBox()
        Me.QuaternaryLabel = New Label()
        Me.QuaternaryTextBox = New TextBox()
        Me.QuattuordenaryTextBox = New TextBox()
        Me.QuinaryLabel = New Label()
        Me.QuinaryTextBox = New TextBox()
        Me.QuindenaryTextBox = New TextBox()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RegionBox = New System.Windows.Forms.TextBox()
        Me.SALESMANPERCENTAGEBOX = New System.Windows.Forms.TextBox()
        Me.SearchBox = New System.Windows.Forms.TextBox()
        Me.SecondaryButton2 = New System.Windows.Forms.Button()
        Me.SecondaryLabel = New Label()
        Me.SecondaryTextBox = New TextBox()
        Me.SecondInputBox2 = New TextBox()
        Me.SecondPage = New System.Windows.Forms.TabPage()
        Me.SecondTextBox = New System.Windows.Forms.TextBox()
        Me.SecondValueBox = New TextBox()
        Me.SecretBox = New System.Windows.Forms.TextBox()
        Me.SenaryLabel = New Label()
        Me.SenaryTextBox = New TextBox()
        Me.SeptenaryLabel = New Label()
        Me.SeptendenaryLabel = New Label()
        Me.SeventhInputBox = New TextBox()
        Me.SeventhPage = New System.Windows.Forms.TabPage()
        Me.SeventhTextBox = New System.Windows.Forms.TextBox()
        Me.SeventhValueBox = New TextBox()
        Me.SexdenaryLabel = New Label()
        Me.SixteenthTextBox = New System.Windows.Forms.TextBox()
        Me.SixthInputBox = New TextBox()
        Me.SixthPage = New System.Windows.Forms.TabPage()
        Me.SixthTextBox = New System.Windows.Forms.TextBox()
        Me.SixthValueBox = New TextBox()
        Me.StartDatePicker = New System.Windows.Forms.DateTimePicker()
        Me.Tabs = New System.Windows.Forms.TabControl()
        Me.TenthInputBox = New TextBox()
        Me.TenthTextBox = New System.Windows.Forms.TextBox()
        Me.TenthValueBox = New TextBox()
        Me.TertiaryLabel = New Label()
        Me.TertiaryTextBox = New TextBox()
        Me.TextBox01 = New System.Windows.Forms.TextBox()
        Me.TextBox02 = New System.Windows.Forms.TextBox()
        Me.TextBox03 = New System.Windows.Forms.TextBox()
        Me.TextBox04 = New System.Windows.Forms.TextBox()
        Me.TextBox05 = New System.Windows.Forms.TextBox()
        Me.TextBox06 = New System.Windows.Forms.TextBox()
        Me.TextBox07 = New System.Windows.Forms.TextBox()
        Me.TextBox08 = New System.Windows.Forms.TextBox()
        Me.TextBox09 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextSlot01 = New System.Windows.Forms.TextBox()
        Me.TextSlot02 = New System.Windows.Forms.TextBox()
        Me.TextSlot03 = New System.Windows.Forms.TextBox()
        Me.TextSlot04 = New System.Windows.Forms.TextBox()
        Me.TextSlot05 = New System.Windows.Forms.TextBox()
        Me.TextSlot06 = New System.Windows.Forms.TextBox()
        Me.TextSlot07 = New System.Windows.Forms.TextBox()
        Me.TextSlot08 = New System.Windows.Forms.TextBox()
        Me.TextSlot09 = New System.Windows.Forms.TextBox()
        Me.TextSlot10 = New System.Windows.Forms.TextBox()
        Me.TextSlot11 = New System.Windows.Forms.TextBox()
        Me.TextSlot12 = New System.Windows.Forms.TextBox()
        Me.TextSlot13 = New System.Windows.Forms.TextBox()
        Me.TextSlot14 = New System.Windows.Forms.TextBox()
        Me.TextSlot15 = New System.Windows.Forms.TextBox()
        Me.TextSlot16 = New System.Windows.Forms.TextBox()
        Me.TextSlot17 = New System.Windows.Forms.TextBox()
        Me.ThirdInputBox = New TextBox()
        Me.ThirdPage = New System.Windows.Forms.TabPage()
        Me.ThirdTextBox = New System.Windows.Forms.TextBox()
        Me.ThirdValueBox = New TextBox()
        Me.ThirteenthTextBox = New System.Windows.Forms.TextBox()
        Me.ThirteenthValueBox = New TextBox()
        Me.ThirtiethTextBox = New TextBox()
        Me.ThirtyFirstLabel = New Label()
        Me.TitleBox = New System.Windows.Forms.TextBox()
        Me.TokenBox = New System.Windows.Forms.TextBox()
        Me.TredenaryTextBox = New TextBox()
        Me.TwelfthTextBox = New System.Windows.Forms.TextBox()
        Me.TwelfthValueBox = New TextBox()
        Me.TwentiethLabel = New Label()
        Me.TwentyEighthTextBox = New TextBox()
        Me.TwentyFifthTextBox = New TextBox()
        Me.TwentyFirstTextBox = New TextBox()
        Me.TwentyFourthTextBox = New TextBox()
        Me.TwentyNinthTextBox = New TextBox()
        Me.TwentySecondTextBox = New TextBox()
        Me.TwentySeventhTextBox = New TextBox()
        Me.TwentySixthTextBox = New TextBox()
        Me.TwentyThirdTextBox = New TextBox()
        Me.UndenaryTextBox = New TextBox()
        Me.UpdateTimer = New System.Windows.Forms.Timer()
        Me.UserBox = New System.Windows.Forms.TextBox()
        Me.WebBox = New System.Windows.Forms.TextBox()
        Me.ZipBox = New System.Windows.Forms.TextBox()
        Me.GetSecondTextBox = New System.Windows.Forms.TextBox()
        Me.GetThirdTextBox = New System.Windows.Forms.TextBox()
        Me.GetFourthTextBox = New System.Windows.Forms.TextBox()
        Me.GetFifthTextBox = New System.Windows.Forms.TextBox()
        Me.GetSixthTextBox = New System.Windows.Forms.TextBox()
        Me.GetSeventhTextBox = New System.Windows.Forms.TextBox()
        Me.GetEighthTextBox = New System.Windows.Forms.TextBox()
        Me.GetNinthTextBox = New System.Windows.Forms.TextBox()
        Me.GetTenthTextBox = New System.Windows.Forms.TextBox()
        Me.GetEleventhTextBox = New System.Windows.Forms.TextBox()
        Me.GetTwelfthTextBox = New System.Windows.Forms.TextBox()
        Me.GetThirteenthTextBox = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        Me.AddressBox.Name = "AddressBox"
        Me.AddressBox.Location = New System.Drawing.Point(10, 10)
        Me.AddressBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AddressBox)
        Me.AliasBox.Name = "AliasBox"
        Me.AliasBox.Location = New System.Drawing.Point(10, 38)
        Me.AliasBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AliasBox)
        Me.ApplyButton.Name = "ApplyButton"
        Me.ApplyButton.Text = "ApplyButton"
        Me.ApplyButton.Location = New System.Drawing.Point(10, 66)
        Me.ApplyButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ApplyButton)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        Me.Button2.Location = New System.Drawing.Point(10, 94)
        Me.Button2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button2)
        Me.CityBox.Name = "CityBox"
        Me.CityBox.Location = New System.Drawing.Point(10, 122)
        Me.CityBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityBox)
        Me.CLIENTBOX.Name = "CLIENTBOX"
        Me.CLIENTBOX.Location = New System.Drawing.Point(10, 150)
        Me.CLIENTBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CLIENTBOX)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Location = New System.Drawing.Point(10, 178)
        Me.CodeBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CodeBox)
        Me.CountryBox.Name = "CountryBox"
        Me.CountryBox.Location = New System.Drawing.Point(10, 206)
        Me.CountryBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryBox)
        Me.DenaryLabel.Name = "DenaryLabel"
        Me.DenaryLabel.Location = New System.Drawing.Point(10, 234)
        Me.DenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DenaryLabel)
        Me.DuodenaryTextBox.Name = "DuodenaryTextBox"
        Me.DuodenaryTextBox.Location = New System.Drawing.Point(10, 262)
        Me.DuodenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DuodenaryTextBox)
        Me.Editor01.Name = "Editor01"
        Me.Editor01.Location = New System.Drawing.Point(10, 290)
        Me.Editor01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor01)
        Me.Editor02.Name = "Editor02"
        Me.Editor02.Location = New System.Drawing.Point(10, 318)
        Me.Editor02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor02)
        Me.Editor03.Name = "Editor03"
        Me.Editor03.Location = New System.Drawing.Point(10, 346)
        Me.Editor03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor03)
        Me.Editor04.Name = "Editor04"
        Me.Editor04.Location = New System.Drawing.Point(10, 374)
        Me.Editor04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor04)
        Me.Editor05.Name = "Editor05"
        Me.Editor05.Location = New System.Drawing.Point(10, 402)
        Me.Editor05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor05)
        Me.Editor06.Name = "Editor06"
        Me.Editor06.Location = New System.Drawing.Point(10, 430)
        Me.Editor06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor06)
        Me.Editor07.Name = "Editor07"
        Me.Editor07.Location = New System.Drawing.Point(10, 458)
        Me.Editor07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor07)
        Me.Editor08.Name = "Editor08"
        Me.Editor08.Location = New System.Drawing.Point(10, 486)
        Me.Editor08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor08)
        Me.Editor09.Name = "Editor09"
        Me.Editor09.Location = New System.Drawing.Point(10, 514)
        Me.Editor09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor09)
        Me.Editor10.Name = "Editor10"
        Me.Editor10.Location = New System.Drawing.Point(10, 542)
        Me.Editor10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor10)
        Me.Editor11.Name = "Editor11"
        Me.Editor11.Location = New System.Drawing.Point(10, 570)
        Me.Editor11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor11)
        Me.Editor12.Name = "Editor12"
        Me.Editor12.Location = New System.Drawing.Point(10, 598)
        Me.Editor12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor12)
        Me.Editor13.Name = "Editor13"
        Me.Editor13.Location = New System.Drawing.Point(10, 626)
        Me.Editor13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor13)
        Me.Editor14.Name = "Editor14"
        Me.Editor14.Location = New System.Drawing.Point(10, 654)
        Me.Editor14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor14)
        Me.Editor15.Name = "Editor15"
        Me.Editor15.Location = New System.Drawing.Point(180, 10)
        Me.Editor15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor15)
        Me.Editor17.Name = "Editor17"
        Me.Editor17.Location = New System.Drawing.Point(180, 38)
        Me.Editor17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor17)
        Me.Editor18.Name = "Editor18"
        Me.Editor18.Location = New System.Drawing.Point(180, 66)
        Me.Editor18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor18)
        Me.Editor19.Name = "Editor19"
        Me.Editor19.Location = New System.Drawing.Point(180, 94)
        Me.Editor19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor19)
        Me.Editor20.Name = "Editor20"
        Me.Editor20.Location = New System.Drawing.Point(180, 122)
        Me.Editor20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor20)
        Me.Editor21.Name = "Editor21"
        Me.Editor21.Location = New System.Drawing.Point(180, 150)
        Me.Editor21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor21)
        Me.Editor22.Name = "Editor22"
        Me.Editor22.Location = New System.Drawing.Point(180, 178)
        Me.Editor22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor22)
        Me.Editor23.Name = "Editor23"
        Me.Editor23.Location = New System.Drawing.Point(180, 206)
        Me.Editor23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor23)
        Me.Editor24.Name = "Editor24"
        Me.Editor24.Location = New System.Drawing.Point(180, 234)
        Me.Editor24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor24)
        Me.Editor25.Name = "Editor25"
        Me.Editor25.Location = New System.Drawing.Point(180, 262)
        Me.Editor25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor25)
        Me.Editor26.Name = "Editor26"
        Me.Editor26.Location = New System.Drawing.Point(180, 290)
        Me.Editor26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor26)
        Me.Editor27.Name = "Editor27"
        Me.Editor27.Location = New System.Drawing.Point(180, 318)
        Me.Editor27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor27)
        Me.Editor28.Name = "Editor28"
        Me.Editor28.Location = New System.Drawing.Point(180, 346)
        Me.Editor28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor28)
        Me.Editor29.Name = "Editor29"
        Me.Editor29.Location = New System.Drawing.Point(180, 374)
        Me.Editor29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor29)
        Me.Editor30.Name = "Editor30"
        Me.Editor30.Location = New System.Drawing.Point(180, 402)
        Me.Editor30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor30)
        Me.Editor31.Name = "Editor31"
        Me.Editor31.Location = New System.Drawing.Point(180, 430)
        Me.Editor31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor31)
        Me.Editor32.Name = "Editor32"
        Me.Editor32.Location = New System.Drawing.Point(180, 458)
        Me.Editor32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor32)
        Me.Editor33.Name = "Editor33"
        Me.Editor33.Location = New System.Drawing.Point(180, 486)
        Me.Editor33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor33)
        Me.Editor34.Name = "Editor34"
        Me.Editor34.Location = New System.Drawing.Point(180, 514)
        Me.Editor34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor34)
        Me.Editor35.Name = "Editor35"
        Me.Editor35.Location = New System.Drawing.Point(180, 542)
        Me.Editor35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor35)
        Me.Editor36.Name = "Editor36"
        Me.Editor36.Location = New System.Drawing.Point(180, 570)
        Me.Editor36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor36)
        Me.Editor37.Name = "Editor37"
        Me.Tabs.TabPages.Add(Me.Editor37)
        Me.Editor38.Name = "Editor38"
        Me.Editor38.Location = New System.Drawing.Point(180, 598)
        Me.Editor38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor38)
        Me.Editor39.Name = "Editor39"
        Me.Editor39.Location = New System.Drawing.Point(180, 626)
        Me.Editor39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Editor39)
        Me.EighthInputBox.Name = "EighthInputBox"
        Me.EighthInputBox.Location = New System.Drawing.Point(180, 654)
        Me.EighthInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EighthInputBox)
        Me.EighthTextBox.Name = "EighthTextBox"
        Me.EighthTextBox.Location = New System.Drawing.Point(350, 10)
        Me.EighthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EighthTextBox)
        Me.EighthValueBox.Name = "EighthValueBox"
        Me.EighthValueBox.Location = New System.Drawing.Point(350, 38)
        Me.EighthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EighthValueBox)
        Me.EleventhTextBox.Name = "EleventhTextBox"
        Me.EleventhTextBox.Location = New System.Drawing.Point(350, 66)
        Me.EleventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EleventhTextBox)
        Me.EleventhValueBox.Name = "EleventhValueBox"
        Me.EleventhValueBox.Location = New System.Drawing.Point(350, 94)
        Me.EleventhValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EleventhValueBox)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Location = New System.Drawing.Point(350, 122)
        Me.EmailBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailBox)
        Me.EmailBox2.Name = "EmailBox2"
        Me.EmailBox2.Location = New System.Drawing.Point(350, 150)
        Me.EmailBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailBox2)
        Me.EndDatePicker.Name = "EndDatePicker"
        Me.EndDatePicker.Location = New System.Drawing.Point(350, 178)
        Me.EndDatePicker.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EndDatePicker)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Location = New System.Drawing.Point(350, 206)
        Me.FaxBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FaxBox)
        Me.FifteenthTextBox.Name = "FifteenthTextBox"
        Me.FifteenthTextBox.Location = New System.Drawing.Point(350, 234)
        Me.FifteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifteenthTextBox)
        Me.FifthInputBox2.Name = "FifthInputBox2"
        Me.FifthInputBox2.Location = New System.Drawing.Point(350, 262)
        Me.FifthInputBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifthInputBox2)
        Me.FifthPage.Name = "FifthPage"
        Me.Tabs.TabPages.Add(Me.FifthPage)
        Me.FifthTextBox.Name = "FifthTextBox"
        Me.FifthTextBox.Location = New System.Drawing.Point(350, 290)
        Me.FifthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifthTextBox)
        Me.FifthValueBox.Name = "FifthValueBox"
        Me.FifthValueBox.Location = New System.Drawing.Point(350, 318)
        Me.FifthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FifthValueBox)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Location = New System.Drawing.Point(350, 346)
        Me.FilterBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox)
        Me.FirstInputBox2.Name = "FirstInputBox2"
        Me.FirstInputBox2.Location = New System.Drawing.Point(350, 374)
        Me.FirstInputBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstInputBox2)
        Me.FirstNameBox.Name = "FirstNameBox"
        Me.FirstNameBox.Location = New System.Drawing.Point(350, 402)
        Me.FirstNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstNameBox)
        Me.FirstPage.Name = "FirstPage"
        Me.Tabs.TabPages.Add(Me.FirstPage)
        Me.FirstValueBox.Name = "FirstValueBox"
        Me.FirstValueBox.Location = New System.Drawing.Point(350, 430)
        Me.FirstValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstValueBox)
        Me.FourteenthTextBox.Name = "FourteenthTextBox"
        Me.FourteenthTextBox.Location = New System.Drawing.Point(350, 458)
        Me.FourteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourteenthTextBox)
        Me.FourthInputBox2.Name = "FourthInputBox2"
        Me.FourthInputBox2.Location = New System.Drawing.Point(350, 486)
        Me.FourthInputBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourthInputBox2)
        Me.FourthPage.Name = "FourthPage"
        Me.Tabs.TabPages.Add(Me.FourthPage)
        Me.FourthTextBox.Name = "FourthTextBox"
        Me.FourthTextBox.Location = New System.Drawing.Point(350, 514)
        Me.FourthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourthTextBox)
        Me.FourthValueBox.Name = "FourthValueBox"
        Me.FourthValueBox.Location = New System.Drawing.Point(350, 542)
        Me.FourthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FourthValueBox)
        Me.FULLNAMEBOX.Name = "FULLNAMEBOX"
        Me.FULLNAMEBOX.Location = New System.Drawing.Point(350, 570)
        Me.FULLNAMEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FULLNAMEBOX)
        Me.HostBox.Name = "HostBox"
        Me.HostBox.Location = New System.Drawing.Point(350, 598)
        Me.HostBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HostBox)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Location = New System.Drawing.Point(350, 626)
        Me.InputBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox01)
        Me.InputBox02.Name = "InputBox02"
        Me.InputBox02.Location = New System.Drawing.Point(350, 654)
        Me.InputBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox02)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Location = New System.Drawing.Point(520, 10)
        Me.InputBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox03)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Location = New System.Drawing.Point(520, 38)
        Me.InputBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox04)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Location = New System.Drawing.Point(520, 66)
        Me.InputBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox05)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Location = New System.Drawing.Point(520, 94)
        Me.InputBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox06)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Location = New System.Drawing.Point(520, 122)
        Me.InputBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox07)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Location = New System.Drawing.Point(520, 150)
        Me.InputBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox08)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Location = New System.Drawing.Point(520, 178)
        Me.InputBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox09)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Location = New System.Drawing.Point(520, 206)
        Me.InputBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox10)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Location = New System.Drawing.Point(520, 234)
        Me.InputBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox11)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Location = New System.Drawing.Point(520, 262)
        Me.InputBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox12)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Location = New System.Drawing.Point(520, 290)
        Me.InputBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox13)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Location = New System.Drawing.Point(520, 318)
        Me.InputBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox14)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Location = New System.Drawing.Point(520, 346)
        Me.InputBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox15)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Location = New System.Drawing.Point(520, 374)
        Me.InputBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox16)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Location = New System.Drawing.Point(520, 402)
        Me.InputBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox17)
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Location = New System.Drawing.Point(520, 430)
        Me.InputBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox18)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Location = New System.Drawing.Point(520, 458)
        Me.InputBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox19)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Location = New System.Drawing.Point(520, 486)
        Me.InputBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox20)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Location = New System.Drawing.Point(520, 514)
        Me.InputBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox21)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Location = New System.Drawing.Point(520, 542)
        Me.InputBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox22)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Location = New System.Drawing.Point(520, 570)
        Me.InputBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox23)
        Me.InputBox24.Name = "InputBox24"
        Me.InputBox24.Location = New System.Drawing.Point(520, 598)
        Me.InputBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox24)
        Me.InputBox25.Name = "InputBox25"
        Me.InputBox25.Location = New System.Drawing.Point(520, 626)
        Me.InputBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox25)
        Me.InputBox26.Name = "InputBox26"
        Me.InputBox26.Location = New System.Drawing.Point(520, 654)
        Me.InputBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox26)
        Me.InputBox27.Name = "InputBox27"
        Me.InputBox27.Location = New System.Drawing.Point(690, 10)
        Me.InputBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox27)
        Me.InputBox28.Name = "InputBox28"
        Me.InputBox28.Location = New System.Drawing.Point(690, 38)
        Me.InputBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox28)
        Me.InputBox29.Name = "InputBox29"
        Me.InputBox29.Location = New System.Drawing.Point(690, 66)
        Me.InputBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox29)
        Me.InputBox30.Name = "InputBox30"
        Me.InputBox30.Location = New System.Drawing.Point(690, 94)
        Me.InputBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox30)
        Me.InputBox31.Name = "InputBox31"
        Me.InputBox31.Location = New System.Drawing.Point(690, 122)
        Me.InputBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox31)
        Me.InputBox32.Name = "InputBox32"
        Me.InputBox32.Location = New System.Drawing.Point(690, 150)
        Me.InputBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox32)
        Me.InputBox33.Name = "InputBox33"
        Me.InputBox33.Location = New System.Drawing.Point(690, 178)
        Me.InputBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox33)
        Me.InputBox34.Name = "InputBox34"
        Me.InputBox34.Location = New System.Drawing.Point(690, 206)
        Me.InputBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox34)
        Me.InputBox35.Name = "InputBox35"
        Me.InputBox35.Location = New System.Drawing.Point(690, 234)
        Me.InputBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox35)
        Me.InputBox36.Name = "InputBox36"
        Me.InputBox36.Location = New System.Drawing.Point(690, 262)
        Me.InputBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox36)
        Me.InputBox37.Name = "InputBox37"
        Me.InputBox37.Location = New System.Drawing.Point(690, 290)
        Me.InputBox37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox37)
        Me.KeyBox.Name = "KeyBox"
        Me.KeyBox.Location = New System.Drawing.Point(690, 318)
        Me.KeyBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.KeyBox)
        Me.Label01.Name = "Label01"
        Me.Label01.Location = New System.Drawing.Point(690, 346)
        Me.Label01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label01)
        Me.Label02.Name = "Label02"
        Me.Label02.Location = New System.Drawing.Point(690, 374)
        Me.Label02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label02)
        Me.Label03.Name = "Label03"
        Me.Label03.Location = New System.Drawing.Point(690, 402)
        Me.Label03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label03)
        Me.Label04.Name = "Label04"
        Me.Label04.Location = New System.Drawing.Point(690, 430)
        Me.Label04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label04)
        Me.Label05.Name = "Label05"
        Me.Label05.Location = New System.Drawing.Point(690, 458)
        Me.Label05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label05)
        Me.Label06.Name = "Label06"
        Me.Label06.Location = New System.Drawing.Point(690, 486)
        Me.Label06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label06)
        Me.Label07.Name = "Label07"
        Me.Label07.Location = New System.Drawing.Point(690, 514)
        Me.Label07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label07)
        Me.Label08.Name = "Label08"
        Me.Label08.Location = New System.Drawing.Point(690, 542)
        Me.Label08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label08)
        Me.Label09.Name = "Label09"
        Me.Label09.Location = New System.Drawing.Point(690, 570)
        Me.Label09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label09)
        Me.Label10.Name = "Label10"
        Me.Label10.Location = New System.Drawing.Point(690, 598)
        Me.Label10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label10)
        Me.Label11.Name = "Label11"
        Me.Label11.Location = New System.Drawing.Point(690, 626)
        Me.Label11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label11)
        Me.Label12.Name = "Label12"
        Me.Label12.Location = New System.Drawing.Point(690, 654)
        Me.Label12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label12)
        Me.Label13.Name = "Label13"
        Me.Label13.Location = New System.Drawing.Point(860, 10)
        Me.Label13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label13)
        Me.Label14.Name = "Label14"
        Me.Label14.Location = New System.Drawing.Point(860, 38)
        Me.Label14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label14)
        Me.Label15.Name = "Label15"
        Me.Label15.Location = New System.Drawing.Point(860, 66)
        Me.Label15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label15)
        Me.Label16.Name = "Label16"
        Me.Label16.Location = New System.Drawing.Point(860, 94)
        Me.Label16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label16)
        Me.Label17.Name = "Label17"
        Me.Label17.Location = New System.Drawing.Point(860, 122)
        Me.Label17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label17)
        Me.Label18.Name = "Label18"
        Me.Label18.Location = New System.Drawing.Point(860, 150)
        Me.Label18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label18)
        Me.Label19.Name = "Label19"
        Me.Label19.Location = New System.Drawing.Point(860, 178)
        Me.Label19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label19)
        Me.Label20.Name = "Label20"
        Me.Label20.Location = New System.Drawing.Point(860, 206)
        Me.Label20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label20)
        Me.Label21.Name = "Label21"
        Me.Label21.Location = New System.Drawing.Point(860, 234)
        Me.Label21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label21)
        Me.Label22.Name = "Label22"
        Me.Label22.Location = New System.Drawing.Point(860, 262)
        Me.Label22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label22)
        Me.Label23.Name = "Label23"
        Me.Label23.Location = New System.Drawing.Point(860, 290)
        Me.Label23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Label23)
        Me.LabelSlot17.Name = "LabelSlot17"
        Me.LabelSlot17.Location = New System.Drawing.Point(860, 318)
        Me.LabelSlot17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot17)
        Me.LabelSlot18.Name = "LabelSlot18"
        Me.LabelSlot18.Location = New System.Drawing.Point(860, 346)
        Me.LabelSlot18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot18)
        Me.LabelSlot19.Name = "LabelSlot19"
        Me.LabelSlot19.Location = New System.Drawing.Point(860, 374)
        Me.LabelSlot19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot19)
        Me.LabelSlot20.Name = "LabelSlot20"
        Me.LabelSlot20.Location = New System.Drawing.Point(860, 402)
        Me.LabelSlot20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot20)
        Me.LabelSlot21.Name = "LabelSlot21"
        Me.LabelSlot21.Location = New System.Drawing.Point(860, 430)
        Me.LabelSlot21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot21)
        Me.LabelSlot22.Name = "LabelSlot22"
        Me.LabelSlot22.Location = New System.Drawing.Point(860, 458)
        Me.LabelSlot22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LabelSlot22)
        Me.LastNameBox.Name = "LastNameBox"
        Me.LastNameBox.Location = New System.Drawing.Point(860, 486)
        Me.LastNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LastNameBox)
        Me.LogBox.Name = "LogBox"
        Me.LogBox.Location = New System.Drawing.Point(860, 514)
        Me.LogBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LogBox)
        Me.MainTab.Name = "MainTab"
        Me.Tabs.TabPages.Add(Me.MainTab)
        Me.MiddleNameBox.Name = "MiddleNameBox"
        Me.MiddleNameBox.Location = New System.Drawing.Point(860, 542)
        Me.MiddleNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MiddleNameBox)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Location = New System.Drawing.Point(860, 570)
        Me.NameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameBox)
        Me.NameBox2.Name = "NameBox2"
        Me.NameBox2.Location = New System.Drawing.Point(860, 598)
        Me.NameBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameBox2)
        Me.NineteenthLabel.Name = "NineteenthLabel"
        Me.NineteenthLabel.Location = New System.Drawing.Point(860, 626)
        Me.NineteenthLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NineteenthLabel)
        Me.NinthInputBox.Name = "NinthInputBox"
        Me.NinthInputBox.Location = New System.Drawing.Point(860, 654)
        Me.NinthInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NinthInputBox)
        Me.NinthTextBox.Name = "NinthTextBox"
        Me.NinthTextBox.Location = New System.Drawing.Point(1030, 10)
        Me.NinthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NinthTextBox)
        Me.NinthValueBox.Name = "NinthValueBox"
        Me.NinthValueBox.Location = New System.Drawing.Point(1030, 38)
        Me.NinthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NinthValueBox)
        Me.NonaryLabel.Name = "NonaryLabel"
        Me.NonaryLabel.Location = New System.Drawing.Point(1030, 66)
        Me.NonaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NonaryLabel)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Location = New System.Drawing.Point(1030, 94)
        Me.NotesBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NotesBox)
        Me.NotesBox2.Name = "NotesBox2"
        Me.NotesBox2.Location = New System.Drawing.Point(1030, 122)
        Me.NotesBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NotesBox2)
        Me.NovendenaryLabel.Name = "NovendenaryLabel"
        Me.NovendenaryLabel.Location = New System.Drawing.Point(1030, 150)
        Me.NovendenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NovendenaryLabel)
        Me.OctodenaryLabel.Name = "OctodenaryLabel"
        Me.OctodenaryLabel.Location = New System.Drawing.Point(1030, 178)
        Me.OctodenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OctodenaryLabel)
        Me.OctonaryLabel.Name = "OctonaryLabel"
        Me.OctonaryLabel.Location = New System.Drawing.Point(1030, 206)
        Me.OctonaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.OctonaryLabel)
        Me.PanelLabel10.Name = "PanelLabel10"
        Me.PanelLabel10.Location = New System.Drawing.Point(1030, 234)
        Me.PanelLabel10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel10)
        Me.PanelLabel11.Name = "PanelLabel11"
        Me.PanelLabel11.Location = New System.Drawing.Point(1030, 262)
        Me.PanelLabel11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel11)
        Me.PanelLabel12.Name = "PanelLabel12"
        Me.PanelLabel12.Location = New System.Drawing.Point(1030, 290)
        Me.PanelLabel12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel12)
        Me.PanelLabel13.Name = "PanelLabel13"
        Me.PanelLabel13.Location = New System.Drawing.Point(1030, 318)
        Me.PanelLabel13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel13)
        Me.PanelLabel14.Name = "PanelLabel14"
        Me.PanelLabel14.Location = New System.Drawing.Point(1030, 346)
        Me.PanelLabel14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel14)
        Me.PanelLabel15.Name = "PanelLabel15"
        Me.PanelLabel15.Location = New System.Drawing.Point(1030, 374)
        Me.PanelLabel15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel15)
        Me.PanelLabel16.Name = "PanelLabel16"
        Me.PanelLabel16.Location = New System.Drawing.Point(1030, 402)
        Me.PanelLabel16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel16)
        Me.PanelLabel17.Name = "PanelLabel17"
        Me.PanelLabel17.Location = New System.Drawing.Point(1030, 430)
        Me.PanelLabel17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel17)
        Me.PanelLabel2.Name = "PanelLabel2"
        Me.PanelLabel2.Location = New System.Drawing.Point(1030, 458)
        Me.PanelLabel2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel2)
        Me.PanelLabel3.Name = "PanelLabel3"
        Me.PanelLabel3.Location = New System.Drawing.Point(1030, 486)
        Me.PanelLabel3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel3)
        Me.PanelLabel4.Name = "PanelLabel4"
        Me.PanelLabel4.Location = New System.Drawing.Point(1030, 514)
        Me.PanelLabel4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel4)
        Me.PanelLabel5.Name = "PanelLabel5"
        Me.PanelLabel5.Location = New System.Drawing.Point(1030, 542)
        Me.PanelLabel5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel5)
        Me.PanelLabel6.Name = "PanelLabel6"
        Me.PanelLabel6.Location = New System.Drawing.Point(1030, 570)
        Me.PanelLabel6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel6)
        Me.PanelLabel7.Name = "PanelLabel7"
        Me.PanelLabel7.Location = New System.Drawing.Point(1030, 598)
        Me.PanelLabel7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel7)
        Me.PanelLabel8.Name = "PanelLabel8"
        Me.PanelLabel8.Location = New System.Drawing.Point(1030, 626)
        Me.PanelLabel8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel8)
        Me.PanelLabel9.Name = "PanelLabel9"
        Me.PanelLabel9.Location = New System.Drawing.Point(1030, 654)
        Me.PanelLabel9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelLabel9)
        Me.PanelTextBox1.Name = "PanelTextBox1"
        Me.PanelTextBox1.Location = New System.Drawing.Point(1200, 10)
        Me.PanelTextBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox1)
        Me.PanelTextBox10.Name = "PanelTextBox10"
        Me.PanelTextBox10.Location = New System.Drawing.Point(1200, 38)
        Me.PanelTextBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox10)
        Me.PanelTextBox11.Name = "PanelTextBox11"
        Me.PanelTextBox11.Location = New System.Drawing.Point(1200, 66)
        Me.PanelTextBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox11)
        Me.PanelTextBox12.Name = "PanelTextBox12"
        Me.PanelTextBox12.Location = New System.Drawing.Point(1200, 94)
        Me.PanelTextBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox12)
        Me.PanelTextBox13.Name = "PanelTextBox13"
        Me.PanelTextBox13.Location = New System.Drawing.Point(1200, 122)
        Me.PanelTextBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox13)
        Me.PanelTextBox14.Name = "PanelTextBox14"
        Me.PanelTextBox14.Location = New System.Drawing.Point(1200, 150)
        Me.PanelTextBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox14)
        Me.PanelTextBox15.Name = "PanelTextBox15"
        Me.PanelTextBox15.Location = New System.Drawing.Point(1200, 178)
        Me.PanelTextBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox15)
        Me.PanelTextBox16.Name = "PanelTextBox16"
        Me.PanelTextBox16.Location = New System.Drawing.Point(1200, 206)
        Me.PanelTextBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox16)
        Me.PanelTextBox17.Name = "PanelTextBox17"
        Me.PanelTextBox17.Location = New System.Drawing.Point(1200, 234)
        Me.PanelTextBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox17)
        Me.PanelTextBox18.Name = "PanelTextBox18"
        Me.PanelTextBox18.Location = New System.Drawing.Point(1200, 262)
        Me.PanelTextBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox18)
        Me.PanelTextBox19.Name = "PanelTextBox19"
        Me.PanelTextBox19.Location = New System.Drawing.Point(1200, 290)
        Me.PanelTextBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox19)
        Me.PanelTextBox2.Name = "PanelTextBox2"
        Me.PanelTextBox2.Location = New System.Drawing.Point(1200, 318)
        Me.PanelTextBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox2)
        Me.PanelTextBox20.Name = "PanelTextBox20"
        Me.PanelTextBox20.Location = New System.Drawing.Point(1200, 346)
        Me.PanelTextBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox20)
        Me.PanelTextBox3.Name = "PanelTextBox3"
        Me.PanelTextBox3.Location = New System.Drawing.Point(1200, 374)
        Me.PanelTextBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox3)
        Me.PanelTextBox4.Name = "PanelTextBox4"
        Me.PanelTextBox4.Location = New System.Drawing.Point(1200, 402)
        Me.PanelTextBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox4)
        Me.PanelTextBox5.Name = "PanelTextBox5"
        Me.PanelTextBox5.Location = New System.Drawing.Point(1200, 430)
        Me.PanelTextBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox5)
        Me.PanelTextBox6.Name = "PanelTextBox6"
        Me.PanelTextBox6.Location = New System.Drawing.Point(1200, 458)
        Me.PanelTextBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox6)
        Me.PanelTextBox7.Name = "PanelTextBox7"
        Me.PanelTextBox7.Location = New System.Drawing.Point(1200, 486)
        Me.PanelTextBox7.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox7)
        Me.PanelTextBox8.Name = "PanelTextBox8"
        Me.PanelTextBox8.Location = New System.Drawing.Point(1200, 514)
        Me.PanelTextBox8.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox8)
        Me.PanelTextBox9.Name = "PanelTextBox9"
        Me.PanelTextBox9.Location = New System.Drawing.Point(1200, 542)
        Me.PanelTextBox9.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PanelTextBox9)
        Me.PathBox.Name = "PathBox"
        Me.PathBox.Location = New System.Drawing.Point(1200, 570)
        Me.PathBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PathBox)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Location = New System.Drawing.Point(1200, 598)
        Me.PhoneBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox)
        Me.PortBox.Name = "PortBox"
        Me.PortBox.Location = New System.Drawing.Point(1200, 626)
        Me.PortBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PortBox)
        Me.PORTFOLIOBOX.Name = "PORTFOLIOBOX"
        Me.PORTFOLIOBOX.Location = New System.Drawing.Point(1200, 654)
        Me.PORTFOLIOBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PORTFOLIOBOX)
        Me.PrimaryButton2.Name = "PrimaryButton2"
        Me.PrimaryButton2.Text = "PrimaryButton2"
        Me.PrimaryButton2.Location = New System.Drawing.Point(1370, 10)
        Me.PrimaryButton2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PrimaryButton2)
        Me.PrimaryLabel.Name = "PrimaryLabel"
        Me.PrimaryLabel.Location = New System.Drawing.Point(1370, 38)
        Me.PrimaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PrimaryLabel)
        Me.PrimaryTextBox.Name = "PrimaryTextBox"
        Me.PrimaryTextBox.Location = New System.Drawing.Point(1370, 66)
        Me.PrimaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PrimaryTextBox)
        Me.QuaternaryLabel.Name = "QuaternaryLabel"
        Me.QuaternaryLabel.Location = New System.Drawing.Point(1370, 94)
        Me.QuaternaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuaternaryLabel)
        Me.QuaternaryTextBox.Name = "QuaternaryTextBox"
        Me.QuaternaryTextBox.Location = New System.Drawing.Point(1370, 122)
        Me.QuaternaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuaternaryTextBox)
        Me.QuattuordenaryTextBox.Name = "QuattuordenaryTextBox"
        Me.QuattuordenaryTextBox.Location = New System.Drawing.Point(1370, 150)
        Me.QuattuordenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuattuordenaryTextBox)
        Me.QuinaryLabel.Name = "QuinaryLabel"
        Me.QuinaryLabel.Location = New System.Drawing.Point(1370, 178)
        Me.QuinaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuinaryLabel)
        Me.QuinaryTextBox.Name = "QuinaryTextBox"
        Me.QuinaryTextBox.Location = New System.Drawing.Point(1370, 206)
        Me.QuinaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuinaryTextBox)
        Me.QuindenaryTextBox.Name = "QuindenaryTextBox"
        Me.QuindenaryTextBox.Location = New System.Drawing.Point(1370, 234)
        Me.QuindenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuindenaryTextBox)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.Location = New System.Drawing.Point(1370, 262)
        Me.RadioButton1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RadioButton1)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.Location = New System.Drawing.Point(1370, 290)
        Me.RadioButton2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RadioButton2)
        Me.RegionBox.Name = "RegionBox"
        Me.RegionBox.Location = New System.Drawing.Point(1370, 318)
        Me.RegionBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionBox)
        Me.SALESMANPERCENTAGEBOX.Name = "SALESMANPERCENTAGEBOX"
        Me.SALESMANPERCENTAGEBOX.Location = New System.Drawing.Point(1370, 346)
        Me.SALESMANPERCENTAGEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SALESMANPERCENTAGEBOX)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Location = New System.Drawing.Point(1370, 374)
        Me.SearchBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchBox)
        Me.SecondaryButton2.Name = "SecondaryButton2"
        Me.SecondaryButton2.Text = "SecondaryButton2"
        Me.SecondaryButton2.Location = New System.Drawing.Point(1370, 402)
        Me.SecondaryButton2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondaryButton2)
        Me.SecondaryLabel.Name = "SecondaryLabel"
        Me.SecondaryLabel.Location = New System.Drawing.Point(1370, 430)
        Me.SecondaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondaryLabel)
        Me.SecondaryTextBox.Name = "SecondaryTextBox"
        Me.SecondaryTextBox.Location = New System.Drawing.Point(1370, 458)
        Me.SecondaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondaryTextBox)
        Me.SecondInputBox2.Name = "SecondInputBox2"
        Me.SecondInputBox2.Location = New System.Drawing.Point(1370, 486)
        Me.SecondInputBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondInputBox2)
        Me.SecondPage.Name = "SecondPage"
        Me.Tabs.TabPages.Add(Me.SecondPage)
        Me.SecondTextBox.Name = "SecondTextBox"
        Me.SecondTextBox.Location = New System.Drawing.Point(1370, 514)
        Me.SecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondTextBox)
        Me.SecondValueBox.Name = "SecondValueBox"
        Me.SecondValueBox.Location = New System.Drawing.Point(1370, 542)
        Me.SecondValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecondValueBox)
        Me.SecretBox.Name = "SecretBox"
        Me.SecretBox.Location = New System.Drawing.Point(1370, 570)
        Me.SecretBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecretBox)
        Me.SenaryLabel.Name = "SenaryLabel"
        Me.SenaryLabel.Location = New System.Drawing.Point(1370, 598)
        Me.SenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SenaryLabel)
        Me.SenaryTextBox.Name = "SenaryTextBox"
        Me.SenaryTextBox.Location = New System.Drawing.Point(1370, 626)
        Me.SenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SenaryTextBox)
        Me.SeptenaryLabel.Name = "SeptenaryLabel"
        Me.SeptenaryLabel.Location = New System.Drawing.Point(1370, 654)
        Me.SeptenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeptenaryLabel)
        Me.SeptendenaryLabel.Name = "SeptendenaryLabel"
        Me.SeptendenaryLabel.Location = New System.Drawing.Point(1540, 10)
        Me.SeptendenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeptendenaryLabel)
        Me.SeventhInputBox.Name = "SeventhInputBox"
        Me.SeventhInputBox.Location = New System.Drawing.Point(1540, 38)
        Me.SeventhInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeventhInputBox)
        Me.SeventhPage.Name = "SeventhPage"
        Me.Tabs.TabPages.Add(Me.SeventhPage)
        Me.SeventhTextBox.Name = "SeventhTextBox"
        Me.SeventhTextBox.Location = New System.Drawing.Point(1540, 66)
        Me.SeventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeventhTextBox)
        Me.SeventhValueBox.Name = "SeventhValueBox"
        Me.SeventhValueBox.Location = New System.Drawing.Point(1540, 94)
        Me.SeventhValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SeventhValueBox)
        Me.SexdenaryLabel.Name = "SexdenaryLabel"
        Me.SexdenaryLabel.Location = New System.Drawing.Point(1540, 122)
        Me.SexdenaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SexdenaryLabel)
        Me.SixteenthTextBox.Name = "SixteenthTextBox"
        Me.SixteenthTextBox.Location = New System.Drawing.Point(1540, 150)
        Me.SixteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixteenthTextBox)
        Me.SixthInputBox.Name = "SixthInputBox"
        Me.SixthInputBox.Location = New System.Drawing.Point(1540, 178)
        Me.SixthInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixthInputBox)
        Me.SixthPage.Name = "SixthPage"
        Me.Tabs.TabPages.Add(Me.SixthPage)
        Me.SixthTextBox.Name = "SixthTextBox"
        Me.SixthTextBox.Location = New System.Drawing.Point(1540, 206)
        Me.SixthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixthTextBox)
        Me.SixthValueBox.Name = "SixthValueBox"
        Me.SixthValueBox.Location = New System.Drawing.Point(1540, 234)
        Me.SixthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SixthValueBox)
        Me.StartDatePicker.Name = "StartDatePicker"
        Me.StartDatePicker.Location = New System.Drawing.Point(1540, 262)
        Me.StartDatePicker.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StartDatePicker)
        Me.Tabs.Name = "Tabs"
        Me.Tabs.Location = New System.Drawing.Point(1540, 290)
        Me.Tabs.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Tabs)
        Me.TenthInputBox.Name = "TenthInputBox"
        Me.TenthInputBox.Location = New System.Drawing.Point(1540, 318)
        Me.TenthInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TenthInputBox)
        Me.TenthTextBox.Name = "TenthTextBox"
        Me.TenthTextBox.Location = New System.Drawing.Point(1540, 346)
        Me.TenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TenthTextBox)
        Me.TenthValueBox.Name = "TenthValueBox"
        Me.TenthValueBox.Location = New System.Drawing.Point(1540, 374)
        Me.TenthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TenthValueBox)
        Me.TertiaryLabel.Name = "TertiaryLabel"
        Me.TertiaryLabel.Location = New System.Drawing.Point(1540, 402)
        Me.TertiaryLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TertiaryLabel)
        Me.TertiaryTextBox.Name = "TertiaryTextBox"
        Me.TertiaryTextBox.Location = New System.Drawing.Point(1540, 430)
        Me.TertiaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TertiaryTextBox)
        Me.TextBox01.Name = "TextBox01"
        Me.TextBox01.Location = New System.Drawing.Point(1540, 458)
        Me.TextBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox01)
        Me.TextBox02.Name = "TextBox02"
        Me.TextBox02.Location = New System.Drawing.Point(1540, 486)
        Me.TextBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox02)
        Me.TextBox03.Name = "TextBox03"
        Me.TextBox03.Location = New System.Drawing.Point(1540, 514)
        Me.TextBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox03)
        Me.TextBox04.Name = "TextBox04"
        Me.TextBox04.Location = New System.Drawing.Point(1540, 542)
        Me.TextBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox04)
        Me.TextBox05.Name = "TextBox05"
        Me.TextBox05.Location = New System.Drawing.Point(1540, 570)
        Me.TextBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox05)
        Me.TextBox06.Name = "TextBox06"
        Me.TextBox06.Location = New System.Drawing.Point(1540, 598)
        Me.TextBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox06)
        Me.TextBox07.Name = "TextBox07"
        Me.TextBox07.Location = New System.Drawing.Point(1540, 626)
        Me.TextBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox07)
        Me.TextBox08.Name = "TextBox08"
        Me.TextBox08.Location = New System.Drawing.Point(1540, 654)
        Me.TextBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox08)
        Me.TextBox09.Name = "TextBox09"
        Me.TextBox09.Location = New System.Drawing.Point(1710, 10)
        Me.TextBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox09)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Location = New System.Drawing.Point(1710, 38)
        Me.TextBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox10)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Location = New System.Drawing.Point(1710, 66)
        Me.TextBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox11)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Location = New System.Drawing.Point(1710, 94)
        Me.TextBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox12)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Location = New System.Drawing.Point(1710, 122)
        Me.TextBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox13)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Location = New System.Drawing.Point(1710, 150)
        Me.TextBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox14)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Location = New System.Drawing.Point(1710, 178)
        Me.TextBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextBox15)
        Me.TextSlot01.Name = "TextSlot01"
        Me.TextSlot01.Location = New System.Drawing.Point(1710, 206)
        Me.TextSlot01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot01)
        Me.TextSlot02.Name = "TextSlot02"
        Me.TextSlot02.Location = New System.Drawing.Point(1710, 234)
        Me.TextSlot02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot02)
        Me.TextSlot03.Name = "TextSlot03"
        Me.TextSlot03.Location = New System.Drawing.Point(1710, 262)
        Me.TextSlot03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot03)
        Me.TextSlot04.Name = "TextSlot04"
        Me.TextSlot04.Location = New System.Drawing.Point(1710, 290)
        Me.TextSlot04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot04)
        Me.TextSlot05.Name = "TextSlot05"
        Me.TextSlot05.Location = New System.Drawing.Point(1710, 318)
        Me.TextSlot05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot05)
        Me.TextSlot06.Name = "TextSlot06"
        Me.TextSlot06.Location = New System.Drawing.Point(1710, 346)
        Me.TextSlot06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot06)
        Me.TextSlot07.Name = "TextSlot07"
        Me.TextSlot07.Location = New System.Drawing.Point(1710, 374)
        Me.TextSlot07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot07)
        Me.TextSlot08.Name = "TextSlot08"
        Me.TextSlot08.Location = New System.Drawing.Point(1710, 402)
        Me.TextSlot08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot08)
        Me.TextSlot09.Name = "TextSlot09"
        Me.TextSlot09.Location = New System.Drawing.Point(1710, 430)
        Me.TextSlot09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot09)
        Me.TextSlot10.Name = "TextSlot10"
        Me.TextSlot10.Location = New System.Drawing.Point(1710, 458)
        Me.TextSlot10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot10)
        Me.TextSlot11.Name = "TextSlot11"
        Me.TextSlot11.Location = New System.Drawing.Point(1710, 486)
        Me.TextSlot11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot11)
        Me.TextSlot12.Name = "TextSlot12"
        Me.TextSlot12.Location = New System.Drawing.Point(1710, 514)
        Me.TextSlot12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot12)
        Me.TextSlot13.Name = "TextSlot13"
        Me.TextSlot13.Location = New System.Drawing.Point(1710, 542)
        Me.TextSlot13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot13)
        Me.TextSlot14.Name = "TextSlot14"
        Me.TextSlot14.Location = New System.Drawing.Point(1710, 570)
        Me.TextSlot14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot14)
        Me.TextSlot15.Name = "TextSlot15"
        Me.TextSlot15.Location = New System.Drawing.Point(1710, 598)
        Me.TextSlot15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot15)
        Me.TextSlot16.Name = "TextSlot16"
        Me.TextSlot16.Location = New System.Drawing.Point(1710, 626)
        Me.TextSlot16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot16)
        Me.TextSlot17.Name = "TextSlot17"
        Me.TextSlot17.Location = New System.Drawing.Point(1710, 654)
        Me.TextSlot17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TextSlot17)
        Me.ThirdInputBox.Name = "ThirdInputBox"
        Me.ThirdInputBox.Location = New System.Drawing.Point(1880, 10)
        Me.ThirdInputBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirdInputBox)
        Me.ThirdPage.Name = "ThirdPage"
        Me.Tabs.TabPages.Add(Me.ThirdPage)
        Me.ThirdTextBox.Name = "ThirdTextBox"
        Me.ThirdTextBox.Location = New System.Drawing.Point(1880, 38)
        Me.ThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirdTextBox)
        Me.ThirdValueBox.Name = "ThirdValueBox"
        Me.ThirdValueBox.Location = New System.Drawing.Point(1880, 66)
        Me.ThirdValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirdValueBox)
        Me.ThirteenthTextBox.Name = "ThirteenthTextBox"
        Me.ThirteenthTextBox.Location = New System.Drawing.Point(1880, 94)
        Me.ThirteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirteenthTextBox)
        Me.ThirteenthValueBox.Name = "ThirteenthValueBox"
        Me.ThirteenthValueBox.Location = New System.Drawing.Point(1880, 122)
        Me.ThirteenthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirteenthValueBox)
        Me.ThirtiethTextBox.Name = "ThirtiethTextBox"
        Me.ThirtiethTextBox.Location = New System.Drawing.Point(1880, 150)
        Me.ThirtiethTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirtiethTextBox)
        Me.ThirtyFirstLabel.Name = "ThirtyFirstLabel"
        Me.ThirtyFirstLabel.Location = New System.Drawing.Point(1880, 178)
        Me.ThirtyFirstLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ThirtyFirstLabel)
        Me.TitleBox.Name = "TitleBox"
        Me.TitleBox.Location = New System.Drawing.Point(1880, 206)
        Me.TitleBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleBox)
        Me.TokenBox.Name = "TokenBox"
        Me.TokenBox.Location = New System.Drawing.Point(1880, 234)
        Me.TokenBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TokenBox)
        Me.TredenaryTextBox.Name = "TredenaryTextBox"
        Me.TredenaryTextBox.Location = New System.Drawing.Point(1880, 262)
        Me.TredenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TredenaryTextBox)
        Me.TwelfthTextBox.Name = "TwelfthTextBox"
        Me.TwelfthTextBox.Location = New System.Drawing.Point(1880, 290)
        Me.TwelfthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwelfthTextBox)
        Me.TwelfthValueBox.Name = "TwelfthValueBox"
        Me.TwelfthValueBox.Location = New System.Drawing.Point(1880, 318)
        Me.TwelfthValueBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwelfthValueBox)
        Me.TwentiethLabel.Name = "TwentiethLabel"
        Me.TwentiethLabel.Location = New System.Drawing.Point(1880, 346)
        Me.TwentiethLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentiethLabel)
        Me.TwentyEighthTextBox.Name = "TwentyEighthTextBox"
        Me.TwentyEighthTextBox.Location = New System.Drawing.Point(1880, 374)
        Me.TwentyEighthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyEighthTextBox)
        Me.TwentyFifthTextBox.Name = "TwentyFifthTextBox"
        Me.TwentyFifthTextBox.Location = New System.Drawing.Point(1880, 402)
        Me.TwentyFifthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyFifthTextBox)
        Me.TwentyFirstTextBox.Name = "TwentyFirstTextBox"
        Me.TwentyFirstTextBox.Location = New System.Drawing.Point(1880, 430)
        Me.TwentyFirstTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyFirstTextBox)
        Me.TwentyFourthTextBox.Name = "TwentyFourthTextBox"
        Me.TwentyFourthTextBox.Location = New System.Drawing.Point(1880, 458)
        Me.TwentyFourthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyFourthTextBox)
        Me.TwentyNinthTextBox.Name = "TwentyNinthTextBox"
        Me.TwentyNinthTextBox.Location = New System.Drawing.Point(1880, 486)
        Me.TwentyNinthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyNinthTextBox)
        Me.TwentySecondTextBox.Name = "TwentySecondTextBox"
        Me.TwentySecondTextBox.Location = New System.Drawing.Point(1880, 514)
        Me.TwentySecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySecondTextBox)
        Me.TwentySeventhTextBox.Name = "TwentySeventhTextBox"
        Me.TwentySeventhTextBox.Location = New System.Drawing.Point(1880, 542)
        Me.TwentySeventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySeventhTextBox)
        Me.TwentySixthTextBox.Name = "TwentySixthTextBox"
        Me.TwentySixthTextBox.Location = New System.Drawing.Point(1880, 570)
        Me.TwentySixthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentySixthTextBox)
        Me.TwentyThirdTextBox.Name = "TwentyThirdTextBox"
        Me.TwentyThirdTextBox.Location = New System.Drawing.Point(1880, 598)
        Me.TwentyThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TwentyThirdTextBox)
        Me.UndenaryTextBox.Name = "UndenaryTextBox"
        Me.UndenaryTextBox.Location = New System.Drawing.Point(1880, 626)
        Me.UndenaryTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UndenaryTextBox)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Location = New System.Drawing.Point(1880, 654)
        Me.UserBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UserBox)
        Me.WebBox.Name = "WebBox"
        Me.WebBox.Location = New System.Drawing.Point(2050, 10)
        Me.WebBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.WebBox)
        Me.ZipBox.Name = "ZipBox"
        Me.ZipBox.Location = New System.Drawing.Point(2050, 38)
        Me.ZipBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZipBox)
        Me.GetSecondTextBox.Name = "GetSecondTextBox"
        Me.GetSecondTextBox.Location = New System.Drawing.Point(2050, 66)
        Me.GetSecondTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetSecondTextBox)
        Me.GetThirdTextBox.Name = "GetThirdTextBox"
        Me.GetThirdTextBox.Location = New System.Drawing.Point(2050, 94)
        Me.GetThirdTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetThirdTextBox)
        Me.GetFourthTextBox.Name = "GetFourthTextBox"
        Me.GetFourthTextBox.Location = New System.Drawing.Point(2050, 122)
        Me.GetFourthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetFourthTextBox)
        Me.GetFifthTextBox.Name = "GetFifthTextBox"
        Me.GetFifthTextBox.Location = New System.Drawing.Point(2050, 150)
        Me.GetFifthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetFifthTextBox)
        Me.GetSixthTextBox.Name = "GetSixthTextBox"
        Me.GetSixthTextBox.Location = New System.Drawing.Point(2050, 178)
        Me.GetSixthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetSixthTextBox)
        Me.GetSeventhTextBox.Name = "GetSeventhTextBox"
        Me.GetSeventhTextBox.Location = New System.Drawing.Point(2050, 206)
        Me.GetSeventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetSeventhTextBox)
        Me.GetEighthTextBox.Name = "GetEighthTextBox"
        Me.GetEighthTextBox.Location = New System.Drawing.Point(2050, 234)
        Me.GetEighthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetEighthTextBox)
        Me.GetNinthTextBox.Name = "GetNinthTextBox"
        Me.GetNinthTextBox.Location = New System.Drawing.Point(2050, 262)
        Me.GetNinthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetNinthTextBox)
        Me.GetTenthTextBox.Name = "GetTenthTextBox"
        Me.GetTenthTextBox.Location = New System.Drawing.Point(2050, 290)
        Me.GetTenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetTenthTextBox)
        Me.GetEleventhTextBox.Name = "GetEleventhTextBox"
        Me.GetEleventhTextBox.Location = New System.Drawing.Point(2050, 318)
        Me.GetEleventhTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetEleventhTextBox)
        Me.GetTwelfthTextBox.Name = "GetTwelfthTextBox"
        Me.GetTwelfthTextBox.Location = New System.Drawing.Point(2050, 346)
        Me.GetTwelfthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetTwelfthTextBox)
        Me.GetThirteenthTextBox.Name = "GetThirteenthTextBox"
        Me.GetThirteenthTextBox.Location = New System.Drawing.Point(2050, 374)
        Me.GetThirteenthTextBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GetThirteenthTextBox)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "MainForm4"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
