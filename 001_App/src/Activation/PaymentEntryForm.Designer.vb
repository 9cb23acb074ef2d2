Imports MessageStrings
Imports ResourceStrings

Namespace Activation
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PaymentEntryForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents StatusLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentHeaderLabel As System.Windows.Forms.Label
    Friend WithEvents PaymentIdBox As System.Windows.Forms.TextBox
    Friend WithEvents RecipientLabel As System.Windows.Forms.Label
    Friend WithEvents PrintButton As VbPowerPack.ImageButton
    Friend WithEvents PaymentGrid As System.Windows.Forms.DataGrid
    Friend WithEvents PaymentTypeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents FileNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents AssignedToBox As System.Windows.Forms.TextBox
    Friend WithEvents CashTypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents FirstNameBox As System.Windows.Forms.TextBox
    Friend WithEvents LastNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CardTypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents PaymentStatusBox As System.Windows.Forms.TextBox
    Friend WithEvents AddressBox As System.Windows.Forms.TextBox
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend Shadows WithEvents CancelButton As System.Windows.Forms.Button
    Friend WithEvents SubmitButton As System.Windows.Forms.Button
    Friend WithEvents CityBox As System.Windows.Forms.TextBox
    Friend WithEvents ClientNameBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents StateBox As System.Windows.Forms.TextBox
    Friend WithEvents ZipBox As System.Windows.Forms.TextBox
    Friend WithEvents ReferenceBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents AccountNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents CustomTypeRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ContingencyAmountBox As System.Windows.Forms.TextBox
    Friend WithEvents OriginalCreditorBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToNameBox As System.Windows.Forms.TextBox
    Friend WithEvents CurrentBalanceBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToAddressBox As System.Windows.Forms.TextBox
    Friend WithEvents ContentPanel As System.Windows.Forms.Panel
    Friend WithEvents MakePayableToCityBox As System.Windows.Forms.TextBox
    Friend WithEvents PortfolioBox As System.Windows.Forms.TextBox
    Friend WithEvents MakePayableToStateBox As System.Windows.Forms.TextBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents SocialSecurityNumberBox As System.Windows.Forms.TextBox
    Friend WithEvents DueDatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents MakePayableToZipBox As System.Windows.Forms.TextBox
    Friend WithEvents TypeOfDebtBox As System.Windows.Forms.TextBox
    Friend WithEvents DebitRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CheckTypeRadio As System.Windows.Forms.RadioButton

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PaymentEntryForm))
        Me.PaymentHeaderLabel = New System.Windows.Forms.Label
        Me.DueDatePicker = New System.Windows.Forms.DateTimePicker
        Me.AmountBox = New System.Windows.Forms.TextBox
        Me.SeparatorLabel = New System.Windows.Forms.Label
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.PaymentGrid = New System.Windows.Forms.DataGrid
        Me.SubmitButton = New System.Windows.Forms.Button
        Me.CancelButton = New System.Windows.Forms.Button
        Me.PrintButton = New VbPowerPack.ImageButton
        Me.NameLabel = New System.Windows.Forms.Label
        Me.RecipientLabel = New System.Windows.Forms.Label
        Me.PaymentTypeGroup = New System.Windows.Forms.GroupBox
        Me.DebitRadio = New System.Windows.Forms.RadioButton
        Me.ReferenceBox = New System.Windows.Forms.TextBox
        Me.CustomTypeRadio = New System.Windows.Forms.RadioButton
        Me.CheckTypeRadio = New System.Windows.Forms.RadioButton
        Me.CardTypeRadio = New System.Windows.Forms.RadioButton
        Me.CashTypeRadio = New System.Windows.Forms.RadioButton
        Me.AccountNumberBox = New System.Windows.Forms.TextBox
        Me.TypeOfDebtBox = New System.Windows.Forms.TextBox
        Me.OriginalCreditorBox = New System.Windows.Forms.TextBox
        Me.AssignedToBox = New System.Windows.Forms.TextBox
        Me.ContingencyAmountBox = New System.Windows.Forms.TextBox
        Me.ClientNameBox = New System.Windows.Forms.TextBox
        Me.PortfolioBox = New System.Windows.Forms.TextBox
        Me.SocialSecurityNumberBox = New System.Windows.Forms.TextBox
        Me.FileNumberBox = New System.Windows.Forms.TextBox
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.CurrentBalanceBox = New System.Windows.Forms.TextBox
        Me.LastNameBox = New System.Windows.Forms.TextBox
        Me.FirstNameBox = New System.Windows.Forms.TextBox
        Me.MakePayableToZipBox = New System.Windows.Forms.TextBox
        Me.MakePayableToStateBox = New System.Windows.Forms.TextBox
        Me.MakePayableToCityBox = New System.Windows.Forms.TextBox
        Me.MakePayableToAddressBox = New System.Windows.Forms.TextBox
        Me.MakePayableToNameBox = New System.Windows.Forms.TextBox
        Me.ZipBox = New System.Windows.Forms.TextBox
        Me.AddressBox = New System.Windows.Forms.TextBox
        Me.PaymentIdBox = New System.Windows.Forms.TextBox
        Me.StateBox = New System.Windows.Forms.TextBox
        Me.CityBox = New System.Windows.Forms.TextBox
        Me.PaymentStatusBox = New System.Windows.Forms.TextBox
        Me.ContentPanel = New System.Windows.Forms.Panel
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PaymentTypeGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'PaymentHeaderLabel
        '
        Me.PaymentHeaderLabel.BackColor = System.Drawing.Color.Yellow
        Me.PaymentHeaderLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentHeaderLabel.Font = New System.Drawing.Font(LookupTables4.GetString(393197371), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentHeaderLabel.Location = New System.Drawing.Point(8, 16)
        Me.PaymentHeaderLabel.Name = LookupTables3.GetString(393197337)
        Me.PaymentHeaderLabel.Size = New System.Drawing.Size(128, 24)
        Me.PaymentHeaderLabel.TabIndex = 21
        Me.PaymentHeaderLabel.Text = LookupTables.GetString(393197177)
        '
        'DueDatePicker
        '
        Me.DueDatePicker.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DueDatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DueDatePicker.Location = New System.Drawing.Point(136, 16)
        Me.DueDatePicker.Name = LookupTables5.GetString(393197069)
        Me.DueDatePicker.Size = New System.Drawing.Size(112, 22)
        Me.DueDatePicker.TabIndex = 20
        Me.DueDatePicker.TabStop = False
        '
        'AmountBox
        '
        Me.AmountBox.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBox.Location = New System.Drawing.Point(528, 16)
        Me.AmountBox.Name = StringTable.GetString(393197178)
        Me.AmountBox.Size = New System.Drawing.Size(128, 26)
        Me.AmountBox.TabIndex = 24
        Me.AmountBox.TabStop = False
        Me.AmountBox.Text = LookupTables6.GetString(393197354)
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabel.Location = New System.Drawing.Point(512, 16)
        Me.SeparatorLabel.Name = LookupTables.GetString(393197500)
        Me.SeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.SeparatorLabel.TabIndex = 23
        Me.SeparatorLabel.Text = StringTable.GetString(393197177)
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.Lime
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(424, 16)
        Me.StatusLabel.Name = LookupTables2.GetString(393197069)
        Me.StatusLabel.Size = New System.Drawing.Size(88, 24)
        Me.StatusLabel.TabIndex = 22
        Me.StatusLabel.Text = LookupTables5.GetString(393197068)
        '
        'PaymentGrid
        '
        Me.PaymentGrid.AllowSorting = False
        Me.PaymentGrid.BackgroundColor = System.Drawing.SystemColors.Control
        Me.PaymentGrid.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PaymentGrid.CaptionBackColor = System.Drawing.Color.Black
        Me.PaymentGrid.CaptionFont = New System.Drawing.Font(LookupTables3.GetString(393197361), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentGrid.CaptionForeColor = System.Drawing.Color.Yellow
        Me.PaymentGrid.CaptionText = LookupTables.GetString(393197176)
        Me.PaymentGrid.DataMember = StringTables.GetString(1577521140)
        Me.PaymentGrid.Font = New System.Drawing.Font(StringTable.GetString(393197366), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PaymentGrid.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.PaymentGrid.Location = New System.Drawing.Point(0, 200)
        Me.PaymentGrid.Name = StringTable.GetString(393197078)
        Me.PaymentGrid.ReadOnly = True
        Me.PaymentGrid.Size = New System.Drawing.Size(736, 256)
        Me.PaymentGrid.TabIndex = 28
        Me.PaymentGrid.TabStop = False
        '
        'SubmitButton
        '
        Me.SubmitButton.BackColor = System.Drawing.Color.Red
        Me.SubmitButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.SubmitButton.Font = New System.Drawing.Font(StringTable.GetString(393197366), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SubmitButton.Location = New System.Drawing.Point(424, 472)
        Me.SubmitButton.Name = LookupTables.GetString(393197546)
        Me.SubmitButton.Size = New System.Drawing.Size(120, 32)
        Me.SubmitButton.TabIndex = 103
        Me.SubmitButton.Text = StringTable.GetString(393197176)
        '
        'CancelButton
        '
        Me.CancelButton.BackColor = System.Drawing.Color.LimeGreen
        Me.CancelButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CancelButton.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CancelButton.Location = New System.Drawing.Point(192, 472)
        Me.CancelButton.Name = LookupTables4.GetString(393197359)
        Me.CancelButton.Size = New System.Drawing.Size(120, 32)
        Me.CancelButton.TabIndex = 102
        Me.CancelButton.Text = StringTables.GetString(1577520869)
        '
        'PrintButton
        '
        Me.PrintButton.BackColor = System.Drawing.Color.Transparent
        Me.PrintButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.PrintButton.HoverImage = CType(resources.GetObject(LookupTables2.GetString(393197384)), System.Drawing.Image)
        Me.PrintButton.Location = New System.Drawing.Point(320, 520)
        Me.PrintButton.Name = StringTables.GetString(1577521030)
        Me.PrintButton.NormalImage = CType(resources.GetObject(LookupTables5.GetString(393197429)), System.Drawing.Image)
        Me.PrintButton.PressedImage = CType(resources.GetObject(LookupTables.GetString(393197417)), System.Drawing.Image)
        Me.PrintButton.Size = New System.Drawing.Size(100, 32)
        Me.PrintButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.PrintButton.TabIndex = 265
        Me.PrintButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'NameLabel
        '
        Me.NameLabel.Location = New System.Drawing.Point(8, 96)
        Me.NameLabel.Name = LookupTables3.GetString(393197400)
        Me.NameLabel.Size = New System.Drawing.Size(112, 24)
        Me.NameLabel.TabIndex = 266
        Me.NameLabel.Text = LookupTables.GetString(393197183)
        '
        'RecipientLabel
        '
        Me.RecipientLabel.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecipientLabel.ForeColor = System.Drawing.Color.Navy
        Me.RecipientLabel.Location = New System.Drawing.Point(120, 96)
        Me.RecipientLabel.Name = LookupTables4.GetString(393197564)
        Me.RecipientLabel.Size = New System.Drawing.Size(280, 24)
        Me.RecipientLabel.TabIndex = 267
        '
        'PaymentTypeGroup
        '
        Me.PaymentTypeGroup.Controls.Add(Me.DebitRadio)
        Me.PaymentTypeGroup.Controls.Add(Me.ReferenceBox)
        Me.PaymentTypeGroup.Controls.Add(Me.CustomTypeRadio)
        Me.PaymentTypeGroup.Controls.Add(Me.CheckTypeRadio)
        Me.PaymentTypeGroup.Controls.Add(Me.CardTypeRadio)
        Me.PaymentTypeGroup.Controls.Add(Me.CashTypeRadio)
        Me.PaymentTypeGroup.Location = New System.Drawing.Point(424, 48)
        Me.PaymentTypeGroup.Name = LookupTables.GetString(393197182)
        Me.PaymentTypeGroup.Size = New System.Drawing.Size(256, 144)
        Me.PaymentTypeGroup.TabIndex = 268
        Me.PaymentTypeGroup.TabStop = False
        '
        'DebitRadio
        '
        Me.DebitRadio.Font = New System.Drawing.Font(LookupTables5.GetString(393197364), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DebitRadio.Location = New System.Drawing.Point(8, 88)
        Me.DebitRadio.Name = LookupTables4.GetString(393197425)
        Me.DebitRadio.Size = New System.Drawing.Size(120, 24)
        Me.DebitRadio.TabIndex = 77
        Me.DebitRadio.Text = StringTables.GetString(1577520870)
        '
        'ReferenceBox
        '
        Me.ReferenceBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ReferenceBox.Enabled = False
        Me.ReferenceBox.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReferenceBox.Location = New System.Drawing.Point(72, 112)
        Me.ReferenceBox.Name = Lexicon.GetString(393197171)
        Me.ReferenceBox.Size = New System.Drawing.Size(96, 26)
        Me.ReferenceBox.TabIndex = 76
        Me.ReferenceBox.Text = LookupTables.GetString(393197369)
        '
        'CustomTypeRadio
        '
        Me.CustomTypeRadio.Font = New System.Drawing.Font(StringTables.GetString(1577521108), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomTypeRadio.Location = New System.Drawing.Point(8, 112)
        Me.CustomTypeRadio.Name = LookupTables7.GetString(393197354)
        Me.CustomTypeRadio.Size = New System.Drawing.Size(64, 24)
        Me.CustomTypeRadio.TabIndex = 75
        Me.CustomTypeRadio.Text = LookupTables6.GetString(393197064)
        '
        'CheckTypeRadio
        '
        Me.CheckTypeRadio.Font = New System.Drawing.Font(LookupTables3.GetString(393197361), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckTypeRadio.Location = New System.Drawing.Point(8, 64)
        Me.CheckTypeRadio.Name = StringTables.GetString(1577520871)
        Me.CheckTypeRadio.Size = New System.Drawing.Size(144, 24)
        Me.CheckTypeRadio.TabIndex = 73
        Me.CheckTypeRadio.Text = LookupTables2.GetString(393197068)
        '
        'CardTypeRadio
        '
        Me.CardTypeRadio.Font = New System.Drawing.Font(LookupTables7.GetString(393197371), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CardTypeRadio.Location = New System.Drawing.Point(8, 40)
        Me.CardTypeRadio.Name = Lexicon.GetString(393197412)
        Me.CardTypeRadio.Size = New System.Drawing.Size(128, 24)
        Me.CardTypeRadio.TabIndex = 72
        Me.CardTypeRadio.Text = LookupTables5.GetString(393197059)
        '
        'CashTypeRadio
        '
        Me.CashTypeRadio.Checked = True
        Me.CashTypeRadio.Font = New System.Drawing.Font(LookupTables2.GetString(393197372), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CashTypeRadio.Location = New System.Drawing.Point(8, 16)
        Me.CashTypeRadio.Name = StringTable.GetString(393197183)
        Me.CashTypeRadio.Size = New System.Drawing.Size(128, 24)
        Me.CashTypeRadio.TabIndex = 71
        Me.CashTypeRadio.TabStop = True
        Me.CashTypeRadio.Text = LookupTables6.GetString(393197071)
        '
        'AccountNumberBox
        '
        Me.AccountNumberBox.Location = New System.Drawing.Point(128, 472)
        Me.AccountNumberBox.Name = LookupTables4.GetString(393197058)
        Me.AccountNumberBox.Size = New System.Drawing.Size(8, 20)
        Me.AccountNumberBox.TabIndex = 281
        Me.AccountNumberBox.Text = Lexicon.GetString(393197374)
        '
        'TypeOfDebtBox
        '
        Me.TypeOfDebtBox.Location = New System.Drawing.Point(120, 472)
        Me.TypeOfDebtBox.Name = LookupTables.GetString(393197181)
        Me.TypeOfDebtBox.Size = New System.Drawing.Size(8, 20)
        Me.TypeOfDebtBox.TabIndex = 280
        Me.TypeOfDebtBox.Text = LookupTables4.GetString(393197363)
        '
        'OriginalCreditorBox
        '
        Me.OriginalCreditorBox.Location = New System.Drawing.Point(112, 472)
        Me.OriginalCreditorBox.Name = StringTables.GetString(1577520864)
        Me.OriginalCreditorBox.Size = New System.Drawing.Size(8, 20)
        Me.OriginalCreditorBox.TabIndex = 279
        Me.OriginalCreditorBox.Text = LookupTables.GetString(393197369)
        '
        'AssignedToBox
        '
        Me.AssignedToBox.Location = New System.Drawing.Point(104, 472)
        Me.AssignedToBox.Name = StringTable.GetString(393197182)
        Me.AssignedToBox.Size = New System.Drawing.Size(8, 20)
        Me.AssignedToBox.TabIndex = 278
        Me.AssignedToBox.Text = StringTables.GetString(1577521140)
        '
        'ContingencyAmountBox
        '
        Me.ContingencyAmountBox.Location = New System.Drawing.Point(96, 472)
        Me.ContingencyAmountBox.Name = Lexicon.GetString(393197170)
        Me.ContingencyAmountBox.Size = New System.Drawing.Size(8, 20)
        Me.ContingencyAmountBox.TabIndex = 277
        Me.ContingencyAmountBox.Text = StringTable.GetString(393197363)
        '
        'ClientNameBox
        '
        Me.ClientNameBox.Location = New System.Drawing.Point(88, 472)
        Me.ClientNameBox.Name = LookupTables4.GetString(393197543)
        Me.ClientNameBox.Size = New System.Drawing.Size(8, 20)
        Me.ClientNameBox.TabIndex = 276
        Me.ClientNameBox.Text = Lexicon.GetString(393197374)
        '
        'PortfolioBox
        '
        Me.PortfolioBox.Location = New System.Drawing.Point(80, 472)
        Me.PortfolioBox.Name = LookupTables.GetString(393197180)
        Me.PortfolioBox.Size = New System.Drawing.Size(8, 20)
        Me.PortfolioBox.TabIndex = 275
        Me.PortfolioBox.Text = LookupTables4.GetString(393197363)
        '
        'SocialSecurityNumberBox
        '
        Me.SocialSecurityNumberBox.Location = New System.Drawing.Point(72, 472)
        Me.SocialSecurityNumberBox.Name = StringTables.GetString(1577520865)
        Me.SocialSecurityNumberBox.Size = New System.Drawing.Size(8, 20)
        Me.SocialSecurityNumberBox.TabIndex = 274
        Me.SocialSecurityNumberBox.Text = LookupTables.GetString(393197369)
        '
        'FileNumberBox
        '
        Me.FileNumberBox.Location = New System.Drawing.Point(64, 472)
        Me.FileNumberBox.Name = StringTable.GetString(393197181)
        Me.FileNumberBox.Size = New System.Drawing.Size(8, 20)
        Me.FileNumberBox.TabIndex = 273
        Me.FileNumberBox.Text = StringTables.GetString(1577521140)
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(56, 472)
        Me.IdBox.Name = Lexicon.GetString(393197460)
        Me.IdBox.Size = New System.Drawing.Size(8, 20)
        Me.IdBox.TabIndex = 272
        Me.IdBox.Text = StringTable.GetString(393197363)
        '
        'CurrentBalanceBox
        '
        Me.CurrentBalanceBox.Location = New System.Drawing.Point(32, 472)
        Me.CurrentBalanceBox.Name = LookupTables4.GetString(393197057)
        Me.CurrentBalanceBox.Size = New System.Drawing.Size(8, 20)
        Me.CurrentBalanceBox.TabIndex = 271
        Me.CurrentBalanceBox.Text = Lexicon.GetString(393197374)
        '
        'LastNameBox
        '
        Me.LastNameBox.Location = New System.Drawing.Point(48, 472)
        Me.LastNameBox.Name = LookupTables.GetString(393197171)
        Me.LastNameBox.Size = New System.Drawing.Size(8, 20)
        Me.LastNameBox.TabIndex = 270
        Me.LastNameBox.Text = LookupTables4.GetString(393197363)
        '
        'FirstNameBox
        '
        Me.FirstNameBox.Location = New System.Drawing.Point(40, 472)
        Me.FirstNameBox.Name = StringTables.GetString(1577520866)
        Me.FirstNameBox.Size = New System.Drawing.Size(8, 20)
        Me.FirstNameBox.TabIndex = 269
        Me.FirstNameBox.Text = LookupTables.GetString(393197369)
        '
        'MakePayableToZipBox
        '
        Me.MakePayableToZipBox.Location = New System.Drawing.Point(64, 504)
        Me.MakePayableToZipBox.Name = StringTable.GetString(393197180)
        Me.MakePayableToZipBox.Size = New System.Drawing.Size(8, 20)
        Me.MakePayableToZipBox.TabIndex = 286
        Me.MakePayableToZipBox.Text = StringTables.GetString(1577521140)
        '
        'MakePayableToStateBox
        '
        Me.MakePayableToStateBox.Location = New System.Drawing.Point(56, 504)
        Me.MakePayableToStateBox.Name = Lexicon.GetString(393197169)
        Me.MakePayableToStateBox.Size = New System.Drawing.Size(8, 20)
        Me.MakePayableToStateBox.TabIndex = 285
        Me.MakePayableToStateBox.Text = StringTable.GetString(393197363)
        '
        'MakePayableToCityBox
        '
        Me.MakePayableToCityBox.Location = New System.Drawing.Point(48, 504)
        Me.MakePayableToCityBox.Name = LookupTables4.GetString(393197056)
        Me.MakePayableToCityBox.Size = New System.Drawing.Size(8, 20)
        Me.MakePayableToCityBox.TabIndex = 284
        Me.MakePayableToCityBox.Text = Lexicon.GetString(393197374)
        '
        'MakePayableToAddressBox
        '
        Me.MakePayableToAddressBox.Location = New System.Drawing.Point(40, 504)
        Me.MakePayableToAddressBox.Name = LookupTables.GetString(393197170)
        Me.MakePayableToAddressBox.Size = New System.Drawing.Size(8, 20)
        Me.MakePayableToAddressBox.TabIndex = 283
        Me.MakePayableToAddressBox.Text = LookupTables4.GetString(393197363)
        '
        'MakePayableToNameBox
        '
        Me.MakePayableToNameBox.Location = New System.Drawing.Point(32, 504)
        Me.MakePayableToNameBox.Name = StringTables.GetString(1577520867)
        Me.MakePayableToNameBox.Size = New System.Drawing.Size(8, 20)
        Me.MakePayableToNameBox.TabIndex = 282
        Me.MakePayableToNameBox.Text = LookupTables.GetString(393197369)
        '
        'ZipBox
        '
        Me.ZipBox.Location = New System.Drawing.Point(112, 504)
        Me.ZipBox.Name = StringTable.GetString(393197171)
        Me.ZipBox.Size = New System.Drawing.Size(8, 20)
        Me.ZipBox.TabIndex = 291
        Me.ZipBox.Text = StringTables.GetString(1577521140)
        '
        'AddressBox
        '
        Me.AddressBox.Location = New System.Drawing.Point(88, 504)
        Me.AddressBox.Name = Lexicon.GetString(393197168)
        Me.AddressBox.Size = New System.Drawing.Size(8, 20)
        Me.AddressBox.TabIndex = 288
        Me.AddressBox.Text = StringTable.GetString(393197363)
        '
        'PaymentIdBox
        '
        Me.PaymentIdBox.Location = New System.Drawing.Point(80, 504)
        Me.PaymentIdBox.Name = LookupTables4.GetString(393197063)
        Me.PaymentIdBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentIdBox.TabIndex = 287
        Me.PaymentIdBox.Text = Lexicon.GetString(393197374)
        '
        'StateBox
        '
        Me.StateBox.Location = New System.Drawing.Point(104, 504)
        Me.StateBox.Name = LookupTables.GetString(393197169)
        Me.StateBox.Size = New System.Drawing.Size(8, 20)
        Me.StateBox.TabIndex = 290
        Me.StateBox.Text = LookupTables4.GetString(393197363)
        '
        'CityBox
        '
        Me.CityBox.Location = New System.Drawing.Point(96, 504)
        Me.CityBox.Name = StringTables.GetString(1577520876)
        Me.CityBox.Size = New System.Drawing.Size(8, 20)
        Me.CityBox.TabIndex = 289
        Me.CityBox.Text = LookupTables.GetString(393197369)
        '
        'PaymentStatusBox
        '
        Me.PaymentStatusBox.Location = New System.Drawing.Point(120, 504)
        Me.PaymentStatusBox.Name = StringTable.GetString(393197170)
        Me.PaymentStatusBox.Size = New System.Drawing.Size(8, 20)
        Me.PaymentStatusBox.TabIndex = 292
        Me.PaymentStatusBox.Text = StringTables.GetString(1577521140)
        '
        'ContentPanel
        '
        Me.ContentPanel.Location = New System.Drawing.Point(16, 464)
        Me.ContentPanel.Name = Lexicon.GetString(393197558)
        Me.ContentPanel.Size = New System.Drawing.Size(128, 72)
        Me.ContentPanel.TabIndex = 293
        '
        'PaymentEntryForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(738, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.ContentPanel)
        Me.Controls.Add(Me.PaymentStatusBox)
        Me.Controls.Add(Me.ZipBox)
        Me.Controls.Add(Me.AddressBox)
        Me.Controls.Add(Me.PaymentIdBox)
        Me.Controls.Add(Me.StateBox)
        Me.Controls.Add(Me.CityBox)
        Me.Controls.Add(Me.MakePayableToZipBox)
        Me.Controls.Add(Me.MakePayableToStateBox)
        Me.Controls.Add(Me.MakePayableToCityBox)
        Me.Controls.Add(Me.MakePayableToAddressBox)
        Me.Controls.Add(Me.MakePayableToNameBox)
        Me.Controls.Add(Me.AccountNumberBox)
        Me.Controls.Add(Me.TypeOfDebtBox)
        Me.Controls.Add(Me.OriginalCreditorBox)
        Me.Controls.Add(Me.AssignedToBox)
        Me.Controls.Add(Me.ContingencyAmountBox)
        Me.Controls.Add(Me.ClientNameBox)
        Me.Controls.Add(Me.PortfolioBox)
        Me.Controls.Add(Me.SocialSecurityNumberBox)
        Me.Controls.Add(Me.FileNumberBox)
        Me.Controls.Add(Me.IdBox)
        Me.Controls.Add(Me.CurrentBalanceBox)
        Me.Controls.Add(Me.LastNameBox)
        Me.Controls.Add(Me.FirstNameBox)
        Me.Controls.Add(Me.PaymentTypeGroup)
        Me.Controls.Add(Me.RecipientLabel)
        Me.Controls.Add(Me.NameLabel)
        Me.Controls.Add(Me.PrintButton)
        Me.Controls.Add(Me.SubmitButton)
        Me.Controls.Add(Me.CancelButton)
        Me.Controls.Add(Me.PaymentGrid)
        Me.Controls.Add(Me.AmountBox)
        Me.Controls.Add(Me.SeparatorLabel)
        Me.Controls.Add(Me.StatusLabel)
        Me.Controls.Add(Me.PaymentHeaderLabel)
        Me.Controls.Add(Me.DueDatePicker)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = LookupTables3.GetString(393197177)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables5.GetString(393197058)
        CType(Me.PaymentGrid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PaymentTypeGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
