Imports App.Text

Namespace App.Forms
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RecordForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WordsLabel As System.Windows.Forms.Label
    Friend WithEvents ReasonLabel As System.Windows.Forms.Label
    Friend WithEvents TypeBox As System.Windows.Forms.TextBox
    Friend WithEvents NoteBox As System.Windows.Forms.TextBox
    Friend WithEvents EntryGroup As System.Windows.Forms.GroupBox
    Friend WithEvents StatusBox As System.Windows.Forms.TextBox
    Friend WithEvents SearchButton As System.Windows.Forms.Button
    Friend WithEvents SaveButton As VbPowerPack.ImageButton
    Friend WithEvents ItemBox As System.Windows.Forms.TextBox
    Friend WithEvents CodeLabel As System.Windows.Forms.Label
    Friend WithEvents ItemGroup As System.Windows.Forms.GroupBox
    Friend WithEvents NumberLabel As System.Windows.Forms.Label
    Friend WithEvents AmountLabel As System.Windows.Forms.Label
    Friend WithEvents ResultBox As System.Windows.Forms.TextBox
    Friend WithEvents DescriptionBox As System.Windows.Forms.TextBox
    Friend WithEvents NameLabel As System.Windows.Forms.Label
    Friend WithEvents SeparatorLabel As System.Windows.Forms.Label
    Friend WithEvents ThirdRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ExpiryLabel As System.Windows.Forms.Label
    Friend WithEvents FifthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CustomBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountBox As System.Windows.Forms.TextBox
    Friend WithEvents FourthRadio As System.Windows.Forms.RadioButton
    Friend WithEvents ModeGroup As System.Windows.Forms.GroupBox
    Friend WithEvents ReasonGroup As System.Windows.Forms.GroupBox
    Friend WithEvents DateBox As System.Windows.Forms.TextBox
    Friend WithEvents QuantityBox As System.Windows.Forms.TextBox
    Friend WithEvents DisplayLabel As System.Windows.Forms.Label
    Friend WithEvents DatePicker As System.Windows.Forms.DateTimePicker
    Friend WithEvents ItemLabel As System.Windows.Forms.Label
    Friend WithEvents NoteLabel As System.Windows.Forms.Label
    Friend WithEvents PayeeLabel As System.Windows.Forms.Label
    Friend WithEvents RecordLabel As System.Windows.Forms.Label
    Friend WithEvents CloseButton As VbPowerPack.ImageButton
    Friend WithEvents SecondRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CountLabel As System.Windows.Forms.Label
    Friend WithEvents FirstRadio As System.Windows.Forms.RadioButton
    Friend WithEvents CodeBox As System.Windows.Forms.TextBox
    Friend WithEvents DateTitleLabel As System.Windows.Forms.Label
    Friend WithEvents NumberBox As System.Windows.Forms.TextBox
    Friend WithEvents AmountBoxUnused As System.Windows.Forms.TextBox
    Friend WithEvents RemarkBox As System.Windows.Forms.TextBox
    Friend WithEvents StatusLabel As System.Windows.Forms.Label

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(RecordForm))
        Me.EntryGroup = New System.Windows.Forms.GroupBox
        Me.AmountBox = New System.Windows.Forms.TextBox
        Me.SeparatorLabel = New System.Windows.Forms.Label
        Me.AmountLabel = New System.Windows.Forms.Label
        Me.AmountBoxUnused = New System.Windows.Forms.TextBox
        Me.PayeeLabel = New System.Windows.Forms.Label
        Me.CodeBox = New System.Windows.Forms.TextBox
        Me.RecordLabel = New System.Windows.Forms.Label
        Me.NumberBox = New System.Windows.Forms.TextBox
        Me.NumberLabel = New System.Windows.Forms.Label
        Me.DatePicker = New System.Windows.Forms.DateTimePicker
        Me.DateTitleLabel = New System.Windows.Forms.Label
        Me.ItemGroup = New System.Windows.Forms.GroupBox
        Me.TypeBox = New System.Windows.Forms.TextBox
        Me.CodeLabel = New System.Windows.Forms.Label
        Me.ItemBox = New System.Windows.Forms.TextBox
        Me.ItemLabel = New System.Windows.Forms.Label
        Me.DescriptionBox = New System.Windows.Forms.TextBox
        Me.CountLabel = New System.Windows.Forms.Label
        Me.QuantityBox = New System.Windows.Forms.TextBox
        Me.NameLabel = New System.Windows.Forms.Label
        Me.RemarkBox = New System.Windows.Forms.TextBox
        Me.StatusLabel = New System.Windows.Forms.Label
        Me.ModeGroup = New System.Windows.Forms.GroupBox
        Me.FourthRadio = New System.Windows.Forms.RadioButton
        Me.CustomBox = New System.Windows.Forms.TextBox
        Me.FifthRadio = New System.Windows.Forms.RadioButton
        Me.ThirdRadio = New System.Windows.Forms.RadioButton
        Me.SecondRadio = New System.Windows.Forms.RadioButton
        Me.FirstRadio = New System.Windows.Forms.RadioButton
        Me.ReasonGroup = New System.Windows.Forms.GroupBox
        Me.SearchButton = New System.Windows.Forms.Button
        Me.ResultBox = New System.Windows.Forms.TextBox
        Me.ExpiryLabel = New System.Windows.Forms.Label
        Me.StatusBox = New System.Windows.Forms.TextBox
        Me.DisplayLabel = New System.Windows.Forms.Label
        Me.NoteBox = New System.Windows.Forms.TextBox
        Me.NoteLabel = New System.Windows.Forms.Label
        Me.DateBox = New System.Windows.Forms.TextBox
        Me.ReasonLabel = New System.Windows.Forms.Label
        Me.WordsLabel = New System.Windows.Forms.Label
        Me.CloseButton = New VbPowerPack.ImageButton
        Me.SaveButton = New VbPowerPack.ImageButton
        Me.EntryGroup.SuspendLayout()
        Me.ItemGroup.SuspendLayout()
        Me.ModeGroup.SuspendLayout()
        Me.ReasonGroup.SuspendLayout()
        Me.SuspendLayout()
        '
        'EntryGroup
        '
        Me.EntryGroup.Controls.Add(Me.AmountBox)
        Me.EntryGroup.Controls.Add(Me.SeparatorLabel)
        Me.EntryGroup.Controls.Add(Me.AmountLabel)
        Me.EntryGroup.Controls.Add(Me.AmountBoxUnused)
        Me.EntryGroup.Controls.Add(Me.PayeeLabel)
        Me.EntryGroup.Controls.Add(Me.CodeBox)
        Me.EntryGroup.Controls.Add(Me.RecordLabel)
        Me.EntryGroup.Controls.Add(Me.NumberBox)
        Me.EntryGroup.Controls.Add(Me.NumberLabel)
        Me.EntryGroup.Controls.Add(Me.DatePicker)
        Me.EntryGroup.Controls.Add(Me.DateTitleLabel)
        Me.EntryGroup.Location = New System.Drawing.Point(8, 16)
        Me.EntryGroup.Name = StringDecryptor2.GetString(41961981)
        Me.EntryGroup.Size = New System.Drawing.Size(312, 208)
        Me.EntryGroup.TabIndex = 1
        Me.EntryGroup.TabStop = False
        '
        'AmountBox
        '
        Me.AmountBox.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBox.Location = New System.Drawing.Point(120, 176)
        Me.AmountBox.Name = LookupTables2.Decode(41961559)
        Me.AmountBox.Size = New System.Drawing.Size(112, 26)
        Me.AmountBox.TabIndex = 20
        Me.AmountBox.Text = LookupTables4.Decode(41961805)
        '
        'SeparatorLabel
        '
        Me.SeparatorLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SeparatorLabel.Location = New System.Drawing.Point(104, 176)
        Me.SeparatorLabel.Name = StringDecryptor.DecryptString(41961920)
        Me.SeparatorLabel.Size = New System.Drawing.Size(16, 24)
        Me.SeparatorLabel.TabIndex = 19
        Me.SeparatorLabel.Text = StringDecoder3.DecodeString(41961977)
        '
        'AmountLabel
        '
        Me.AmountLabel.BackColor = System.Drawing.Color.Lime
        Me.AmountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.AmountLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountLabel.Location = New System.Drawing.Point(8, 176)
        Me.AmountLabel.Name = StringDecryptor.DecryptString(41961762)
        Me.AmountLabel.Size = New System.Drawing.Size(88, 24)
        Me.AmountLabel.TabIndex = 18
        Me.AmountLabel.Text = StringDecoder3.DecodeString(41961486)
        '
        'AmountBoxUnused
        '
        Me.AmountBoxUnused.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.AmountBoxUnused.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AmountBoxUnused.Location = New System.Drawing.Point(176, 96)
        Me.AmountBoxUnused.MaxLength = 9
        Me.AmountBoxUnused.Name = LookupTables3.DecodeString(41961745)
        Me.AmountBoxUnused.Size = New System.Drawing.Size(120, 26)
        Me.AmountBoxUnused.TabIndex = 13
        Me.AmountBoxUnused.Text = StringDecryptor.DecryptString(41961799)
        '
        'PayeeLabel
        '
        Me.PayeeLabel.BackColor = System.Drawing.Color.LightGray
        Me.PayeeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PayeeLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PayeeLabel.Location = New System.Drawing.Point(8, 96)
        Me.PayeeLabel.Name = StringTable.Decode(41961851)
        Me.PayeeLabel.Size = New System.Drawing.Size(168, 24)
        Me.PayeeLabel.TabIndex = 12
        Me.PayeeLabel.Text = StringDecryptor.DecryptString(41961594)
        '
        'CodeBox
        '
        Me.CodeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CodeBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeBox.Location = New System.Drawing.Point(128, 128)
        Me.CodeBox.Name = StringDecoder.GetString(41961740)
        Me.CodeBox.Size = New System.Drawing.Size(168, 26)
        Me.CodeBox.TabIndex = 11
        Me.CodeBox.Text = LookupTables.Decode(41961839)
        '
        'RecordLabel
        '
        Me.RecordLabel.BackColor = System.Drawing.Color.LightGray
        Me.RecordLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RecordLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RecordLabel.Location = New System.Drawing.Point(8, 128)
        Me.RecordLabel.Name = LookupTables4.Decode(41961964)
        Me.RecordLabel.Size = New System.Drawing.Size(120, 24)
        Me.RecordLabel.TabIndex = 10
        Me.RecordLabel.Text = LookupTables.Decode(41961473)
        '
        'NumberBox
        '
        Me.NumberBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NumberBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberBox.Location = New System.Drawing.Point(128, 64)
        Me.NumberBox.Name = StringDecoder2.GetString(41961741)
        Me.NumberBox.Size = New System.Drawing.Size(104, 26)
        Me.NumberBox.TabIndex = 9
        Me.NumberBox.Text = StringDecoder.GetString(41961796)
        '
        'NumberLabel
        '
        Me.NumberLabel.BackColor = System.Drawing.Color.LightGray
        Me.NumberLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NumberLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumberLabel.Location = New System.Drawing.Point(8, 64)
        Me.NumberLabel.Name = LookupTables.Decode(41961735)
        Me.NumberLabel.Size = New System.Drawing.Size(120, 24)
        Me.NumberLabel.TabIndex = 8
        Me.NumberLabel.Text = StringDecoder3.DecodeString(41961487)
        '
        'DatePicker
        '
        Me.DatePicker.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatePicker.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.DatePicker.Location = New System.Drawing.Point(136, 24)
        Me.DatePicker.Name = StringTable.Decode(41961484)
        Me.DatePicker.Size = New System.Drawing.Size(104, 22)
        Me.DatePicker.TabIndex = 7
        Me.DatePicker.TabStop = False
        '
        'DateTitleLabel
        '
        Me.DateTitleLabel.BackColor = System.Drawing.Color.Yellow
        Me.DateTitleLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DateTitleLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTitleLabel.Location = New System.Drawing.Point(8, 24)
        Me.DateTitleLabel.Name = LookupTables2.Decode(41961925)
        Me.DateTitleLabel.Size = New System.Drawing.Size(128, 24)
        Me.DateTitleLabel.TabIndex = 6
        Me.DateTitleLabel.Text = LookupTables.Decode(41961474)
        '
        'ItemGroup
        '
        Me.ItemGroup.Controls.Add(Me.TypeBox)
        Me.ItemGroup.Controls.Add(Me.CodeLabel)
        Me.ItemGroup.Controls.Add(Me.ItemBox)
        Me.ItemGroup.Controls.Add(Me.ItemLabel)
        Me.ItemGroup.Controls.Add(Me.DescriptionBox)
        Me.ItemGroup.Controls.Add(Me.CountLabel)
        Me.ItemGroup.Controls.Add(Me.QuantityBox)
        Me.ItemGroup.Controls.Add(Me.NameLabel)
        Me.ItemGroup.Controls.Add(Me.RemarkBox)
        Me.ItemGroup.Controls.Add(Me.StatusLabel)
        Me.ItemGroup.Location = New System.Drawing.Point(8, 272)
        Me.ItemGroup.Name = StringDecoder3.DecodeString(41961567)
        Me.ItemGroup.Size = New System.Drawing.Size(312, 184)
        Me.ItemGroup.TabIndex = 2
        Me.ItemGroup.TabStop = False
        '
        'TypeBox
        '
        Me.TypeBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TypeBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeBox.Location = New System.Drawing.Point(120, 144)
        Me.TypeBox.Name = LookupTables3.DecodeString(41961519)
        Me.TypeBox.Size = New System.Drawing.Size(64, 26)
        Me.TypeBox.TabIndex = 22
        Me.TypeBox.Text = StringDecryptor.DecryptString(41961799)
        '
        'CodeLabel
        '
        Me.CodeLabel.BackColor = System.Drawing.Color.LightGray
        Me.CodeLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CodeLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CodeLabel.Location = New System.Drawing.Point(8, 144)
        Me.CodeLabel.Name = LookupTables3.DecodeString(41961590)
        Me.CodeLabel.Size = New System.Drawing.Size(112, 24)
        Me.CodeLabel.TabIndex = 21
        Me.CodeLabel.Text = StringDecryptor.DecryptString(41961595)
        '
        'ItemBox
        '
        Me.ItemBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.ItemBox.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemBox.Location = New System.Drawing.Point(120, 112)
        Me.ItemBox.Name = StringDecryptor.DecryptString(41961476)
        Me.ItemBox.Size = New System.Drawing.Size(64, 26)
        Me.ItemBox.TabIndex = 20
        Me.ItemBox.Text = StringDecoder3.DecodeString(41961823)
        '
        'ItemLabel
        '
        Me.ItemLabel.BackColor = System.Drawing.Color.LightGray
        Me.ItemLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ItemLabel.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ItemLabel.Location = New System.Drawing.Point(8, 112)
        Me.ItemLabel.Name = LookupTables2.Decode(41961594)
        Me.ItemLabel.Size = New System.Drawing.Size(112, 24)
        Me.ItemLabel.TabIndex = 19
        Me.ItemLabel.Text = LookupTables4.Decode(41961478)
        '
        'DescriptionBox
        '
        Me.DescriptionBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DescriptionBox.Font = New System.Drawing.Font(LookupTables2.Decode(41961846), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DescriptionBox.Location = New System.Drawing.Point(120, 80)
        Me.DescriptionBox.Name = LookupTables4.Decode(41961479)
        Me.DescriptionBox.Size = New System.Drawing.Size(176, 26)
        Me.DescriptionBox.TabIndex = 18
        Me.DescriptionBox.Text = StringDecoder2.GetString(41961792)
        '
        'CountLabel
        '
        Me.CountLabel.BackColor = System.Drawing.Color.LightGray
        Me.CountLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CountLabel.Font = New System.Drawing.Font(LookupTables3.DecodeString(41961796), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CountLabel.Location = New System.Drawing.Point(8, 80)
        Me.CountLabel.Name = LookupTables4.Decode(41961472)
        Me.CountLabel.Size = New System.Drawing.Size(112, 24)
        Me.CountLabel.TabIndex = 17
        Me.CountLabel.Text = LookupTables.Decode(41961475)
        '
        'QuantityBox
        '
        Me.QuantityBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.QuantityBox.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.QuantityBox.Location = New System.Drawing.Point(120, 48)
        Me.QuantityBox.Name = LookupTables.Decode(41961880)
        Me.QuantityBox.Size = New System.Drawing.Size(176, 26)
        Me.QuantityBox.TabIndex = 16
        Me.QuantityBox.Text = StringDecoder.GetString(41961796)
        '
        'NameLabel
        '
        Me.NameLabel.BackColor = System.Drawing.Color.LightGray
        Me.NameLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameLabel.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NameLabel.Location = New System.Drawing.Point(8, 48)
        Me.NameLabel.Name = LookupTables.Decode(41961935)
        Me.NameLabel.Size = New System.Drawing.Size(112, 24)
        Me.NameLabel.TabIndex = 15
        Me.NameLabel.Text = StringDecryptor2.GetString(41961970)
        '
        'RemarkBox
        '
        Me.RemarkBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.RemarkBox.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RemarkBox.Location = New System.Drawing.Point(120, 16)
        Me.RemarkBox.Name = StringDecryptor2.GetString(41961583)
        Me.RemarkBox.Size = New System.Drawing.Size(176, 26)
        Me.RemarkBox.TabIndex = 13
        Me.RemarkBox.Text = LookupTables3.DecodeString(41961797)
        '
        'StatusLabel
        '
        Me.StatusLabel.BackColor = System.Drawing.Color.LightGray
        Me.StatusLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.StatusLabel.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusLabel.Location = New System.Drawing.Point(8, 16)
        Me.StatusLabel.Name = StringDecryptor2.GetString(41961759)
        Me.StatusLabel.Size = New System.Drawing.Size(112, 24)
        Me.StatusLabel.TabIndex = 12
        Me.StatusLabel.Text = StringTable.Decode(41961485)
        '
        'ModeGroup
        '
        Me.ModeGroup.Controls.Add(Me.FourthRadio)
        Me.ModeGroup.Controls.Add(Me.CustomBox)
        Me.ModeGroup.Controls.Add(Me.FifthRadio)
        Me.ModeGroup.Controls.Add(Me.ThirdRadio)
        Me.ModeGroup.Controls.Add(Me.SecondRadio)
        Me.ModeGroup.Controls.Add(Me.FirstRadio)
        Me.ModeGroup.Location = New System.Drawing.Point(328, 16)
        Me.ModeGroup.Name = LookupTables4.Decode(41961473)
        Me.ModeGroup.Size = New System.Drawing.Size(352, 208)
        Me.ModeGroup.TabIndex = 166
        Me.ModeGroup.TabStop = False
        '
        'FourthRadio
        '
        Me.FourthRadio.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FourthRadio.Location = New System.Drawing.Point(16, 120)
        Me.FourthRadio.Name = StringDecoder2.GetString(41961476)
        Me.FourthRadio.Size = New System.Drawing.Size(120, 24)
        Me.FourthRadio.TabIndex = 77
        Me.FourthRadio.Text = StringDecoder.GetString(41961473)
        '
        'CustomBox
        '
        Me.CustomBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CustomBox.Enabled = False
        Me.CustomBox.Font = New System.Drawing.Font(StringDecoder.GetString(41961808), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomBox.Location = New System.Drawing.Point(80, 144)
        Me.CustomBox.Name = LookupTables.Decode(41961484)
        Me.CustomBox.Size = New System.Drawing.Size(104, 26)
        Me.CustomBox.TabIndex = 76
        Me.CustomBox.Text = StringDecryptor2.GetString(41961846)
        '
        'FifthRadio
        '
        Me.FifthRadio.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FifthRadio.Location = New System.Drawing.Point(16, 144)
        Me.FifthRadio.Name = StringDecoder2.GetString(41961477)
        Me.FifthRadio.Size = New System.Drawing.Size(64, 24)
        Me.FifthRadio.TabIndex = 75
        Me.FifthRadio.Text = StringDecoder.GetString(41961878)
        '
        'ThirdRadio
        '
        Me.ThirdRadio.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThirdRadio.Location = New System.Drawing.Point(16, 96)
        Me.ThirdRadio.Name = StringDecoder2.GetString(41961478)
        Me.ThirdRadio.Size = New System.Drawing.Size(144, 24)
        Me.ThirdRadio.TabIndex = 73
        Me.ThirdRadio.Text = LookupTables4.Decode(41961474)
        '
        'SecondRadio
        '
        Me.SecondRadio.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecondRadio.Location = New System.Drawing.Point(16, 72)
        Me.SecondRadio.Name = LookupTables2.Decode(41961595)
        Me.SecondRadio.Size = New System.Drawing.Size(128, 24)
        Me.SecondRadio.TabIndex = 72
        Me.SecondRadio.Text = StringDecoder3.DecodeString(41961480)
        '
        'FirstRadio
        '
        Me.FirstRadio.Checked = True
        Me.FirstRadio.Font = New System.Drawing.Font(StringDecryptor.DecryptString(41961854), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirstRadio.Location = New System.Drawing.Point(16, 48)
        Me.FirstRadio.Name = StringDecoder3.DecodeString(41961812)
        Me.FirstRadio.Size = New System.Drawing.Size(128, 24)
        Me.FirstRadio.TabIndex = 71
        Me.FirstRadio.TabStop = True
        Me.FirstRadio.Text = LookupTables4.Decode(41961475)
        '
        'ReasonGroup
        '
        Me.ReasonGroup.Controls.Add(Me.SearchButton)
        Me.ReasonGroup.Controls.Add(Me.ResultBox)
        Me.ReasonGroup.Controls.Add(Me.ExpiryLabel)
        Me.ReasonGroup.Controls.Add(Me.StatusBox)
        Me.ReasonGroup.Controls.Add(Me.DisplayLabel)
        Me.ReasonGroup.Controls.Add(Me.NoteBox)
        Me.ReasonGroup.Controls.Add(Me.NoteLabel)
        Me.ReasonGroup.Controls.Add(Me.DateBox)
        Me.ReasonGroup.Controls.Add(Me.ReasonLabel)
        Me.ReasonGroup.Location = New System.Drawing.Point(328, 240)
        Me.ReasonGroup.Name = StringDecoder3.DecodeString(41961481)
        Me.ReasonGroup.Size = New System.Drawing.Size(352, 216)
        Me.ReasonGroup.TabIndex = 167
        Me.ReasonGroup.TabStop = False
        '
        'SearchButton
        '
        Me.SearchButton.BackColor = System.Drawing.Color.Cyan
        Me.SearchButton.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.SearchButton.Location = New System.Drawing.Point(208, 176)
        Me.SearchButton.Name = StringDecoder3.DecodeString(41961482)
        Me.SearchButton.Size = New System.Drawing.Size(48, 24)
        Me.SearchButton.TabIndex = 345
        Me.SearchButton.Text = LookupTables2.Decode(41961476)
        '
        'ResultBox
        '
        Me.ResultBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResultBox.Location = New System.Drawing.Point(104, 176)
        Me.ResultBox.Name = LookupTables3.DecodeString(41961512)
        Me.ResultBox.ReadOnly = True
        Me.ResultBox.Size = New System.Drawing.Size(104, 26)
        Me.ResultBox.TabIndex = 344
        Me.ResultBox.Text = StringTable.Decode(41961797)
        '
        'ExpiryLabel
        '
        Me.ExpiryLabel.BackColor = System.Drawing.Color.LightGray
        Me.ExpiryLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ExpiryLabel.Font = New System.Drawing.Font(LookupTables4.Decode(41961847), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpiryLabel.Location = New System.Drawing.Point(8, 176)
        Me.ExpiryLabel.Name = StringDecryptor2.GetString(41961481)
        Me.ExpiryLabel.Size = New System.Drawing.Size(96, 24)
        Me.ExpiryLabel.TabIndex = 23
        Me.ExpiryLabel.Text = StringTable.Decode(41961486)
        '
        'StatusBox
        '
        Me.StatusBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.StatusBox.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusBox.Location = New System.Drawing.Point(104, 112)
        Me.StatusBox.Name = StringTable.Decode(41961487)
        Me.StatusBox.Size = New System.Drawing.Size(72, 26)
        Me.StatusBox.TabIndex = 20
        Me.StatusBox.Text = LookupTables2.Decode(41961798)
        '
        'DisplayLabel
        '
        Me.DisplayLabel.BackColor = System.Drawing.Color.LightGray
        Me.DisplayLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DisplayLabel.Font = New System.Drawing.Font(LookupTables.Decode(41961853), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DisplayLabel.Location = New System.Drawing.Point(8, 112)
        Me.DisplayLabel.Name = StringDecoder3.DecodeString(41961483)
        Me.DisplayLabel.Size = New System.Drawing.Size(96, 24)
        Me.DisplayLabel.TabIndex = 19
        Me.DisplayLabel.Text = StringDecoder2.GetString(41961479)
        '
        'NoteBox
        '
        Me.NoteBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NoteBox.Font = New System.Drawing.Font(StringDecoder3.DecodeString(41961743), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteBox.Location = New System.Drawing.Point(104, 80)
        Me.NoteBox.Name = StringDecoder2.GetString(41961472)
        Me.NoteBox.Size = New System.Drawing.Size(184, 26)
        Me.NoteBox.TabIndex = 18
        Me.NoteBox.Text = LookupTables4.Decode(41961805)
        '
        'NoteLabel
        '
        Me.NoteLabel.BackColor = System.Drawing.Color.LightGray
        Me.NoteLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoteLabel.Font = New System.Drawing.Font(StringDecryptor2.GetString(41961747), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoteLabel.Location = New System.Drawing.Point(8, 80)
        Me.NoteLabel.Name = StringDecoder2.GetString(41961473)
        Me.NoteLabel.Size = New System.Drawing.Size(96, 24)
        Me.NoteLabel.TabIndex = 17
        Me.NoteLabel.Text = StringDecoder.GetString(41961474)
        '
        'DateBox
        '
        Me.DateBox.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.DateBox.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateBox.Location = New System.Drawing.Point(104, 48)
        Me.DateBox.Name = StringDecoder.GetString(41961475)
        Me.DateBox.Size = New System.Drawing.Size(184, 26)
        Me.DateBox.TabIndex = 13
        Me.DateBox.Text = LookupTables.Decode(41961839)
        '
        'ReasonLabel
        '
        Me.ReasonLabel.BackColor = System.Drawing.Color.LightGray
        Me.ReasonLabel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReasonLabel.Font = New System.Drawing.Font(StringTable.Decode(41961823), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReasonLabel.Location = New System.Drawing.Point(8, 48)
        Me.ReasonLabel.Name = StringDecoder.GetString(41961484)
        Me.ReasonLabel.Size = New System.Drawing.Size(96, 24)
        Me.ReasonLabel.TabIndex = 12
        Me.ReasonLabel.Text = LookupTables3.DecodeString(41961513)
        '
        'WordsLabel
        '
        Me.WordsLabel.Font = New System.Drawing.Font(StringDecoder2.GetString(41961820), 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.WordsLabel.Location = New System.Drawing.Point(8, 240)
        Me.WordsLabel.Name = LookupTables3.DecodeString(41961514)
        Me.WordsLabel.Size = New System.Drawing.Size(312, 32)
        Me.WordsLabel.TabIndex = 393
        Me.WordsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'CloseButton
        '
        Me.CloseButton.BackColor = System.Drawing.Color.Transparent
        Me.CloseButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CloseButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.CloseButton.HoverImage = CType(resources.GetObject(StringDecoder2.GetString(41961917)), System.Drawing.Image)
        Me.CloseButton.Location = New System.Drawing.Point(344, 488)
        Me.CloseButton.Name = LookupTables4.Decode(41961733)
        Me.CloseButton.NormalImage = CType(resources.GetObject(StringDecoder.GetString(41961743)), System.Drawing.Image)
        Me.CloseButton.PressedImage = CType(resources.GetObject(StringDecryptor2.GetString(41961754)), System.Drawing.Image)
        Me.CloseButton.Size = New System.Drawing.Size(100, 32)
        Me.CloseButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.CloseButton.TabIndex = 396
        Me.CloseButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'SaveButton
        '
        Me.SaveButton.BackColor = System.Drawing.Color.Transparent
        Me.SaveButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SaveButton.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.SaveButton.HoverImage = CType(resources.GetObject(LookupTables.Decode(41961750)), System.Drawing.Image)
        Me.SaveButton.Location = New System.Drawing.Point(224, 488)
        Me.SaveButton.Name = StringDecoder.GetString(41961751)
        Me.SaveButton.NormalImage = CType(resources.GetObject(StringDecryptor2.GetString(41961765)), System.Drawing.Image)
        Me.SaveButton.PressedImage = CType(resources.GetObject(StringDecryptor.DecryptString(41961738)), System.Drawing.Image)
        Me.SaveButton.Size = New System.Drawing.Size(100, 32)
        Me.SaveButton.SizeMode = CType(1, VbPowerPack.ImageButtonSizeMode)
        Me.SaveButton.TabIndex = 395
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'RecordForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(682, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.CloseButton)
        Me.Controls.Add(Me.SaveButton)
        Me.Controls.Add(Me.WordsLabel)
        Me.Controls.Add(Me.ReasonGroup)
        Me.Controls.Add(Me.ModeGroup)
        Me.Controls.Add(Me.ItemGroup)
        Me.Controls.Add(Me.EntryGroup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = StringDecryptor2.GetString(41961482)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = LookupTables.Decode(41961485)
        Me.EntryGroup.ResumeLayout(False)
        Me.ItemGroup.ResumeLayout(False)
        Me.ModeGroup.ResumeLayout(False)
        Me.ReasonGroup.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
