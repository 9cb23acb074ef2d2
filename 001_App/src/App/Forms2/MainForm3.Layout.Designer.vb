Namespace App.Forms2
Partial Public NotInheritable Class MainForm3
    Friend WithEvents AmountBox01 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox02 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox03 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox04 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox05 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox06 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox07 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox08 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox09 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox10 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox11 As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox12 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox01 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox02 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox03 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox04 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox05 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox06 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox07 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox08 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox09 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox10 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox11 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox12 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox13 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox14 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox15 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox16 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox17 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox18 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox19 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox20 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox21 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox22 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox23 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox24 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox25 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox26 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox27 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox28 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox29 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox30 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox31 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox32 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox33 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox34 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox35 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox36 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox37 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox38 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox39 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox40 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox41 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox42 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox43 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox44 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox45 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox46 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox47 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox48 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox49 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox50 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox51 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox52 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox53 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox54 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox55 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox56 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox57 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox58 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox59 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox60 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox61 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox62 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox63 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox64 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox65 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox66 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox67 As System.Windows.Forms.TextBox
    Friend WithEvents BoundBox68 As System.Windows.Forms.TextBox
    Friend WithEvents CombinedBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CombinedBox3 As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox As System.Windows.Forms.TextBox
    Friend WithEvents ContactBox2 As System.Windows.Forms.TextBox
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents DateBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DateBox2 As System.Windows.Forms.TextBox
    Friend WithEvents DateBox3 As System.Windows.Forms.TextBox
    Friend WithEvents DateBox4 As System.Windows.Forms.TextBox
    Friend WithEvents DateBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DateBox6 As System.Windows.Forms.TextBox
    Friend WithEvents EndDate As System.Windows.Forms.TextBox
    Friend WithEvents EntryDateBox As System.Windows.Forms.TextBox
    Friend WithEvents ExpiryDate As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox4 As System.Windows.Forms.TextBox
    Friend WithEvents FieldBox5 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox1 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox4 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox5 As System.Windows.Forms.TextBox
    Friend WithEvents FilterBox6 As System.Windows.Forms.TextBox
    Friend WithEvents FirstPartBox2 As System.Windows.Forms.TextBox
    Friend WithEvents FirstPartBox3 As System.Windows.Forms.TextBox
    Friend WithEvents FormattedDateBox As System.Windows.Forms.TextBox
    Friend WithEvents GatewayBox As System.Windows.Forms.TextBox
    Friend WithEvents LastPartBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LastPartBox3 As System.Windows.Forms.TextBox
    Friend WithEvents MiddlePartBox As System.Windows.Forms.TextBox
    Friend WithEvents MiddlePartBox2 As System.Windows.Forms.TextBox
    Friend WithEvents MiddlePartBox3 As System.Windows.Forms.TextBox
    Friend WithEvents NumberBox1 As System.Windows.Forms.TextBox
    Friend WithEvents NumberBox2 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox1 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox3 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox4 As System.Windows.Forms.TextBox
    Friend WithEvents PhoneBox5 As System.Windows.Forms.TextBox
    Friend WithEvents StatusMessageLabel As System.Windows.Forms.Label
    Friend WithEvents StartDate As System.Windows.Forms.TextBox
    Friend WithEvents RefreshTimer2 As System.Windows.Forms.Timer

    Private Sub InitializeComponent()
        Me.Address = New TextBox()
        Me.ADDRESSBOX = New System.Windows.Forms.TextBox()
        Me.AmountBox01 = New System.Windows.Forms.TextBox()
        Me.AmountBox02 = New System.Windows.Forms.TextBox()
        Me.AmountBox03 = New System.Windows.Forms.TextBox()
        Me.AmountBox04 = New System.Windows.Forms.TextBox()
        Me.AmountBox05 = New System.Windows.Forms.TextBox()
        Me.AmountBox06 = New System.Windows.Forms.TextBox()
        Me.AmountBox07 = New System.Windows.Forms.TextBox()
        Me.AmountBox08 = New System.Windows.Forms.TextBox()
        Me.AmountBox09 = New System.Windows.Forms.TextBox()
        Me.AmountBox10 = New System.Windows.Forms.TextBox()
        Me.AmountBox11 = New System.Windows.Forms.TextBox()
        Me.AmountBox12 = New System.Windows.Forms.TextBox()
        Me.AutoSaveTimer = New Timer()
        Me.BodyBox = New TextBox()
        Me.BoundBox01 = New System.Windows.Forms.TextBox()
        Me.BoundBox02 = New System.Windows.Forms.TextBox()
        Me.BoundBox03 = New System.Windows.Forms.TextBox()
        Me.BoundBox04 = New System.Windows.Forms.TextBox()
        Me.BoundBox05 = New System.Windows.Forms.TextBox()
        Me.BoundBox06 = New System.Windows.Forms.TextBox()
        Me.BoundBox07 = New System.Windows.Forms.TextBox()
        Me.BoundBox08 = New System.Windows.Forms.TextBox()
        Me.BoundBox09 = New System.Windows.Forms.TextBox()
        Me.BoundBox10 = New System.Windows.Forms.TextBox()
        Me.BoundBox11 = New System.Windows.Forms.TextBox()
        Me.BoundBox12 = New System.Windows.Forms.TextBox()
        Me.BoundBox13 = New System.Windows.Forms.TextBox()
        Me.BoundBox14 = New System.Windows.Forms.TextBox()
        Me.BoundBox15 = New System.Windows.Forms.TextBox()
        Me.BoundBox16 = New System.Windows.Forms.TextBox()
        Me.BoundBox17 = New System.Windows.Forms.TextBox()
        Me.BoundBox18 = New System.Windows.Forms.TextBox()
        Me.BoundBox19 = New System.Windows.Forms.TextBox()
        Me.BoundBox20 = New System.Windows.Forms.TextBox()
        Me.BoundBox21 = New System.Windows.Forms.TextBox()
        Me.BoundBox22 = New System.Windows.Forms.TextBox()
        Me.BoundBox23 = New System.Windows.Forms.TextBox()
        Me.BoundBox24 = New System.Windows.Forms.TextBox()
        Me.BoundBox25 = New System.Windows.Forms.TextBox()
        Me.BoundBox26 = New System.Windows.Forms.TextBox()
        Me.BoundBox27 = New System.Windows.Forms.TextBox()
        Me.BoundBox28 = New System.Windows.Forms.TextBox()
        Me.BoundBox29 = New System.Windows.Forms.TextBox()
        Me.BoundBox30 = New System.Windows.Forms.TextBox()
        Me.BoundBox31 = New System.Windows.Forms.TextBox()
        Me.BoundBox32 = New System.Windows.Forms.TextBox()
        Me.BoundBox33 = New System.Windows.Forms.TextBox()
        Me.BoundBox34 = New System.Windows.Forms.TextBox()
        Me.BoundBox35 = New System.Windows.Forms.TextBox()
        Me.BoundBox36 = New System.Windows.Forms.TextBox()
        Me.BoundBox37 = New System.Windows.Forms.TextBox()
        Me.BoundBox38 = New System.Windows.Forms.TextBox()
        Me.BoundBox39 = New System.Windows.Forms.TextBox()
        Me.BoundBox40 = New System.Windows.Forms.TextBox()
        Me.BoundBox41 = New System.Windows.Forms.TextBox()
        Me.BoundBox42 = New System.Windows.Forms.TextBox()
        Me.BoundBox43 = New System.Windows.Forms.TextBox()
        Me.BoundBox44 = New System.Windows.Forms.TextBox()
        Me.BoundBox45 = New System.Windows.Forms.TextBox()
        Me.BoundBox46 = New System.Windows.Forms.TextBox()
        Me.BoundBox47 = New System.Windows.Forms.TextBox()
        Me.BoundBox48 = New System.Windows.Forms.TextBox()
        Me.BoundBox49 = New System.Windows.Forms.TextBox()
        Me.BoundBox50 = New System.Windows.Forms.TextBox()
        Me.BoundBox51 = New System.Windows.Forms.TextBox()
        Me.BoundBox52 = New System.Windows.Forms.TextBox()
        Me.BoundBox53 = New System.Windows.Forms.TextBox()
        Me.BoundBox54 = New System.Windows.Forms.TextBox()
        Me.BoundBox55 = New System.Windows.Forms.TextBox()
        Me.BoundBox56 = New System.Windows.Forms.TextBox()
        Me.BoundBox57 = New System.Windows.Forms.TextBox()
        Me.BoundBox58 = New System.Windows.Forms.TextBox()
        Me.BoundBox59 = New System.Windows.Forms.TextBox()
        Me.BoundBox60 = New System.Windows.Forms.TextBox()
        Me.BoundBox61 = New System.Windows.Forms.TextBox()
        Me.BoundBox62 = New System.Windows.Forms.TextBox()
        Me.BoundBox63 = New System.Windows.Forms.TextBox()
        Me.BoundBox64 = New System.Windows.Forms.TextBox()
        Me.BoundBox65 = New System.Windows.Forms.TextBox()
        Me.BoundBox66 = New System.Windows.Forms.TextBox()
        Me.BoundBox67 = New System.Windows.Forms.TextBox()
        Me.BoundBox68 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Caption = New TextBox()
        Me.City = New TextBox()
        Me.CITYBOX = New System.Windows.Forms.TextBox()
        Me.CityBox2 = New TextBox()
        Me.Code = New TextBox()
        Me.CodeBox = New TextBox()
        Me.CodeBox2 = New TextBox()
        Me.CombinedBox2 = New System.Windows.Forms.TextBox()
        Me.CombinedBox3 = New System.Windows.Forms.TextBox()
        Me.CommentBox = New TextBox()
        Me.Comments = New TextBox()
        Me.ContactBox = New System.Windows.Forms.TextBox()
        Me.ContactBox2 = New System.Windows.Forms.TextBox()
        Me.CountLabel = New System.Windows.Forms.Label()
        Me.Country = New TextBox()
        Me.CountryBox = New TextBox()
        Me.CountryBox2 = New TextBox()
        Me.DateBox1 = New System.Windows.Forms.TextBox()
        Me.DateBox2 = New System.Windows.Forms.TextBox()
        Me.DateBox3 = New System.Windows.Forms.TextBox()
        Me.DateBox4 = New System.Windows.Forms.TextBox()
        Me.DateBox5 = New System.Windows.Forms.TextBox()
        Me.DateBox6 = New System.Windows.Forms.TextBox()
        Me.DescriptionBox = New TextBox()
        Me.Details = New TextBox()
        Me.Email = New TextBox()
        Me.EmailBox = New TextBox()
        Me.EmailBox2 = New TextBox()
        Me.EndDate = New System.Windows.Forms.TextBox()
        Me.EntryDateBox = New System.Windows.Forms.TextBox()
        Me.ErrorBox = New TextBox()
        Me.ExpiryDate = New System.Windows.Forms.TextBox()
        Me.ExportDialog = New SaveFileDialog()
        Me.FaxBox = New TextBox()
        Me.FieldBox1 = New System.Windows.Forms.TextBox()
        Me.FieldBox2 = New System.Windows.Forms.TextBox()
        Me.FieldBox3 = New System.Windows.Forms.TextBox()
        Me.FieldBox4 = New System.Windows.Forms.TextBox()
        Me.FieldBox5 = New System.Windows.Forms.TextBox()
        Me.Filter = New TextBox()
        Me.FilterBox = New TextBox()
        Me.FilterBox1 = New System.Windows.Forms.TextBox()
        Me.FilterBox2 = New System.Windows.Forms.TextBox()
        Me.FilterBox3 = New System.Windows.Forms.TextBox()
        Me.FilterBox4 = New System.Windows.Forms.TextBox()
        Me.FilterBox5 = New System.Windows.Forms.TextBox()
        Me.FilterBox6 = New System.Windows.Forms.TextBox()
        Me.FIRSTNAMEBOX = New System.Windows.Forms.TextBox()
        Me.FirstPartBox2 = New System.Windows.Forms.TextBox()
        Me.FirstPartBox3 = New System.Windows.Forms.TextBox()
        Me.Footer = New TextBox()
        Me.FormattedDateBox = New System.Windows.Forms.TextBox()
        Me.GatewayBox = New System.Windows.Forms.TextBox()
        Me.Greeting = New TextBox()
        Me.Header = New TextBox()
        Me.Hint = New TextBox()
        Me.HintBox = New TextBox()
        Me.HintLabel = New Label()
        Me.InputBox01 = New TextBox()
        Me.InputBox03 = New TextBox()
        Me.InputBox04 = New TextBox()
        Me.InputBox05 = New TextBox()
        Me.InputBox06 = New TextBox()
        Me.InputBox07 = New TextBox()
        Me.InputBox08 = New TextBox()
        Me.InputBox09 = New TextBox()
        Me.InputBox10 = New TextBox()
        Me.InputBox11 = New TextBox()
        Me.InputBox12 = New TextBox()
        Me.InputBox13 = New TextBox()
        Me.InputBox14 = New TextBox()
        Me.InputBox15 = New TextBox()
        Me.InputBox16 = New TextBox()
        Me.InputBox17 = New TextBox()
        Me.InputBox18 = New TextBox()
        Me.InputBox19 = New TextBox()
        Me.InputBox20 = New TextBox()
        Me.InputBox21 = New TextBox()
        Me.InputBox22 = New TextBox()
        Me.InputBox23 = New TextBox()
        Me.InputBox24 = New TextBox()
        Me.InputBox25 = New TextBox()
        Me.InputBox26 = New TextBox()
        Me.InputBox27 = New TextBox()
        Me.InputBox28 = New TextBox()
        Me.InputBox29 = New TextBox()
        Me.InputBox30 = New TextBox()
        Me.InputBox31 = New TextBox()
        Me.InputBox32 = New TextBox()
        Me.InputBox33 = New TextBox()
        Me.InputBox34 = New TextBox()
        Me.InputBox35 = New TextBox()
        Me.InputBox36 = New TextBox()
        Me.ItemsList = New ListBox()
        Me.KeyBox = New TextBox()
        Me.LASTNAMEBOX = New System.Windows.Forms.TextBox()
        Me.LastPartBox2 = New System.Windows.Forms.TextBox()
        Me.LastPartBox3 = New System.Windows.Forms.TextBox()
        Me.LoadProgress = New ProgressBar()
        Me.LocationBox = New TextBox()
        Me.Message = New TextBox()
        Me.MIDDLENAMEBOX = New System.Windows.Forms.TextBox()
        Me.MiddlePartBox = New System.Windows.Forms.TextBox()
        Me.MiddlePartBox2 = New System.Windows.Forms.TextBox()
        Me.MiddlePartBox3 = New System.Windows.Forms.TextBox()
        Me.ModeRadio = New RadioButton()
        Me.NameBox = New TextBox()
        Me.NicknameBox = New TextBox()
        Me.NoteBox = New TextBox()
        Me.NotesBox = New TextBox()
        Me.NumberBox1 = New System.Windows.Forms.TextBox()
        Me.NumberBox2 = New System.Windows.Forms.TextBox()
        Me.Owner = New TextBox()
        Me.Password = New TextBox()
        Me.PasswordBox = New TextBox()
        Me.PasswordBox2 = New TextBox()
        Me.Phone = New TextBox()
        Me.PhoneBox = New TextBox()
        Me.PhoneBox1 = New System.Windows.Forms.TextBox()
        Me.PhoneBox2 = New TextBox()
        Me.PhoneBox3 = New System.Windows.Forms.TextBox()
        Me.PhoneBox4 = New System.Windows.Forms.TextBox()
        Me.PhoneBox5 = New System.Windows.Forms.TextBox()
        Me.PollTimer = New Timer()
        Me.PriceBox = New TextBox()
        Me.Primary = New TextBox()
        Me.QuantityBox = New TextBox()
        Me.Query = New TextBox()
        Me.RecipientBox = New TextBox()
        Me.ReferenceBox = New TextBox()
        Me.RefreshTimer = New System.Windows.Forms.Timer()
        Me.RefreshTimer2 = New System.Windows.Forms.Timer()
        Me.Region = New TextBox()
        Me.RegionBox = New TextBox()
        Me.Remark = New TextBox()
        Me.Reply = New TextBox()
        Me.ResultsGrid = New DataGrid()
        Me.Search = New TextBox()
        Me.SearchBox = New TextBox()
        Me.SearchTermBox = New TextBox()
        Me.Secondary = New TextBox()
        Me.SecretBox = New TextBox()
        Me.Sidebar = New TextBox()
        Me.Sort = New TextBox()
        Me.StartDate = New System.Windows.Forms.TextBox()
        Me.STATEBOX = New System.Windows.Forms.TextBox()
        Me.StatusBox = New TextBox()
        Me.StatusLabel = New System.Windows.Forms.Label()
        Me.StatusMessageLabel = New System.Windows.Forms.Label()
        Me.Street = New TextBox()
        Me.StreetBox = New TextBox()
        Me.SubjectBox = New TextBox()
        Me.SubmitButton = New Button()
        Me.Subtitle = New TextBox()
        Me.Tag = New TextBox()
        Me.TagBox = New TextBox()
        Me.Title = New TextBox()
        Me.TITLEBOX = New System.Windows.Forms.TextBox()
        Me.TitleBox2 = New TextBox()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.TokenBox = New TextBox()
        Me.TotalBox = New TextBox()
        Me.UrlBox = New TextBox()
        Me.UserBox = New TextBox()
        Me.Username = New TextBox()
        Me.UserNameBox = New TextBox()
        Me.ViewRadio = New RadioButton()
        Me.Zip = New TextBox()
        Me.ZIPBOX = New System.Windows.Forms.TextBox()
        Me.ZipBox2 = New TextBox()
        Me.RefreshTimer2.Enabled = True
        Me.SuspendLayout()
        Me.Address.Name = "Address"
        Me.Address.Location = New System.Drawing.Point(10, 10)
        Me.Address.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Address)
        Me.ADDRESSBOX.Name = "ADDRESSBOX"
        Me.ADDRESSBOX.Location = New System.Drawing.Point(10, 38)
        Me.ADDRESSBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ADDRESSBOX)
        Me.AmountBox01.Name = "AmountBox01"
        Me.AmountBox01.Location = New System.Drawing.Point(10, 66)
        Me.AmountBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox01)
        Me.AmountBox02.Name = "AmountBox02"
        Me.AmountBox02.Location = New System.Drawing.Point(10, 94)
        Me.AmountBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox02)
        Me.AmountBox03.Name = "AmountBox03"
        Me.AmountBox03.Location = New System.Drawing.Point(10, 122)
        Me.AmountBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox03)
        Me.AmountBox04.Name = "AmountBox04"
        Me.AmountBox04.Location = New System.Drawing.Point(10, 150)
        Me.AmountBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox04)
        Me.AmountBox05.Name = "AmountBox05"
        Me.AmountBox05.Location = New System.Drawing.Point(10, 178)
        Me.AmountBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox05)
        Me.AmountBox06.Name = "AmountBox06"
        Me.AmountBox06.Location = New System.Drawing.Point(10, 206)
        Me.AmountBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox06)
        Me.AmountBox07.Name = "AmountBox07"
        Me.AmountBox07.Location = New System.Drawing.Point(10, 234)
        Me.AmountBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox07)
        Me.AmountBox08.Name = "AmountBox08"
        Me.AmountBox08.Location = New System.Drawing.Point(10, 262)
        Me.AmountBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox08)
        Me.AmountBox09.Name = "AmountBox09"
        Me.AmountBox09.Location = New System.Drawing.Point(10, 290)
        Me.AmountBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox09)
        Me.AmountBox10.Name = "AmountBox10"
        Me.AmountBox10.Location = New System.Drawing.Point(10, 318)
        Me.AmountBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox10)
        Me.AmountBox11.Name = "AmountBox11"
        Me.AmountBox11.Location = New System.Drawing.Point(10, 346)
        Me.AmountBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox11)
        Me.AmountBox12.Name = "AmountBox12"
        Me.AmountBox12.Location = New System.Drawing.Point(10, 374)
        Me.AmountBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.AmountBox12)
        Me.BodyBox.Name = "BodyBox"
        Me.BodyBox.Location = New System.Drawing.Point(10, 402)
        Me.BodyBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BodyBox)
        Me.BoundBox01.Name = "BoundBox01"
        Me.BoundBox01.Location = New System.Drawing.Point(10, 430)
        Me.BoundBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox01)
        Me.BoundBox02.Name = "BoundBox02"
        Me.BoundBox02.Location = New System.Drawing.Point(10, 458)
        Me.BoundBox02.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox02)
        Me.BoundBox03.Name = "BoundBox03"
        Me.BoundBox03.Location = New System.Drawing.Point(10, 486)
        Me.BoundBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox03)
        Me.BoundBox04.Name = "BoundBox04"
        Me.BoundBox04.Location = New System.Drawing.Point(10, 514)
        Me.BoundBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox04)
        Me.BoundBox05.Name = "BoundBox05"
        Me.BoundBox05.Location = New System.Drawing.Point(10, 542)
        Me.BoundBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox05)
        Me.BoundBox06.Name = "BoundBox06"
        Me.BoundBox06.Location = New System.Drawing.Point(10, 570)
        Me.BoundBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox06)
        Me.BoundBox07.Name = "BoundBox07"
        Me.BoundBox07.Location = New System.Drawing.Point(10, 598)
        Me.BoundBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox07)
        Me.BoundBox08.Name = "BoundBox08"
        Me.BoundBox08.Location = New System.Drawing.Point(10, 626)
        Me.BoundBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox08)
        Me.BoundBox09.Name = "BoundBox09"
        Me.BoundBox09.Location = New System.Drawing.Point(10, 654)
        Me.BoundBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox09)
        Me.BoundBox10.Name = "BoundBox10"
        Me.BoundBox10.Location = New System.Drawing.Point(180, 10)
        Me.BoundBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox10)
        Me.BoundBox11.Name = "BoundBox11"
        Me.BoundBox11.Location = New System.Drawing.Point(180, 38)
        Me.BoundBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox11)
        Me.BoundBox12.Name = "BoundBox12"
        Me.BoundBox12.Location = New System.Drawing.Point(180, 66)
        Me.BoundBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox12)
        Me.BoundBox13.Name = "BoundBox13"
        Me.BoundBox13.Location = New System.Drawing.Point(180, 94)
        Me.BoundBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox13)
        Me.BoundBox14.Name = "BoundBox14"
        Me.BoundBox14.Location = New System.Drawing.Point(180, 122)
        Me.BoundBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox14)
        Me.BoundBox15.Name = "BoundBox15"
        Me.BoundBox15.Location = New System.Drawing.Point(180, 150)
        Me.BoundBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox15)
        Me.BoundBox16.Name = "BoundBox16"
        Me.BoundBox16.Location = New System.Drawing.Point(180, 178)
        Me.BoundBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox16)
        Me.BoundBox17.Name = "BoundBox17"
        Me.BoundBox17.Location = New System.Drawing.Point(180, 206)
        Me.BoundBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox17)
        Me.BoundBox18.Name = "BoundBox18"
        Me.BoundBox18.Location = New System.Drawing.Point(180, 234)
        Me.BoundBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox18)
        Me.BoundBox19.Name = "BoundBox19"
        Me.BoundBox19.Location = New System.Drawing.Point(180, 262)
        Me.BoundBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox19)
        Me.BoundBox20.Name = "BoundBox20"
        Me.BoundBox20.Location = New System.Drawing.Point(180, 290)
        Me.BoundBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox20)
        Me.BoundBox21.Name = "BoundBox21"
        Me.BoundBox21.Location = New System.Drawing.Point(180, 318)
        Me.BoundBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox21)
        Me.BoundBox22.Name = "BoundBox22"
        Me.BoundBox22.Location = New System.Drawing.Point(180, 346)
        Me.BoundBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox22)
        Me.BoundBox23.Name = "BoundBox23"
        Me.BoundBox23.Location = New System.Drawing.Point(180, 374)
        Me.BoundBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox23)
        Me.BoundBox24.Name = "BoundBox24"
        Me.BoundBox24.Location = New System.Drawing.Point(180, 402)
        Me.BoundBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox24)
        Me.BoundBox25.Name = "BoundBox25"
        Me.BoundBox25.Location = New System.Drawing.Point(180, 430)
        Me.BoundBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox25)
        Me.BoundBox26.Name = "BoundBox26"
        Me.BoundBox26.Location = New System.Drawing.Point(180, 458)
        Me.BoundBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox26)
        Me.BoundBox27.Name = "BoundBox27"
        Me.BoundBox27.Location = New System.Drawing.Point(180, 486)
        Me.BoundBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox27)
        Me.BoundBox28.Name = "BoundBox28"
        Me.BoundBox28.Location = New System.Drawing.Point(180, 514)
        Me.BoundBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox28)
        Me.BoundBox29.Name = "BoundBox29"
        Me.BoundBox29.Location = New System.Drawing.Point(180, 542)
        Me.BoundBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox29)
        Me.BoundBox30.Name = "BoundBox30"
        Me.BoundBox30.Location = New System.Drawing.Point(180, 570)
        Me.BoundBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox30)
        Me.BoundBox31.Name = "BoundBox31"
        Me.BoundBox31.Location = New System.Drawing.Point(180, 598)
        Me.BoundBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox31)
        Me.BoundBox32.Name = "BoundBox32"
        Me.BoundBox32.Location = New System.Drawing.Point(180, 626)
        Me.BoundBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox32)
        Me.BoundBox33.Name = "BoundBox33"
        Me.BoundBox33.Location = New System.Drawing.Point(180, 654)
        Me.BoundBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox33)
        Me.BoundBox34.Name = "BoundBox34"
        Me.BoundBox34.Location = New System.Drawing.Point(350, 10)
        Me.BoundBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox34)
        Me.BoundBox35.Name = "BoundBox35"
        Me.BoundBox35.Location = New System.Drawing.Point(350, 38)
        Me.BoundBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox35)
        Me.BoundBox36.Name = "BoundBox36"
        Me.BoundBox36.Location = New System.Drawing.Point(350, 66)
        Me.BoundBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox36)
        Me.BoundBox37.Name = "BoundBox37"
        Me.BoundBox37.Location = New System.Drawing.Point(350, 94)
        Me.BoundBox37.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox37)
        Me.BoundBox38.Name = "BoundBox38"
        Me.BoundBox38.Location = New System.Drawing.Point(350, 122)
        Me.BoundBox38.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox38)
        Me.BoundBox39.Name = "BoundBox39"
        Me.BoundBox39.Location = New System.Drawing.Point(350, 150)
        Me.BoundBox39.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox39)
        Me.BoundBox40.Name = "BoundBox40"
        Me.BoundBox40.Location = New System.Drawing.Point(350, 178)
        Me.BoundBox40.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox40)
        Me.BoundBox41.Name = "BoundBox41"
        Me.BoundBox41.Location = New System.Drawing.Point(350, 206)
        Me.BoundBox41.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox41)
        Me.BoundBox42.Name = "BoundBox42"
        Me.BoundBox42.Location = New System.Drawing.Point(350, 234)
        Me.BoundBox42.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox42)
        Me.BoundBox43.Name = "BoundBox43"
        Me.BoundBox43.Location = New System.Drawing.Point(350, 262)
        Me.BoundBox43.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox43)
        Me.BoundBox44.Name = "BoundBox44"
        Me.BoundBox44.Location = New System.Drawing.Point(350, 290)
        Me.BoundBox44.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox44)
        Me.BoundBox45.Name = "BoundBox45"
        Me.BoundBox45.Location = New System.Drawing.Point(350, 318)
        Me.BoundBox45.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox45)
        Me.BoundBox46.Name = "BoundBox46"
        Me.BoundBox46.Location = New System.Drawing.Point(350, 346)
        Me.BoundBox46.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox46)
        Me.BoundBox47.Name = "BoundBox47"
        Me.BoundBox47.Location = New System.Drawing.Point(350, 374)
        Me.BoundBox47.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox47)
        Me.BoundBox48.Name = "BoundBox48"
        Me.BoundBox48.Location = New System.Drawing.Point(350, 402)
        Me.BoundBox48.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox48)
        Me.BoundBox49.Name = "BoundBox49"
        Me.BoundBox49.Location = New System.Drawing.Point(350, 430)
        Me.BoundBox49.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox49)
        Me.BoundBox50.Name = "BoundBox50"
        Me.BoundBox50.Location = New System.Drawing.Point(350, 458)
        Me.BoundBox50.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox50)
        Me.BoundBox51.Name = "BoundBox51"
        Me.BoundBox51.Location = New System.Drawing.Point(350, 486)
        Me.BoundBox51.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox51)
        Me.BoundBox52.Name = "BoundBox52"
        Me.BoundBox52.Location = New System.Drawing.Point(350, 514)
        Me.BoundBox52.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox52)
        Me.BoundBox53.Name = "BoundBox53"
        Me.BoundBox53.Location = New System.Drawing.Point(350, 542)
        Me.BoundBox53.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox53)
        Me.BoundBox54.Name = "BoundBox54"
        Me.BoundBox54.Location = New System.Drawing.Point(350, 570)
        Me.BoundBox54.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox54)
        Me.BoundBox55.Name = "BoundBox55"
        Me.BoundBox55.Location = New System.Drawing.Point(350, 598)
        Me.BoundBox55.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox55)
        Me.BoundBox56.Name = "BoundBox56"
        Me.BoundBox56.Location = New System.Drawing.Point(350, 626)
        Me.BoundBox56.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox56)
        Me.BoundBox57.Name = "BoundBox57"
        Me.BoundBox57.Location = New System.Drawing.Point(350, 654)
        Me.BoundBox57.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox57)
        Me.BoundBox58.Name = "BoundBox58"
        Me.BoundBox58.Location = New System.Drawing.Point(520, 10)
        Me.BoundBox58.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox58)
        Me.BoundBox59.Name = "BoundBox59"
        Me.BoundBox59.Location = New System.Drawing.Point(520, 38)
        Me.BoundBox59.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox59)
        Me.BoundBox60.Name = "BoundBox60"
        Me.BoundBox60.Location = New System.Drawing.Point(520, 66)
        Me.BoundBox60.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox60)
        Me.BoundBox61.Name = "BoundBox61"
        Me.BoundBox61.Location = New System.Drawing.Point(520, 94)
        Me.BoundBox61.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox61)
        Me.BoundBox62.Name = "BoundBox62"
        Me.BoundBox62.Location = New System.Drawing.Point(520, 122)
        Me.BoundBox62.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox62)
        Me.BoundBox63.Name = "BoundBox63"
        Me.BoundBox63.Location = New System.Drawing.Point(520, 150)
        Me.BoundBox63.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox63)
        Me.BoundBox64.Name = "BoundBox64"
        Me.BoundBox64.Location = New System.Drawing.Point(520, 178)
        Me.BoundBox64.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox64)
        Me.BoundBox65.Name = "BoundBox65"
        Me.BoundBox65.Location = New System.Drawing.Point(520, 206)
        Me.BoundBox65.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox65)
        Me.BoundBox66.Name = "BoundBox66"
        Me.BoundBox66.Location = New System.Drawing.Point(520, 234)
        Me.BoundBox66.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox66)
        Me.BoundBox67.Name = "BoundBox67"
        Me.BoundBox67.Location = New System.Drawing.Point(520, 262)
        Me.BoundBox67.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox67)
        Me.BoundBox68.Name = "BoundBox68"
        Me.BoundBox68.Location = New System.Drawing.Point(520, 290)
        Me.BoundBox68.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.BoundBox68)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Button1.Location = New System.Drawing.Point(520, 318)
        Me.Button1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Button1)
        Me.Caption.Name = "Caption"
        Me.Caption.Location = New System.Drawing.Point(520, 346)
        Me.Caption.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Caption)
        Me.City.Name = "City"
        Me.City.Location = New System.Drawing.Point(520, 374)
        Me.City.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.City)
        Me.CITYBOX.Name = "CITYBOX"
        Me.CITYBOX.Location = New System.Drawing.Point(520, 402)
        Me.CITYBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CITYBOX)
        Me.CityBox2.Name = "CityBox2"
        Me.CityBox2.Location = New System.Drawing.Point(520, 430)
        Me.CityBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CityBox2)
        Me.Code.Name = "Code"
        Me.Code.Location = New System.Drawing.Point(520, 458)
        Me.Code.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Code)
        Me.CodeBox.Name = "CodeBox"
        Me.CodeBox.Location = New System.Drawing.Point(520, 486)
        Me.CodeBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CodeBox)
        Me.CodeBox2.Name = "CodeBox2"
        Me.CodeBox2.Location = New System.Drawing.Point(520, 514)
        Me.CodeBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CodeBox2)
        Me.CombinedBox2.Name = "CombinedBox2"
        Me.CombinedBox2.Location = New System.Drawing.Point(520, 542)
        Me.CombinedBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CombinedBox2)
        Me.CombinedBox3.Name = "CombinedBox3"
        Me.CombinedBox3.Location = New System.Drawing.Point(520, 570)
        Me.CombinedBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CombinedBox3)
        Me.CommentBox.Name = "CommentBox"
        Me.CommentBox.Location = New System.Drawing.Point(520, 598)
        Me.CommentBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CommentBox)
        Me.Comments.Name = "Comments"
        Me.Comments.Location = New System.Drawing.Point(520, 626)
        Me.Comments.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Comments)
        Me.ContactBox.Name = "ContactBox"
        Me.ContactBox.Location = New System.Drawing.Point(520, 654)
        Me.ContactBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox)
        Me.ContactBox2.Name = "ContactBox2"
        Me.ContactBox2.Location = New System.Drawing.Point(690, 10)
        Me.ContactBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ContactBox2)
        Me.CountLabel.Name = "CountLabel"
        Me.CountLabel.Location = New System.Drawing.Point(690, 38)
        Me.CountLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountLabel)
        Me.Country.Name = "Country"
        Me.Country.Location = New System.Drawing.Point(690, 66)
        Me.Country.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Country)
        Me.CountryBox.Name = "CountryBox"
        Me.CountryBox.Location = New System.Drawing.Point(690, 94)
        Me.CountryBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryBox)
        Me.CountryBox2.Name = "CountryBox2"
        Me.CountryBox2.Location = New System.Drawing.Point(690, 122)
        Me.CountryBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.CountryBox2)
        Me.DateBox1.Name = "DateBox1"
        Me.DateBox1.Location = New System.Drawing.Point(690, 150)
        Me.DateBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox1)
        Me.DateBox2.Name = "DateBox2"
        Me.DateBox2.Location = New System.Drawing.Point(690, 178)
        Me.DateBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox2)
        Me.DateBox3.Name = "DateBox3"
        Me.DateBox3.Location = New System.Drawing.Point(690, 206)
        Me.DateBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox3)
        Me.DateBox4.Name = "DateBox4"
        Me.DateBox4.Location = New System.Drawing.Point(690, 234)
        Me.DateBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox4)
        Me.DateBox5.Name = "DateBox5"
        Me.DateBox5.Location = New System.Drawing.Point(690, 262)
        Me.DateBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox5)
        Me.DateBox6.Name = "DateBox6"
        Me.DateBox6.Location = New System.Drawing.Point(690, 290)
        Me.DateBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DateBox6)
        Me.DescriptionBox.Name = "DescriptionBox"
        Me.DescriptionBox.Location = New System.Drawing.Point(690, 318)
        Me.DescriptionBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.DescriptionBox)
        Me.Details.Name = "Details"
        Me.Details.Location = New System.Drawing.Point(690, 346)
        Me.Details.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Details)
        Me.Email.Name = "Email"
        Me.Email.Location = New System.Drawing.Point(690, 374)
        Me.Email.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Email)
        Me.EmailBox.Name = "EmailBox"
        Me.EmailBox.Location = New System.Drawing.Point(690, 402)
        Me.EmailBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailBox)
        Me.EmailBox2.Name = "EmailBox2"
        Me.EmailBox2.Location = New System.Drawing.Point(690, 430)
        Me.EmailBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EmailBox2)
        Me.EndDate.Name = "EndDate"
        Me.EndDate.Location = New System.Drawing.Point(690, 458)
        Me.EndDate.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EndDate)
        Me.EntryDateBox.Name = "EntryDateBox"
        Me.EntryDateBox.Location = New System.Drawing.Point(690, 486)
        Me.EntryDateBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.EntryDateBox)
        Me.ErrorBox.Name = "ErrorBox"
        Me.ErrorBox.Location = New System.Drawing.Point(690, 514)
        Me.ErrorBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ErrorBox)
        Me.ExpiryDate.Name = "ExpiryDate"
        Me.ExpiryDate.Location = New System.Drawing.Point(690, 542)
        Me.ExpiryDate.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ExpiryDate)
        Me.FaxBox.Name = "FaxBox"
        Me.FaxBox.Location = New System.Drawing.Point(690, 570)
        Me.FaxBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FaxBox)
        Me.FieldBox1.Name = "FieldBox1"
        Me.FieldBox1.Location = New System.Drawing.Point(690, 598)
        Me.FieldBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox1)
        Me.FieldBox2.Name = "FieldBox2"
        Me.FieldBox2.Location = New System.Drawing.Point(690, 626)
        Me.FieldBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox2)
        Me.FieldBox3.Name = "FieldBox3"
        Me.FieldBox3.Location = New System.Drawing.Point(690, 654)
        Me.FieldBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox3)
        Me.FieldBox4.Name = "FieldBox4"
        Me.FieldBox4.Location = New System.Drawing.Point(860, 10)
        Me.FieldBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox4)
        Me.FieldBox5.Name = "FieldBox5"
        Me.FieldBox5.Location = New System.Drawing.Point(860, 38)
        Me.FieldBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FieldBox5)
        Me.Filter.Name = "Filter"
        Me.Filter.Location = New System.Drawing.Point(860, 66)
        Me.Filter.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Filter)
        Me.FilterBox.Name = "FilterBox"
        Me.FilterBox.Location = New System.Drawing.Point(860, 94)
        Me.FilterBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox)
        Me.FilterBox1.Name = "FilterBox1"
        Me.FilterBox1.Location = New System.Drawing.Point(860, 122)
        Me.FilterBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox1)
        Me.FilterBox2.Name = "FilterBox2"
        Me.FilterBox2.Location = New System.Drawing.Point(860, 150)
        Me.FilterBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox2)
        Me.FilterBox3.Name = "FilterBox3"
        Me.FilterBox3.Location = New System.Drawing.Point(860, 178)
        Me.FilterBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox3)
        Me.FilterBox4.Name = "FilterBox4"
        Me.FilterBox4.Location = New System.Drawing.Point(860, 206)
        Me.FilterBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox4)
        Me.FilterBox5.Name = "FilterBox5"
        Me.FilterBox5.Location = New System.Drawing.Point(860, 234)
        Me.FilterBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox5)
        Me.FilterBox6.Name = "FilterBox6"
        Me.FilterBox6.Location = New System.Drawing.Point(860, 262)
        Me.FilterBox6.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FilterBox6)
        Me.FIRSTNAMEBOX.Name = "FIRSTNAMEBOX"
        Me.FIRSTNAMEBOX.Location = New System.Drawing.Point(860, 290)
        Me.FIRSTNAMEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FIRSTNAMEBOX)
        Me.FirstPartBox2.Name = "FirstPartBox2"
        Me.FirstPartBox2.Location = New System.Drawing.Point(860, 318)
        Me.FirstPartBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstPartBox2)
        Me.FirstPartBox3.Name = "FirstPartBox3"
        Me.FirstPartBox3.Location = New System.Drawing.Point(860, 346)
        Me.FirstPartBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FirstPartBox3)
        Me.Footer.Name = "Footer"
        Me.Footer.Location = New System.Drawing.Point(860, 374)
        Me.Footer.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Footer)
        Me.FormattedDateBox.Name = "FormattedDateBox"
        Me.FormattedDateBox.Location = New System.Drawing.Point(860, 402)
        Me.FormattedDateBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.FormattedDateBox)
        Me.GatewayBox.Name = "GatewayBox"
        Me.GatewayBox.Location = New System.Drawing.Point(860, 430)
        Me.GatewayBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.GatewayBox)
        Me.Greeting.Name = "Greeting"
        Me.Greeting.Location = New System.Drawing.Point(860, 458)
        Me.Greeting.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Greeting)
        Me.Header.Name = "Header"
        Me.Header.Location = New System.Drawing.Point(860, 486)
        Me.Header.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Header)
        Me.Hint.Name = "Hint"
        Me.Hint.Location = New System.Drawing.Point(860, 514)
        Me.Hint.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Hint)
        Me.HintBox.Name = "HintBox"
        Me.HintBox.Location = New System.Drawing.Point(860, 542)
        Me.HintBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HintBox)
        Me.HintLabel.Name = "HintLabel"
        Me.HintLabel.Location = New System.Drawing.Point(860, 570)
        Me.HintLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.HintLabel)
        Me.InputBox01.Name = "InputBox01"
        Me.InputBox01.Location = New System.Drawing.Point(860, 598)
        Me.InputBox01.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox01)
        Me.InputBox03.Name = "InputBox03"
        Me.InputBox03.Location = New System.Drawing.Point(860, 626)
        Me.InputBox03.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox03)
        Me.InputBox04.Name = "InputBox04"
        Me.InputBox04.Location = New System.Drawing.Point(860, 654)
        Me.InputBox04.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox04)
        Me.InputBox05.Name = "InputBox05"
        Me.InputBox05.Location = New System.Drawing.Point(1030, 10)
        Me.InputBox05.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox05)
        Me.InputBox06.Name = "InputBox06"
        Me.InputBox06.Location = New System.Drawing.Point(1030, 38)
        Me.InputBox06.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox06)
        Me.InputBox07.Name = "InputBox07"
        Me.InputBox07.Location = New System.Drawing.Point(1030, 66)
        Me.InputBox07.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox07)
        Me.InputBox08.Name = "InputBox08"
        Me.InputBox08.Location = New System.Drawing.Point(1030, 94)
        Me.InputBox08.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox08)
        Me.InputBox09.Name = "InputBox09"
        Me.InputBox09.Location = New System.Drawing.Point(1030, 122)
        Me.InputBox09.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox09)
        Me.InputBox10.Name = "InputBox10"
        Me.InputBox10.Location = New System.Drawing.Point(1030, 150)
        Me.InputBox10.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox10)
        Me.InputBox11.Name = "InputBox11"
        Me.InputBox11.Location = New System.Drawing.Point(1030, 178)
        Me.InputBox11.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox11)
        Me.InputBox12.Name = "InputBox12"
        Me.InputBox12.Location = New System.Drawing.Point(1030, 206)
        Me.InputBox12.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox12)
        Me.InputBox13.Name = "InputBox13"
        Me.InputBox13.Location = New System.Drawing.Point(1030, 234)
        Me.InputBox13.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox13)
        Me.InputBox14.Name = "InputBox14"
        Me.InputBox14.Location = New System.Drawing.Point(1030, 262)
        Me.InputBox14.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox14)
        Me.InputBox15.Name = "InputBox15"
        Me.InputBox15.Location = New System.Drawing.Point(1030, 290)
        Me.InputBox15.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox15)
        Me.InputBox16.Name = "InputBox16"
        Me.InputBox16.Location = New System.Drawing.Point(1030, 318)
        Me.InputBox16.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox16)
        Me.InputBox17.Name = "InputBox17"
        Me.InputBox17.Location = New System.Drawing.Point(1030, 346)
        Me.InputBox17.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox17)
        Me.InputBox18.Name = "InputBox18"
        Me.InputBox18.Location = New System.Drawing.Point(1030, 374)
        Me.InputBox18.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox18)
        Me.InputBox19.Name = "InputBox19"
        Me.InputBox19.Location = New System.Drawing.Point(1030, 402)
        Me.InputBox19.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox19)
        Me.InputBox20.Name = "InputBox20"
        Me.InputBox20.Location = New System.Drawing.Point(1030, 430)
        Me.InputBox20.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox20)
        Me.InputBox21.Name = "InputBox21"
        Me.InputBox21.Location = New System.Drawing.Point(1030, 458)
        Me.InputBox21.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox21)
        Me.InputBox22.Name = "InputBox22"
        Me.InputBox22.Location = New System.Drawing.Point(1030, 486)
        Me.InputBox22.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox22)
        Me.InputBox23.Name = "InputBox23"
        Me.InputBox23.Location = New System.Drawing.Point(1030, 514)
        Me.InputBox23.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox23)
        Me.InputBox24.Name = "InputBox24"
        Me.InputBox24.Location = New System.Drawing.Point(1030, 542)
        Me.InputBox24.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox24)
        Me.InputBox25.Name = "InputBox25"
        Me.InputBox25.Location = New System.Drawing.Point(1030, 570)
        Me.InputBox25.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox25)
        Me.InputBox26.Name = "InputBox26"
        Me.InputBox26.Location = New System.Drawing.Point(1030, 598)
        Me.InputBox26.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox26)
        Me.InputBox27.Name = "InputBox27"
        Me.InputBox27.Location = New System.Drawing.Point(1030, 626)
        Me.InputBox27.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox27)
        Me.InputBox28.Name = "InputBox28"
        Me.InputBox28.Location = New System.Drawing.Point(1030, 654)
        Me.InputBox28.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox28)
        Me.InputBox29.Name = "InputBox29"
        Me.InputBox29.Location = New System.Drawing.Point(1200, 10)
        Me.InputBox29.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox29)
        Me.InputBox30.Name = "InputBox30"
        Me.InputBox30.Location = New System.Drawing.Point(1200, 38)
        Me.InputBox30.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox30)
        Me.InputBox31.Name = "InputBox31"
        Me.InputBox31.Location = New System.Drawing.Point(1200, 66)
        Me.InputBox31.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox31)
        Me.InputBox32.Name = "InputBox32"
        Me.InputBox32.Location = New System.Drawing.Point(1200, 94)
        Me.InputBox32.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox32)
        Me.InputBox33.Name = "InputBox33"
        Me.InputBox33.Location = New System.Drawing.Point(1200, 122)
        Me.InputBox33.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox33)
        Me.InputBox34.Name = "InputBox34"
        Me.InputBox34.Location = New System.Drawing.Point(1200, 150)
        Me.InputBox34.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox34)
        Me.InputBox35.Name = "InputBox35"
        Me.InputBox35.Location = New System.Drawing.Point(1200, 178)
        Me.InputBox35.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox35)
        Me.InputBox36.Name = "InputBox36"
        Me.InputBox36.Location = New System.Drawing.Point(1200, 206)
        Me.InputBox36.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.InputBox36)
        Me.ItemsList.Name = "ItemsList"
        Me.ItemsList.Location = New System.Drawing.Point(1200, 234)
        Me.ItemsList.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ItemsList)
        Me.KeyBox.Name = "KeyBox"
        Me.KeyBox.Location = New System.Drawing.Point(1200, 262)
        Me.KeyBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.KeyBox)
        Me.LASTNAMEBOX.Name = "LASTNAMEBOX"
        Me.LASTNAMEBOX.Location = New System.Drawing.Point(1200, 290)
        Me.LASTNAMEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LASTNAMEBOX)
        Me.LastPartBox2.Name = "LastPartBox2"
        Me.LastPartBox2.Location = New System.Drawing.Point(1200, 318)
        Me.LastPartBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LastPartBox2)
        Me.LastPartBox3.Name = "LastPartBox3"
        Me.LastPartBox3.Location = New System.Drawing.Point(1200, 346)
        Me.LastPartBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LastPartBox3)
        Me.LoadProgress.Name = "LoadProgress"
        Me.LoadProgress.Location = New System.Drawing.Point(1200, 374)
        Me.LoadProgress.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LoadProgress)
        Me.LocationBox.Name = "LocationBox"
        Me.LocationBox.Location = New System.Drawing.Point(1200, 402)
        Me.LocationBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.LocationBox)
        Me.Message.Name = "Message"
        Me.Message.Location = New System.Drawing.Point(1200, 430)
        Me.Message.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Message)
        Me.MIDDLENAMEBOX.Name = "MIDDLENAMEBOX"
        Me.MIDDLENAMEBOX.Location = New System.Drawing.Point(1200, 458)
        Me.MIDDLENAMEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MIDDLENAMEBOX)
        Me.MiddlePartBox.Name = "MiddlePartBox"
        Me.MiddlePartBox.Location = New System.Drawing.Point(1200, 486)
        Me.MiddlePartBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MiddlePartBox)
        Me.MiddlePartBox2.Name = "MiddlePartBox2"
        Me.MiddlePartBox2.Location = New System.Drawing.Point(1200, 514)
        Me.MiddlePartBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MiddlePartBox2)
        Me.MiddlePartBox3.Name = "MiddlePartBox3"
        Me.MiddlePartBox3.Location = New System.Drawing.Point(1200, 542)
        Me.MiddlePartBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.MiddlePartBox3)
        Me.ModeRadio.Name = "ModeRadio"
        Me.ModeRadio.Text = "ModeRadio"
        Me.ModeRadio.Location = New System.Drawing.Point(1200, 570)
        Me.ModeRadio.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ModeRadio)
        Me.NameBox.Name = "NameBox"
        Me.NameBox.Location = New System.Drawing.Point(1200, 598)
        Me.NameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NameBox)
        Me.NicknameBox.Name = "NicknameBox"
        Me.NicknameBox.Location = New System.Drawing.Point(1200, 626)
        Me.NicknameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NicknameBox)
        Me.NoteBox.Name = "NoteBox"
        Me.NoteBox.Location = New System.Drawing.Point(1200, 654)
        Me.NoteBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NoteBox)
        Me.NotesBox.Name = "NotesBox"
        Me.NotesBox.Location = New System.Drawing.Point(1370, 10)
        Me.NotesBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NotesBox)
        Me.NumberBox1.Name = "NumberBox1"
        Me.NumberBox1.Location = New System.Drawing.Point(1370, 38)
        Me.NumberBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumberBox1)
        Me.NumberBox2.Name = "NumberBox2"
        Me.NumberBox2.Location = New System.Drawing.Point(1370, 66)
        Me.NumberBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.NumberBox2)
        Me.Owner.Name = "Owner"
        Me.Owner.Location = New System.Drawing.Point(1370, 94)
        Me.Owner.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Owner)
        Me.Password.Name = "Password"
        Me.Password.Location = New System.Drawing.Point(1370, 122)
        Me.Password.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Password)
        Me.PasswordBox.Name = "PasswordBox"
        Me.PasswordBox.Location = New System.Drawing.Point(1370, 150)
        Me.PasswordBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PasswordBox)
        Me.PasswordBox2.Name = "PasswordBox2"
        Me.PasswordBox2.Location = New System.Drawing.Point(1370, 178)
        Me.PasswordBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PasswordBox2)
        Me.Phone.Name = "Phone"
        Me.Phone.Location = New System.Drawing.Point(1370, 206)
        Me.Phone.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Phone)
        Me.PhoneBox.Name = "PhoneBox"
        Me.PhoneBox.Location = New System.Drawing.Point(1370, 234)
        Me.PhoneBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox)
        Me.PhoneBox1.Name = "PhoneBox1"
        Me.PhoneBox1.Location = New System.Drawing.Point(1370, 262)
        Me.PhoneBox1.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox1)
        Me.PhoneBox2.Name = "PhoneBox2"
        Me.PhoneBox2.Location = New System.Drawing.Point(1370, 290)
        Me.PhoneBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox2)
        Me.PhoneBox3.Name = "PhoneBox3"
        Me.PhoneBox3.Location = New System.Drawing.Point(1370, 318)
        Me.PhoneBox3.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox3)
        Me.PhoneBox4.Name = "PhoneBox4"
        Me.PhoneBox4.Location = New System.Drawing.Point(1370, 346)
        Me.PhoneBox4.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox4)
        Me.PhoneBox5.Name = "PhoneBox5"
        Me.PhoneBox5.Location = New System.Drawing.Point(1370, 374)
        Me.PhoneBox5.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PhoneBox5)
        Me.PriceBox.Name = "PriceBox"
        Me.PriceBox.Location = New System.Drawing.Point(1370, 402)
        Me.PriceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.PriceBox)
        Me.Primary.Name = "Primary"
        Me.Primary.Location = New System.Drawing.Point(1370, 430)
        Me.Primary.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Primary)
        Me.QuantityBox.Name = "QuantityBox"
        Me.QuantityBox.Location = New System.Drawing.Point(1370, 458)
        Me.QuantityBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.QuantityBox)
        Me.Query.Name = "Query"
        Me.Query.Location = New System.Drawing.Point(1370, 486)
        Me.Query.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Query)
        Me.RecipientBox.Name = "RecipientBox"
        Me.RecipientBox.Location = New System.Drawing.Point(1370, 514)
        Me.RecipientBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RecipientBox)
        Me.ReferenceBox.Name = "ReferenceBox"
        Me.ReferenceBox.Location = New System.Drawing.Point(1370, 542)
        Me.ReferenceBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ReferenceBox)
        Me.Region.Name = "Region"
        Me.Region.Location = New System.Drawing.Point(1370, 570)
        Me.Region.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Region)
        Me.RegionBox.Name = "RegionBox"
        Me.RegionBox.Location = New System.Drawing.Point(1370, 598)
        Me.RegionBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.RegionBox)
        Me.Remark.Name = "Remark"
        Me.Remark.Location = New System.Drawing.Point(1370, 626)
        Me.Remark.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Remark)
        Me.Reply.Name = "Reply"
        Me.Reply.Location = New System.Drawing.Point(1370, 654)
        Me.Reply.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Reply)
        Me.ResultsGrid.Name = "ResultsGrid"
        Me.ResultsGrid.Location = New System.Drawing.Point(1540, 10)
        Me.ResultsGrid.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ResultsGrid)
        Me.Search.Name = "Search"
        Me.Search.Location = New System.Drawing.Point(1540, 38)
        Me.Search.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Search)
        Me.SearchBox.Name = "SearchBox"
        Me.SearchBox.Location = New System.Drawing.Point(1540, 66)
        Me.SearchBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchBox)
        Me.SearchTermBox.Name = "SearchTermBox"
        Me.SearchTermBox.Location = New System.Drawing.Point(1540, 94)
        Me.SearchTermBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SearchTermBox)
        Me.Secondary.Name = "Secondary"
        Me.Secondary.Location = New System.Drawing.Point(1540, 122)
        Me.Secondary.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Secondary)
        Me.SecretBox.Name = "SecretBox"
        Me.SecretBox.Location = New System.Drawing.Point(1540, 150)
        Me.SecretBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SecretBox)
        Me.Sidebar.Name = "Sidebar"
        Me.Sidebar.Location = New System.Drawing.Point(1540, 178)
        Me.Sidebar.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Sidebar)
        Me.Sort.Name = "Sort"
        Me.Sort.Location = New System.Drawing.Point(1540, 206)
        Me.Sort.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Sort)
        Me.StartDate.Name = "StartDate"
        Me.StartDate.Location = New System.Drawing.Point(1540, 234)
        Me.StartDate.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StartDate)
        Me.STATEBOX.Name = "STATEBOX"
        Me.STATEBOX.Location = New System.Drawing.Point(1540, 262)
        Me.STATEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.STATEBOX)
        Me.StatusBox.Name = "StatusBox"
        Me.StatusBox.Location = New System.Drawing.Point(1540, 290)
        Me.StatusBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusBox)
        Me.StatusLabel.Name = "StatusLabel"
        Me.StatusLabel.Location = New System.Drawing.Point(1540, 318)
        Me.StatusLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusLabel)
        Me.StatusMessageLabel.Name = "StatusMessageLabel"
        Me.StatusMessageLabel.Location = New System.Drawing.Point(1540, 346)
        Me.StatusMessageLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StatusMessageLabel)
        Me.Street.Name = "Street"
        Me.Street.Location = New System.Drawing.Point(1540, 374)
        Me.Street.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Street)
        Me.StreetBox.Name = "StreetBox"
        Me.StreetBox.Location = New System.Drawing.Point(1540, 402)
        Me.StreetBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.StreetBox)
        Me.SubjectBox.Name = "SubjectBox"
        Me.SubjectBox.Location = New System.Drawing.Point(1540, 430)
        Me.SubjectBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubjectBox)
        Me.SubmitButton.Name = "SubmitButton"
        Me.SubmitButton.Text = "SubmitButton"
        Me.SubmitButton.Location = New System.Drawing.Point(1540, 458)
        Me.SubmitButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.SubmitButton)
        Me.ConfirmButton = New System.Windows.Forms.Button()
        Me.ConfirmButton.Name = "ConfirmButton"
        Me.ConfirmButton.Text = "Filter"
        Me.ConfirmButton.Location = New System.Drawing.Point(1710, 458)
        Me.ConfirmButton.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ConfirmButton)
        Me.Subtitle.Name = "Subtitle"
        Me.Subtitle.Location = New System.Drawing.Point(1540, 486)
        Me.Subtitle.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Subtitle)
        Me.Tag.Name = "Tag"
        Me.Tag.Location = New System.Drawing.Point(1540, 514)
        Me.Tag.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Tag)
        Me.TagBox.Name = "TagBox"
        Me.TagBox.Location = New System.Drawing.Point(1540, 542)
        Me.TagBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TagBox)
        Me.Title.Name = "Title"
        Me.Title.Location = New System.Drawing.Point(1540, 570)
        Me.Title.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Title)
        Me.TITLEBOX.Name = "TITLEBOX"
        Me.TITLEBOX.Location = New System.Drawing.Point(1540, 598)
        Me.TITLEBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TITLEBOX)
        Me.TitleBox2.Name = "TitleBox2"
        Me.TitleBox2.Location = New System.Drawing.Point(1540, 626)
        Me.TitleBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleBox2)
        Me.TitleLabel.Name = "TitleLabel"
        Me.TitleLabel.Location = New System.Drawing.Point(1540, 654)
        Me.TitleLabel.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TitleLabel)
        Me.TokenBox.Name = "TokenBox"
        Me.TokenBox.Location = New System.Drawing.Point(1710, 10)
        Me.TokenBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TokenBox)
        Me.TotalBox.Name = "TotalBox"
        Me.TotalBox.Location = New System.Drawing.Point(1710, 38)
        Me.TotalBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.TotalBox)
        Me.UrlBox.Name = "UrlBox"
        Me.UrlBox.Location = New System.Drawing.Point(1710, 66)
        Me.UrlBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UrlBox)
        Me.UserBox.Name = "UserBox"
        Me.UserBox.Location = New System.Drawing.Point(1710, 94)
        Me.UserBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UserBox)
        Me.Username.Name = "Username"
        Me.Username.Location = New System.Drawing.Point(1710, 122)
        Me.Username.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Username)
        Me.UserNameBox.Name = "UserNameBox"
        Me.UserNameBox.Location = New System.Drawing.Point(1710, 150)
        Me.UserNameBox.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.UserNameBox)
        Me.ViewRadio.Name = "ViewRadio"
        Me.ViewRadio.Text = "ViewRadio"
        Me.ViewRadio.Location = New System.Drawing.Point(1710, 178)
        Me.ViewRadio.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ViewRadio)
        Me.Zip.Name = "Zip"
        Me.Zip.Location = New System.Drawing.Point(1710, 206)
        Me.Zip.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.Zip)
        Me.ZIPBOX.Name = "ZIPBOX"
        Me.ZIPBOX.Location = New System.Drawing.Point(1710, 234)
        Me.ZIPBOX.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZIPBOX)
        Me.ZipBox2.Name = "ZipBox2"
        Me.ZipBox2.Location = New System.Drawing.Point(1710, 262)
        Me.ZipBox2.Size = New System.Drawing.Size(160, 24)
        Me.Controls.Add(Me.ZipBox2)
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Name = "MainForm3"
        Me.ResumeLayout(False)
    End Sub
End Class
End Namespace
