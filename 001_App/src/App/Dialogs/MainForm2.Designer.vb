Imports App.Lookup
Imports Messages

Namespace App.Dialogs
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(MainForm2))
        Me.BlendPanel1 = New VbPowerPack.BlendPanel
        Me.Panel51 = New System.Windows.Forms.Panel
        Me.KeyTextBox = New System.Windows.Forms.TextBox
        Me.btn1Browse2 = New System.Windows.Forms.Button
        Me.EditorTextBox34 = New System.Windows.Forms.TextBox
        Me.btn1Pwd2 = New System.Windows.Forms.Button
        Me.EditorTextBox35 = New System.Windows.Forms.TextBox
        Me.btn1Fee2 = New System.Windows.Forms.Button
        Me.EditorTextBox36 = New System.Windows.Forms.TextBox
        Me.Btn1sName2 = New System.Windows.Forms.Button
        Me.LabelBox57 = New System.Windows.Forms.TextBox
        Me.Btn1Initial2 = New System.Windows.Forms.Button
        Me.FieldTextBox23 = New System.Windows.Forms.TextBox
        Me.Btn1fName2 = New System.Windows.Forms.Button
        Me.FieldTextBox22 = New System.Windows.Forms.TextBox
        Me.Btn1Street2 = New System.Windows.Forms.Button
        Me.FieldTextBox21 = New System.Windows.Forms.TextBox
        Me.Btn1Address2_2 = New System.Windows.Forms.Button
        Me.FieldTextBox20 = New System.Windows.Forms.TextBox
        Me.Btn1Address2_1 = New System.Windows.Forms.Button
        Me.FieldTextBox19 = New System.Windows.Forms.TextBox
        Me.Btn1City2 = New System.Windows.Forms.Button
        Me.FieldTextBox18 = New System.Windows.Forms.TextBox
        Me.Btn1St2 = New System.Windows.Forms.Button
        Me.FieldTextBox17 = New System.Windows.Forms.TextBox
        Me.Btn1zip2 = New System.Windows.Forms.Button
        Me.FieldTextBox16 = New System.Windows.Forms.TextBox
        Me.btn1Tel2 = New System.Windows.Forms.Button
        Me.FieldTextBox15 = New System.Windows.Forms.TextBox
        Me.btn123CompanyName = New System.Windows.Forms.Button
        Me.FieldTextBox14 = New System.Windows.Forms.TextBox
        Me.Btn123Account2 = New System.Windows.Forms.Button
        Me.FieldTextBox13 = New System.Windows.Forms.TextBox
        Me.btnRightRow5 = New System.Windows.Forms.Button
        Me.FieldTextBox12 = New System.Windows.Forms.TextBox
        Me.btnRightRow4 = New System.Windows.Forms.Button
        Me.FieldTextBox11 = New System.Windows.Forms.TextBox
        Me.btnRightRow3 = New System.Windows.Forms.Button
        Me.FieldTextBox10 = New System.Windows.Forms.TextBox
        Me.btn123User2 = New System.Windows.Forms.Button
        Me.FieldTextBox09 = New System.Windows.Forms.TextBox
        Me.btnRightRow1 = New System.Windows.Forms.Button
        Me.FieldTextBox08 = New System.Windows.Forms.TextBox
        Me.ActionButton10 = New System.Windows.Forms.Button
        Me.FieldTextBox07 = New System.Windows.Forms.TextBox
        Me.ActionButton11 = New System.Windows.Forms.Button
        Me.FieldTextBox06 = New System.Windows.Forms.TextBox
        Me.ActionButton12 = New System.Windows.Forms.Button
        Me.FieldTextBox05 = New System.Windows.Forms.TextBox
        Me.ActionButton13 = New System.Windows.Forms.Button
        Me.FieldTextBox04 = New System.Windows.Forms.TextBox
        Me.ActionButton14 = New System.Windows.Forms.Button
        Me.FieldTextBox03 = New System.Windows.Forms.TextBox
        Me.ActionButton15 = New System.Windows.Forms.Button
        Me.FieldTextBox02 = New System.Windows.Forms.TextBox
        Me.ActionButton16 = New System.Windows.Forms.Button
        Me.FieldTextBox01 = New System.Windows.Forms.TextBox
        Me.ActionButton17 = New System.Windows.Forms.Button
        Me.InputTextBox08 = New System.Windows.Forms.TextBox
        Me.ActionButton18 = New System.Windows.Forms.Button
        Me.EditorTextBox02 = New System.Windows.Forms.TextBox
        Me.ActionButton19 = New System.Windows.Forms.Button
        Me.EditorTextBox03 = New System.Windows.Forms.TextBox
        Me.ActionButton20 = New System.Windows.Forms.Button
        Me.EditorTextBox04 = New System.Windows.Forms.TextBox
        Me.ActionButton21 = New System.Windows.Forms.Button
        Me.EditorTextBox05 = New System.Windows.Forms.TextBox
        Me.ActionButton22 = New System.Windows.Forms.Button
        Me.EditorTextBox06 = New System.Windows.Forms.TextBox
        Me.ActionButton23 = New System.Windows.Forms.Button
        Me.EditorTextBox07 = New System.Windows.Forms.TextBox
        Me.ActionButton24 = New System.Windows.Forms.Button
        Me.EditorTextBox08 = New System.Windows.Forms.TextBox
        Me.ActionButton25 = New System.Windows.Forms.Button
        Me.EditorTextBox09 = New System.Windows.Forms.TextBox
        Me.ActionButton26 = New System.Windows.Forms.Button
        Me.EditorTextBox10 = New System.Windows.Forms.TextBox
        Me.ActionButton27 = New System.Windows.Forms.Button
        Me.EditorTextBox11 = New System.Windows.Forms.TextBox
        Me.btnMiddleRow2 = New System.Windows.Forms.Button
        Me.EditorTextBox12 = New System.Windows.Forms.TextBox
        Me.btnMiddleRow1 = New System.Windows.Forms.Button
        Me.EditorTextBox13 = New System.Windows.Forms.TextBox
        Me.ActionButton05 = New System.Windows.Forms.Button
        Me.EditorTextBox14 = New System.Windows.Forms.TextBox
        Me.ActionButton06 = New System.Windows.Forms.Button
        Me.EditorTextBox15 = New System.Windows.Forms.TextBox
        Me.ActionButton07 = New System.Windows.Forms.Button
        Me.EditorTextBox16 = New System.Windows.Forms.TextBox
        Me.ActionButton08 = New System.Windows.Forms.Button
        Me.EditorTextBox17 = New System.Windows.Forms.TextBox
        Me.ActionButton09 = New System.Windows.Forms.Button
        Me.EditorTextBox18 = New System.Windows.Forms.TextBox
        Me.Btn1Street1 = New System.Windows.Forms.Button
        Me.EditorTextBox19 = New System.Windows.Forms.TextBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.EditorTextBox20 = New System.Windows.Forms.TextBox
        Me.ActionButton02 = New System.Windows.Forms.Button
        Me.EditorTextBox21 = New System.Windows.Forms.TextBox
        Me.ActionButton03 = New System.Windows.Forms.Button
        Me.EditorTextBox22 = New System.Windows.Forms.TextBox
        Me.ActionButton04 = New System.Windows.Forms.Button
        Me.EditorTextBox23 = New System.Windows.Forms.TextBox
        Me.btn1Zip1 = New System.Windows.Forms.Button
        Me.EditorTextBox24 = New System.Windows.Forms.TextBox
        Me.btn1Tel1 = New System.Windows.Forms.Button
        Me.EditorTextBox25 = New System.Windows.Forms.TextBox
        Me.Btn123Ins12 = New System.Windows.Forms.Button
        Me.EditorTextBox26 = New System.Windows.Forms.TextBox
        Me.Btn123Ins11 = New System.Windows.Forms.Button
        Me.EditorTextBox27 = New System.Windows.Forms.TextBox
        Me.Btn123Ins3 = New System.Windows.Forms.Button
        Me.EditorTextBox28 = New System.Windows.Forms.TextBox
        Me.Btn123Ins2 = New System.Windows.Forms.Button
        Me.EditorTextBox29 = New System.Windows.Forms.TextBox
        Me.Btn123Ins1 = New System.Windows.Forms.Button
        Me.EditorTextBox30 = New System.Windows.Forms.TextBox
        Me.Btn123DoB = New System.Windows.Forms.Button
        Me.EditorTextBox31 = New System.Windows.Forms.TextBox
        Me.Btn123AccDate = New System.Windows.Forms.Button
        Me.EditorTextBox32 = New System.Windows.Forms.TextBox
        Me.Btn123Gen = New System.Windows.Forms.Button
        Me.EditorTextBox33 = New System.Windows.Forms.TextBox
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.BlendPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BlendPanel1
        '
        Me.BlendPanel1.Blend = New VbPowerPack.BlendFill(VbPowerPack.BlendStyle.RightDiagonal, System.Drawing.Color.SteelBlue, System.Drawing.SystemColors.Window)
        Me.BlendPanel1.Controls.Add(Me.Panel51)
        Me.BlendPanel1.Controls.Add(Me.KeyTextBox)
        Me.BlendPanel1.Controls.Add(Me.btn1Browse2)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox34)
        Me.BlendPanel1.Controls.Add(Me.btn1Pwd2)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox35)
        Me.BlendPanel1.Controls.Add(Me.btn1Fee2)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox36)
        Me.BlendPanel1.Controls.Add(Me.Btn1sName2)
        Me.BlendPanel1.Controls.Add(Me.LabelBox57)
        Me.BlendPanel1.Controls.Add(Me.Btn1Initial2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox23)
        Me.BlendPanel1.Controls.Add(Me.Btn1fName2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox22)
        Me.BlendPanel1.Controls.Add(Me.Btn1Street2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox21)
        Me.BlendPanel1.Controls.Add(Me.Btn1Address2_2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox20)
        Me.BlendPanel1.Controls.Add(Me.Btn1Address2_1)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox19)
        Me.BlendPanel1.Controls.Add(Me.Btn1City2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox18)
        Me.BlendPanel1.Controls.Add(Me.Btn1St2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox17)
        Me.BlendPanel1.Controls.Add(Me.Btn1zip2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox16)
        Me.BlendPanel1.Controls.Add(Me.btn1Tel2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox15)
        Me.BlendPanel1.Controls.Add(Me.btn123CompanyName)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox14)
        Me.BlendPanel1.Controls.Add(Me.Btn123Account2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox13)
        Me.BlendPanel1.Controls.Add(Me.btnRightRow5)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox12)
        Me.BlendPanel1.Controls.Add(Me.btnRightRow4)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox11)
        Me.BlendPanel1.Controls.Add(Me.btnRightRow3)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox10)
        Me.BlendPanel1.Controls.Add(Me.btn123User2)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox09)
        Me.BlendPanel1.Controls.Add(Me.btnRightRow1)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox08)
        Me.BlendPanel1.Controls.Add(Me.ActionButton10)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox07)
        Me.BlendPanel1.Controls.Add(Me.ActionButton11)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox06)
        Me.BlendPanel1.Controls.Add(Me.ActionButton12)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox05)
        Me.BlendPanel1.Controls.Add(Me.ActionButton13)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox04)
        Me.BlendPanel1.Controls.Add(Me.ActionButton14)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox03)
        Me.BlendPanel1.Controls.Add(Me.ActionButton15)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox02)
        Me.BlendPanel1.Controls.Add(Me.ActionButton16)
        Me.BlendPanel1.Controls.Add(Me.FieldTextBox01)
        Me.BlendPanel1.Controls.Add(Me.ActionButton17)
        Me.BlendPanel1.Controls.Add(Me.InputTextBox08)
        Me.BlendPanel1.Controls.Add(Me.ActionButton18)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox02)
        Me.BlendPanel1.Controls.Add(Me.ActionButton19)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox03)
        Me.BlendPanel1.Controls.Add(Me.ActionButton20)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox04)
        Me.BlendPanel1.Controls.Add(Me.ActionButton21)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox05)
        Me.BlendPanel1.Controls.Add(Me.ActionButton22)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox06)
        Me.BlendPanel1.Controls.Add(Me.ActionButton23)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox07)
        Me.BlendPanel1.Controls.Add(Me.ActionButton24)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox08)
        Me.BlendPanel1.Controls.Add(Me.ActionButton25)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox09)
        Me.BlendPanel1.Controls.Add(Me.ActionButton26)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox10)
        Me.BlendPanel1.Controls.Add(Me.ActionButton27)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox11)
        Me.BlendPanel1.Controls.Add(Me.btnMiddleRow2)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox12)
        Me.BlendPanel1.Controls.Add(Me.btnMiddleRow1)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox13)
        Me.BlendPanel1.Controls.Add(Me.ActionButton05)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox14)
        Me.BlendPanel1.Controls.Add(Me.ActionButton06)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox15)
        Me.BlendPanel1.Controls.Add(Me.ActionButton07)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox16)
        Me.BlendPanel1.Controls.Add(Me.ActionButton08)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox17)
        Me.BlendPanel1.Controls.Add(Me.ActionButton09)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox18)
        Me.BlendPanel1.Controls.Add(Me.Btn1Street1)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox19)
        Me.BlendPanel1.Controls.Add(Me.Button12)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox20)
        Me.BlendPanel1.Controls.Add(Me.ActionButton02)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox21)
        Me.BlendPanel1.Controls.Add(Me.ActionButton03)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox22)
        Me.BlendPanel1.Controls.Add(Me.ActionButton04)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox23)
        Me.BlendPanel1.Controls.Add(Me.btn1Zip1)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox24)
        Me.BlendPanel1.Controls.Add(Me.btn1Tel1)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox25)
        Me.BlendPanel1.Controls.Add(Me.Btn123Ins12)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox26)
        Me.BlendPanel1.Controls.Add(Me.Btn123Ins11)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox27)
        Me.BlendPanel1.Controls.Add(Me.Btn123Ins3)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox28)
        Me.BlendPanel1.Controls.Add(Me.Btn123Ins2)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox29)
        Me.BlendPanel1.Controls.Add(Me.Btn123Ins1)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox30)
        Me.BlendPanel1.Controls.Add(Me.Btn123DoB)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox31)
        Me.BlendPanel1.Controls.Add(Me.Btn123AccDate)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox32)
        Me.BlendPanel1.Controls.Add(Me.Btn123Gen)
        Me.BlendPanel1.Controls.Add(Me.EditorTextBox33)
        Me.BlendPanel1.Controls.Add(Me.ImageButton2)
        Me.BlendPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel1.Name = StringTable.GetString(393197371)
        Me.BlendPanel1.Size = New System.Drawing.Size(848, 752)
        Me.BlendPanel1.TabIndex = 0
        '
        'Panel51
        '
        Me.Panel51.BackColor = System.Drawing.Color.Transparent
        Me.Panel51.Location = New System.Drawing.Point(32, 656)
        Me.Panel51.Name = LookupTables2.GetString(393197152)
        Me.Panel51.Size = New System.Drawing.Size(80, 48)
        Me.Panel51.TabIndex = 157
        '
        'KeyTextBox
        '
        Me.KeyTextBox.Location = New System.Drawing.Point(40, 672)
        Me.KeyTextBox.Name = StringTable.GetString(393197436)
        Me.KeyTextBox.Size = New System.Drawing.Size(40, 20)
        Me.KeyTextBox.TabIndex = 156
        Me.KeyTextBox.Text = LookupTables7.GetString(393197369)
        '
        'btn1Browse2
        '
        Me.btn1Browse2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Browse2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Browse2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Browse2.Image = CType(resources.GetObject(Lexicon.GetString(393195620)), System.Drawing.Image)
        Me.btn1Browse2.Location = New System.Drawing.Point(768, 624)
        Me.btn1Browse2.Name = LookupTables5.GetString(393195604)
        Me.btn1Browse2.Size = New System.Drawing.Size(32, 24)
        Me.btn1Browse2.TabIndex = 155
        Me.btn1Browse2.Text = Lexicon.GetString(393195611)
        '
        'EditorTextBox34
        '
        Me.EditorTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox34.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox34.Location = New System.Drawing.Point(576, 624)
        Me.EditorTextBox34.Name = LookupTables4.GetString(393195679)
        Me.EditorTextBox34.ReadOnly = True
        Me.EditorTextBox34.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox34.TabIndex = 154
        Me.EditorTextBox34.Text = LookupTables4.GetString(393197363)
        '
        'btn1Pwd2
        '
        Me.btn1Pwd2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Pwd2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Pwd2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Pwd2.Image = CType(resources.GetObject(LookupTables3.GetString(393195595)), System.Drawing.Image)
        Me.btn1Pwd2.Location = New System.Drawing.Point(768, 592)
        Me.btn1Pwd2.Name = LookupTables.GetString(393195621)
        Me.btn1Pwd2.Size = New System.Drawing.Size(32, 24)
        Me.btn1Pwd2.TabIndex = 153
        Me.btn1Pwd2.Text = LookupTables3.GetString(393195594)
        '
        'EditorTextBox35
        '
        Me.EditorTextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox35.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox35.Location = New System.Drawing.Point(576, 592)
        Me.EditorTextBox35.Name = LookupTables2.GetString(393195596)
        Me.EditorTextBox35.ReadOnly = True
        Me.EditorTextBox35.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox35.TabIndex = 152
        Me.EditorTextBox35.Text = LookupTables2.GetString(393197357)
        '
        'btn1Fee2
        '
        Me.btn1Fee2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Fee2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Fee2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Fee2.Image = CType(resources.GetObject(StringTable.GetString(393195531)), System.Drawing.Image)
        Me.btn1Fee2.Location = New System.Drawing.Point(768, 560)
        Me.btn1Fee2.Name = LookupTables7.GetString(393195639)
        Me.btn1Fee2.Size = New System.Drawing.Size(32, 24)
        Me.btn1Fee2.TabIndex = 151
        Me.btn1Fee2.Text = StringTable.GetString(393195530)
        '
        'EditorTextBox36
        '
        Me.EditorTextBox36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox36.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox36.Location = New System.Drawing.Point(576, 560)
        Me.EditorTextBox36.Name = Lexicon.GetString(393196277)
        Me.EditorTextBox36.ReadOnly = True
        Me.EditorTextBox36.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox36.TabIndex = 150
        Me.EditorTextBox36.Text = Lexicon.GetString(393197374)
        '
        'Btn1sName2
        '
        Me.Btn1sName2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1sName2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1sName2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1sName2.Image = CType(resources.GetObject(LookupTables6.GetString(393195620)), System.Drawing.Image)
        Me.Btn1sName2.Location = New System.Drawing.Point(768, 528)
        Me.Btn1sName2.Name = LookupTables4.GetString(393195678)
        Me.Btn1sName2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1sName2.TabIndex = 149
        Me.Btn1sName2.Text = LookupTables6.GetString(393195611)
        '
        'LabelBox57
        '
        Me.LabelBox57.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LabelBox57.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelBox57.Location = New System.Drawing.Point(576, 528)
        Me.LabelBox57.Name = LookupTables3.GetString(393196527)
        Me.LabelBox57.ReadOnly = True
        Me.LabelBox57.Size = New System.Drawing.Size(184, 22)
        Me.LabelBox57.TabIndex = 148
        Me.LabelBox57.Text = LookupTables3.GetString(393197369)
        '
        'Btn1Initial2
        '
        Me.Btn1Initial2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1Initial2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1Initial2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1Initial2.Image = CType(resources.GetObject(StringTables.GetString(1577519283)), System.Drawing.Image)
        Me.Btn1Initial2.Location = New System.Drawing.Point(768, 496)
        Me.Btn1Initial2.Name = LookupTables2.GetString(393195587)
        Me.Btn1Initial2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1Initial2.TabIndex = 147
        Me.Btn1Initial2.Text = StringTables.GetString(1577519292)
        '
        'FieldTextBox23
        '
        Me.FieldTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox23.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox23.Location = New System.Drawing.Point(576, 496)
        Me.FieldTextBox23.Name = StringTable.GetString(393195926)
        Me.FieldTextBox23.ReadOnly = True
        Me.FieldTextBox23.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox23.TabIndex = 146
        Me.FieldTextBox23.Text = StringTable.GetString(393197363)
        '
        'Btn1fName2
        '
        Me.Btn1fName2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1fName2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1fName2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1fName2.Image = CType(resources.GetObject(LookupTables5.GetString(393195595)), System.Drawing.Image)
        Me.Btn1fName2.Location = New System.Drawing.Point(768, 464)
        Me.Btn1fName2.Name = Lexicon.GetString(393195610)
        Me.Btn1fName2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1fName2.TabIndex = 145
        Me.Btn1fName2.Text = LookupTables5.GetString(393195594)
        '
        'FieldTextBox22
        '
        Me.FieldTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox22.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox22.Location = New System.Drawing.Point(576, 464)
        Me.FieldTextBox22.Name = LookupTables6.GetString(393196388)
        Me.FieldTextBox22.ReadOnly = True
        Me.FieldTextBox22.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox22.TabIndex = 144
        Me.FieldTextBox22.Text = LookupTables6.GetString(393197354)
        '
        'Btn1Street2
        '
        Me.Btn1Street2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1Street2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1Street2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1Street2.Image = CType(resources.GetObject(LookupTables.GetString(393195620)), System.Drawing.Image)
        Me.Btn1Street2.Location = New System.Drawing.Point(768, 432)
        Me.Btn1Street2.Name = LookupTables3.GetString(393195593)
        Me.Btn1Street2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1Street2.TabIndex = 143
        Me.Btn1Street2.Text = LookupTables.GetString(393195611)
        '
        'FieldTextBox21
        '
        Me.FieldTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox21.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox21.Location = New System.Drawing.Point(576, 432)
        Me.FieldTextBox21.Name = StringTables.GetString(1577519701)
        Me.FieldTextBox21.ReadOnly = True
        Me.FieldTextBox21.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox21.TabIndex = 142
        Me.FieldTextBox21.Text = StringTables.GetString(1577521140)
        '
        'Btn1Address2_2
        '
        Me.Btn1Address2_2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1Address2_2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1Address2_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1Address2_2.Image = CType(resources.GetObject(LookupTables7.GetString(393195638)), System.Drawing.Image)
        Me.Btn1Address2_2.Location = New System.Drawing.Point(768, 400)
        Me.Btn1Address2_2.Name = StringTable.GetString(393195529)
        Me.Btn1Address2_2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1Address2_2.TabIndex = 141
        Me.Btn1Address2_2.Text = LookupTables7.GetString(393195637)
        '
        'FieldTextBox20
        '
        Me.FieldTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox20.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox20.Location = New System.Drawing.Point(576, 400)
        Me.FieldTextBox20.Name = LookupTables5.GetString(393196443)
        Me.FieldTextBox20.ReadOnly = True
        Me.FieldTextBox20.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox20.TabIndex = 140
        Me.FieldTextBox20.Text = LookupTables5.GetString(393197341)
        '
        'Btn1Address2_1
        '
        Me.Btn1Address2_1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1Address2_1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1Address2_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1Address2_1.Image = CType(resources.GetObject(LookupTables4.GetString(393195677)), System.Drawing.Image)
        Me.Btn1Address2_1.Location = New System.Drawing.Point(768, 368)
        Me.Btn1Address2_1.Name = LookupTables6.GetString(393195610)
        Me.Btn1Address2_1.Size = New System.Drawing.Size(32, 24)
        Me.Btn1Address2_1.TabIndex = 139
        Me.Btn1Address2_1.Text = LookupTables4.GetString(393195676)
        '
        'FieldTextBox19
        '
        Me.FieldTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox19.Font = New System.Drawing.Font(StringTable.GetString(393197356), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox19.Location = New System.Drawing.Point(576, 368)
        Me.FieldTextBox19.Name = LookupTables.GetString(393195610)
        Me.FieldTextBox19.ReadOnly = True
        Me.FieldTextBox19.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox19.TabIndex = 138
        Me.FieldTextBox19.Text = LookupTables.GetString(393197369)
        '
        'Btn1City2
        '
        Me.Btn1City2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1City2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1City2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1City2.Image = CType(resources.GetObject(LookupTables2.GetString(393195586)), System.Drawing.Image)
        Me.Btn1City2.Location = New System.Drawing.Point(768, 336)
        Me.Btn1City2.Name = StringTables.GetString(1577519293)
        Me.Btn1City2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1City2.TabIndex = 137
        Me.Btn1City2.Text = LookupTables2.GetString(393195585)
        '
        'FieldTextBox18
        '
        Me.FieldTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox18.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox18.Location = New System.Drawing.Point(576, 336)
        Me.FieldTextBox18.Name = LookupTables7.GetString(393196383)
        Me.FieldTextBox18.ReadOnly = True
        Me.FieldTextBox18.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox18.TabIndex = 136
        Me.FieldTextBox18.Text = LookupTables7.GetString(393197369)
        '
        'Btn1St2
        '
        Me.Btn1St2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1St2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1St2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1St2.Image = CType(resources.GetObject(Lexicon.GetString(393195609)), System.Drawing.Image)
        Me.Btn1St2.Location = New System.Drawing.Point(768, 304)
        Me.Btn1St2.Name = LookupTables5.GetString(393195593)
        Me.Btn1St2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1St2.TabIndex = 135
        Me.Btn1St2.Text = Lexicon.GetString(393195611)
        '
        'FieldTextBox17
        '
        Me.FieldTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox17.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox17.Location = New System.Drawing.Point(576, 304)
        Me.FieldTextBox17.Name = LookupTables4.GetString(393196495)
        Me.FieldTextBox17.ReadOnly = True
        Me.FieldTextBox17.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox17.TabIndex = 134
        Me.FieldTextBox17.Text = LookupTables4.GetString(393197363)
        '
        'Btn1zip2
        '
        Me.Btn1zip2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1zip2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1zip2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1zip2.Image = CType(resources.GetObject(LookupTables3.GetString(393195592)), System.Drawing.Image)
        Me.Btn1zip2.Location = New System.Drawing.Point(768, 272)
        Me.Btn1zip2.Name = LookupTables.GetString(393195609)
        Me.Btn1zip2.Size = New System.Drawing.Size(32, 24)
        Me.Btn1zip2.TabIndex = 133
        Me.Btn1zip2.Text = LookupTables3.GetString(393195594)
        '
        'FieldTextBox16
        '
        Me.FieldTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox16.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox16.Location = New System.Drawing.Point(576, 272)
        Me.FieldTextBox16.Name = LookupTables2.GetString(393195584)
        Me.FieldTextBox16.ReadOnly = True
        Me.FieldTextBox16.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox16.TabIndex = 132
        Me.FieldTextBox16.Text = LookupTables2.GetString(393197357)
        '
        'btn1Tel2
        '
        Me.btn1Tel2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Tel2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Tel2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Tel2.Image = CType(resources.GetObject(StringTable.GetString(393195528)), System.Drawing.Image)
        Me.btn1Tel2.Location = New System.Drawing.Point(768, 240)
        Me.btn1Tel2.Name = LookupTables7.GetString(393195636)
        Me.btn1Tel2.Size = New System.Drawing.Size(32, 24)
        Me.btn1Tel2.TabIndex = 131
        Me.btn1Tel2.Text = StringTable.GetString(393195530)
        '
        'FieldTextBox15
        '
        Me.FieldTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox15.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox15.Location = New System.Drawing.Point(576, 240)
        Me.FieldTextBox15.Name = Lexicon.GetString(393195608)
        Me.FieldTextBox15.ReadOnly = True
        Me.FieldTextBox15.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox15.TabIndex = 130
        Me.FieldTextBox15.Text = Lexicon.GetString(393197374)
        '
        'btn123CompanyName
        '
        Me.btn123CompanyName.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn123CompanyName.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn123CompanyName.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn123CompanyName.Image = CType(resources.GetObject(LookupTables6.GetString(393195609)), System.Drawing.Image)
        Me.btn123CompanyName.Location = New System.Drawing.Point(768, 208)
        Me.btn123CompanyName.Name = LookupTables4.GetString(393195667)
        Me.btn123CompanyName.Size = New System.Drawing.Size(32, 24)
        Me.btn123CompanyName.TabIndex = 129
        Me.btn123CompanyName.Text = LookupTables6.GetString(393195611)
        '
        'FieldTextBox14
        '
        Me.FieldTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox14.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox14.Location = New System.Drawing.Point(576, 208)
        Me.FieldTextBox14.Name = LookupTables3.GetString(393195599)
        Me.FieldTextBox14.ReadOnly = True
        Me.FieldTextBox14.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox14.TabIndex = 128
        Me.FieldTextBox14.Text = LookupTables3.GetString(393197369)
        '
        'Btn123Account2
        '
        Me.Btn123Account2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Account2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Account2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Account2.Image = CType(resources.GetObject(StringTables.GetString(1577519294)), System.Drawing.Image)
        Me.Btn123Account2.Location = New System.Drawing.Point(768, 176)
        Me.Btn123Account2.Name = LookupTables2.GetString(393195591)
        Me.Btn123Account2.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Account2.TabIndex = 127
        Me.Btn123Account2.Text = LookupTables5.GetString(393195594)
        '
        'FieldTextBox13
        '
        Me.FieldTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox13.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox13.Location = New System.Drawing.Point(576, 176)
        Me.FieldTextBox13.Name = LookupTables6.GetString(393195608)
        Me.FieldTextBox13.ReadOnly = True
        Me.FieldTextBox13.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox13.TabIndex = 126
        Me.FieldTextBox13.Text = StringTables.GetString(1577521140)
        '
        'btnRightRow5
        '
        Me.btnRightRow5.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRightRow5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRightRow5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRightRow5.Image = CType(resources.GetObject(LookupTables7.GetString(393195627)), System.Drawing.Image)
        Me.btnRightRow5.Location = New System.Drawing.Point(768, 144)
        Me.btnRightRow5.Name = StringTable.GetString(393195535)
        Me.btnRightRow5.Size = New System.Drawing.Size(32, 24)
        Me.btnRightRow5.TabIndex = 125
        Me.btnRightRow5.Text = LookupTables4.GetString(393195676)
        '
        'FieldTextBox12
        '
        Me.FieldTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox12.Font = New System.Drawing.Font(StringTable.GetString(393197356), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox12.Location = New System.Drawing.Point(576, 144)
        Me.FieldTextBox12.Name = LookupTables.GetString(393195928)
        Me.FieldTextBox12.ReadOnly = True
        Me.FieldTextBox12.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox12.TabIndex = 124
        Me.FieldTextBox12.Text = LookupTables7.GetString(393197369)
        '
        'btnRightRow4
        '
        Me.btnRightRow4.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRightRow4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRightRow4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRightRow4.Image = CType(resources.GetObject(Lexicon.GetString(393195615)), System.Drawing.Image)
        Me.btnRightRow4.Location = New System.Drawing.Point(768, 112)
        Me.btnRightRow4.Name = LookupTables.GetString(393195608)
        Me.btnRightRow4.Size = New System.Drawing.Size(32, 24)
        Me.btnRightRow4.TabIndex = 123
        Me.btnRightRow4.Text = StringTable.GetString(393195530)
        '
        'FieldTextBox11
        '
        Me.FieldTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox11.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox11.Location = New System.Drawing.Point(576, 112)
        Me.FieldTextBox11.Name = LookupTables3.GetString(393195598)
        Me.FieldTextBox11.ReadOnly = True
        Me.FieldTextBox11.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox11.TabIndex = 122
        Me.FieldTextBox11.Text = StringTable.GetString(393197363)
        '
        'btnRightRow3
        '
        Me.btnRightRow3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRightRow3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRightRow3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRightRow3.Image = CType(resources.GetObject(LookupTables5.GetString(393195592)), System.Drawing.Image)
        Me.btnRightRow3.Location = New System.Drawing.Point(768, 80)
        Me.btnRightRow3.Name = LookupTables3.GetString(393195597)
        Me.btnRightRow3.Size = New System.Drawing.Size(32, 24)
        Me.btnRightRow3.TabIndex = 121
        Me.btnRightRow3.Text = LookupTables7.GetString(393195637)
        '
        'FieldTextBox10
        '
        Me.FieldTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox10.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox10.Location = New System.Drawing.Point(576, 80)
        Me.FieldTextBox10.Name = LookupTables.GetString(393196180)
        Me.FieldTextBox10.ReadOnly = True
        Me.FieldTextBox10.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox10.TabIndex = 120
        Me.FieldTextBox10.Text = LookupTables7.GetString(393197369)
        '
        'btn123User2
        '
        Me.btn123User2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn123User2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn123User2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn123User2.Image = CType(resources.GetObject(Lexicon.GetString(393195614)), System.Drawing.Image)
        Me.btn123User2.Location = New System.Drawing.Point(768, 48)
        Me.btn123User2.Name = LookupTables.GetString(393195615)
        Me.btn123User2.Size = New System.Drawing.Size(32, 24)
        Me.btn123User2.TabIndex = 119
        Me.btn123User2.Text = StringTable.GetString(393195530)
        '
        'FieldTextBox09
        '
        Me.FieldTextBox09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox09.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox09.Location = New System.Drawing.Point(576, 48)
        Me.FieldTextBox09.Name = LookupTables3.GetString(393195596)
        Me.FieldTextBox09.ReadOnly = True
        Me.FieldTextBox09.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox09.TabIndex = 118
        Me.FieldTextBox09.Text = StringTable.GetString(393197363)
        '
        'btnRightRow1
        '
        Me.btnRightRow1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btnRightRow1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnRightRow1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnRightRow1.Image = CType(resources.GetObject(LookupTables5.GetString(393195599)), System.Drawing.Image)
        Me.btnRightRow1.Location = New System.Drawing.Point(768, 16)
        Me.btnRightRow1.Name = LookupTables3.GetString(393195587)
        Me.btnRightRow1.Size = New System.Drawing.Size(32, 24)
        Me.btnRightRow1.TabIndex = 117
        Me.btnRightRow1.Text = LookupTables7.GetString(393195637)
        '
        'FieldTextBox08
        '
        Me.FieldTextBox08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox08.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox08.Location = New System.Drawing.Point(576, 16)
        Me.FieldTextBox08.Name = LookupTables.GetString(393195614)
        Me.FieldTextBox08.ReadOnly = True
        Me.FieldTextBox08.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox08.TabIndex = 116
        Me.FieldTextBox08.Text = LookupTables7.GetString(393197369)
        '
        'ActionButton10
        '
        Me.ActionButton10.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton10.Image = CType(resources.GetObject(Lexicon.GetString(393195613)), System.Drawing.Image)
        Me.ActionButton10.Location = New System.Drawing.Point(496, 624)
        Me.ActionButton10.Name = LookupTables5.GetString(393195598)
        Me.ActionButton10.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton10.TabIndex = 115
        Me.ActionButton10.Text = LookupTables3.GetString(393195594)
        '
        'FieldTextBox07
        '
        Me.FieldTextBox07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox07.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox07.Location = New System.Drawing.Point(304, 624)
        Me.FieldTextBox07.Name = LookupTables2.GetString(393195590)
        Me.FieldTextBox07.ReadOnly = True
        Me.FieldTextBox07.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox07.TabIndex = 114
        Me.FieldTextBox07.Text = Lexicon.GetString(393197374)
        '
        'ActionButton11
        '
        Me.ActionButton11.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton11.Image = CType(resources.GetObject(LookupTables6.GetString(393195615)), System.Drawing.Image)
        Me.ActionButton11.Location = New System.Drawing.Point(496, 592)
        Me.ActionButton11.Name = LookupTables4.GetString(393195666)
        Me.ActionButton11.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton11.TabIndex = 113
        Me.ActionButton11.Text = StringTables.GetString(1577519292)
        '
        'FieldTextBox06
        '
        Me.FieldTextBox06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox06.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox06.Location = New System.Drawing.Point(304, 592)
        Me.FieldTextBox06.Name = StringTable.GetString(393195534)
        Me.FieldTextBox06.ReadOnly = True
        Me.FieldTextBox06.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox06.TabIndex = 112
        Me.FieldTextBox06.Text = LookupTables6.GetString(393197354)
        '
        'ActionButton12
        '
        Me.ActionButton12.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton12.Image = CType(resources.GetObject(LookupTables.GetString(393195613)), System.Drawing.Image)
        Me.ActionButton12.Location = New System.Drawing.Point(496, 560)
        Me.ActionButton12.Name = LookupTables3.GetString(393195586)
        Me.ActionButton12.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton12.TabIndex = 111
        Me.ActionButton12.Text = LookupTables7.GetString(393195637)
        '
        'FieldTextBox05
        '
        Me.FieldTextBox05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox05.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox05.Location = New System.Drawing.Point(304, 560)
        Me.FieldTextBox05.Name = LookupTables5.GetString(393196493)
        Me.FieldTextBox05.ReadOnly = True
        Me.FieldTextBox05.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox05.TabIndex = 110
        Me.FieldTextBox05.Text = LookupTables.GetString(393197369)
        '
        'ActionButton13
        '
        Me.ActionButton13.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton13.Image = CType(resources.GetObject(LookupTables2.GetString(393195589)), System.Drawing.Image)
        Me.ActionButton13.Location = New System.Drawing.Point(496, 528)
        Me.ActionButton13.Name = StringTables.GetString(1577519295)
        Me.ActionButton13.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton13.TabIndex = 109
        Me.ActionButton13.Text = Lexicon.GetString(393195611)
        '
        'FieldTextBox04
        '
        Me.FieldTextBox04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox04.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox04.Location = New System.Drawing.Point(304, 528)
        Me.FieldTextBox04.Name = LookupTables4.GetString(393196257)
        Me.FieldTextBox04.ReadOnly = True
        Me.FieldTextBox04.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox04.TabIndex = 108
        Me.FieldTextBox04.Text = LookupTables2.GetString(393197357)
        '
        'ActionButton14
        '
        Me.ActionButton14.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton14.Image = CType(resources.GetObject(StringTable.GetString(393195533)), System.Drawing.Image)
        Me.ActionButton14.Location = New System.Drawing.Point(496, 496)
        Me.ActionButton14.Name = LookupTables7.GetString(393195626)
        Me.ActionButton14.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton14.TabIndex = 107
        Me.ActionButton14.Text = LookupTables6.GetString(393195611)
        '
        'FieldTextBox03
        '
        Me.FieldTextBox03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox03.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox03.Location = New System.Drawing.Point(304, 496)
        Me.FieldTextBox03.Name = LookupTables3.GetString(393195585)
        Me.FieldTextBox03.ReadOnly = True
        Me.FieldTextBox03.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox03.TabIndex = 106
        Me.FieldTextBox03.Text = StringTable.GetString(393197363)
        '
        'ActionButton15
        '
        Me.ActionButton15.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton15.Image = CType(resources.GetObject(LookupTables5.GetString(393195597)), System.Drawing.Image)
        Me.ActionButton15.Location = New System.Drawing.Point(496, 464)
        Me.ActionButton15.Name = Lexicon.GetString(393195612)
        Me.ActionButton15.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton15.TabIndex = 105
        Me.ActionButton15.Text = LookupTables.GetString(393195611)
        '
        'FieldTextBox02
        '
        Me.FieldTextBox02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox02.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox02.Location = New System.Drawing.Point(304, 464)
        Me.FieldTextBox02.Name = StringTables.GetString(1577519620)
        Me.FieldTextBox02.ReadOnly = True
        Me.FieldTextBox02.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox02.TabIndex = 104
        Me.FieldTextBox02.Text = LookupTables5.GetString(393197341)
        '
        'ActionButton16
        '
        Me.ActionButton16.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton16.Image = CType(resources.GetObject(LookupTables4.GetString(393195665)), System.Drawing.Image)
        Me.ActionButton16.Location = New System.Drawing.Point(496, 432)
        Me.ActionButton16.Name = LookupTables6.GetString(393195614)
        Me.ActionButton16.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton16.TabIndex = 103
        Me.ActionButton16.Text = LookupTables2.GetString(393195585)
        '
        'FieldTextBox01
        '
        Me.FieldTextBox01.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FieldTextBox01.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FieldTextBox01.Location = New System.Drawing.Point(304, 432)
        Me.FieldTextBox01.Name = LookupTables7.GetString(393195625)
        Me.FieldTextBox01.ReadOnly = True
        Me.FieldTextBox01.Size = New System.Drawing.Size(184, 22)
        Me.FieldTextBox01.TabIndex = 102
        Me.FieldTextBox01.Text = LookupTables4.GetString(393197363)
        '
        'ActionButton17
        '
        Me.ActionButton17.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton17.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton17.Image = CType(resources.GetObject(LookupTables3.GetString(393195584)), System.Drawing.Image)
        Me.ActionButton17.Location = New System.Drawing.Point(496, 400)
        Me.ActionButton17.Name = LookupTables.GetString(393195612)
        Me.ActionButton17.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton17.TabIndex = 101
        Me.ActionButton17.Text = StringTable.GetString(393195530)
        '
        'InputTextBox08
        '
        Me.InputTextBox08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.InputTextBox08.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.InputTextBox08.Location = New System.Drawing.Point(304, 400)
        Me.InputTextBox08.Name = Lexicon.GetString(393195940)
        Me.InputTextBox08.ReadOnly = True
        Me.InputTextBox08.Size = New System.Drawing.Size(184, 22)
        Me.InputTextBox08.TabIndex = 100
        Me.InputTextBox08.Text = LookupTables3.GetString(393197369)
        '
        'ActionButton18
        '
        Me.ActionButton18.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton18.Image = CType(resources.GetObject(StringTables.GetString(1577519288)), System.Drawing.Image)
        Me.ActionButton18.Location = New System.Drawing.Point(496, 368)
        Me.ActionButton18.Name = LookupTables2.GetString(393195588)
        Me.ActionButton18.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton18.TabIndex = 99
        Me.ActionButton18.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox02
        '
        Me.EditorTextBox02.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox02.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox02.Location = New System.Drawing.Point(304, 368)
        Me.EditorTextBox02.Name = LookupTables6.GetString(393195613)
        Me.EditorTextBox02.ReadOnly = True
        Me.EditorTextBox02.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox02.TabIndex = 98
        Me.EditorTextBox02.Text = StringTables.GetString(1577521140)
        '
        'ActionButton19
        '
        Me.ActionButton19.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton19.Image = CType(resources.GetObject(LookupTables7.GetString(393195624)), System.Drawing.Image)
        Me.ActionButton19.Location = New System.Drawing.Point(496, 336)
        Me.ActionButton19.Name = StringTable.GetString(393195532)
        Me.ActionButton19.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton19.TabIndex = 97
        Me.ActionButton19.Text = LookupTables4.GetString(393195676)
        '
        'EditorTextBox03
        '
        Me.EditorTextBox03.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox03.Font = New System.Drawing.Font(StringTable.GetString(393197356), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox03.Location = New System.Drawing.Point(304, 336)
        Me.EditorTextBox03.Name = LookupTables.GetString(393196171)
        Me.EditorTextBox03.ReadOnly = True
        Me.EditorTextBox03.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox03.TabIndex = 96
        Me.EditorTextBox03.Text = LookupTables7.GetString(393197369)
        '
        'ActionButton20
        '
        Me.ActionButton20.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton20.Image = CType(resources.GetObject(Lexicon.GetString(393195603)), System.Drawing.Image)
        Me.ActionButton20.Location = New System.Drawing.Point(496, 304)
        Me.ActionButton20.Name = LookupTables5.GetString(393195596)
        Me.ActionButton20.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton20.TabIndex = 95
        Me.ActionButton20.Text = LookupTables3.GetString(393195594)
        '
        'EditorTextBox04
        '
        Me.EditorTextBox04.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox04.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox04.Location = New System.Drawing.Point(304, 304)
        Me.EditorTextBox04.Name = LookupTables2.GetString(393195707)
        Me.EditorTextBox04.ReadOnly = True
        Me.EditorTextBox04.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox04.TabIndex = 94
        Me.EditorTextBox04.Text = Lexicon.GetString(393197374)
        '
        'ActionButton21
        '
        Me.ActionButton21.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton21.Image = CType(resources.GetObject(LookupTables6.GetString(393195612)), System.Drawing.Image)
        Me.ActionButton21.Location = New System.Drawing.Point(496, 272)
        Me.ActionButton21.Name = LookupTables4.GetString(393195664)
        Me.ActionButton21.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton21.TabIndex = 93
        Me.ActionButton21.Text = StringTables.GetString(1577519292)
        '
        'EditorTextBox05
        '
        Me.EditorTextBox05.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox05.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox05.Location = New System.Drawing.Point(304, 272)
        Me.EditorTextBox05.Name = StringTable.GetString(393195523)
        Me.EditorTextBox05.ReadOnly = True
        Me.EditorTextBox05.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox05.TabIndex = 92
        Me.EditorTextBox05.Text = LookupTables6.GetString(393197354)
        '
        'ActionButton22
        '
        Me.ActionButton22.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton22.Image = CType(resources.GetObject(LookupTables.GetString(393195603)), System.Drawing.Image)
        Me.ActionButton22.Location = New System.Drawing.Point(496, 240)
        Me.ActionButton22.Name = LookupTables3.GetString(393195591)
        Me.ActionButton22.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton22.TabIndex = 91
        Me.ActionButton22.Text = LookupTables7.GetString(393195637)
        '
        'EditorTextBox06
        '
        Me.EditorTextBox06.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox06.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox06.Location = New System.Drawing.Point(304, 240)
        Me.EditorTextBox06.Name = LookupTables5.GetString(393195954)
        Me.EditorTextBox06.ReadOnly = True
        Me.EditorTextBox06.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox06.TabIndex = 90
        Me.EditorTextBox06.Text = LookupTables.GetString(393197369)
        '
        'ActionButton23
        '
        Me.ActionButton23.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton23.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton23.Image = CType(resources.GetObject(LookupTables2.GetString(393195706)), System.Drawing.Image)
        Me.ActionButton23.Location = New System.Drawing.Point(496, 208)
        Me.ActionButton23.Name = StringTables.GetString(1577519289)
        Me.ActionButton23.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton23.TabIndex = 89
        Me.ActionButton23.Text = Lexicon.GetString(393195611)
        '
        'EditorTextBox07
        '
        Me.EditorTextBox07.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox07.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox07.Location = New System.Drawing.Point(304, 208)
        Me.EditorTextBox07.Name = LookupTables4.GetString(393195671)
        Me.EditorTextBox07.ReadOnly = True
        Me.EditorTextBox07.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox07.TabIndex = 88
        Me.EditorTextBox07.Text = LookupTables2.GetString(393197357)
        '
        'ActionButton24
        '
        Me.ActionButton24.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton24.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton24.Image = CType(resources.GetObject(StringTable.GetString(393195522)), System.Drawing.Image)
        Me.ActionButton24.Location = New System.Drawing.Point(496, 176)
        Me.ActionButton24.Name = LookupTables7.GetString(393195631)
        Me.ActionButton24.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton24.TabIndex = 87
        Me.ActionButton24.Text = LookupTables6.GetString(393195611)
        '
        'EditorTextBox08
        '
        Me.EditorTextBox08.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox08.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox08.Location = New System.Drawing.Point(304, 176)
        Me.EditorTextBox08.Name = LookupTables3.GetString(393195590)
        Me.EditorTextBox08.ReadOnly = True
        Me.EditorTextBox08.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox08.TabIndex = 86
        Me.EditorTextBox08.Text = StringTable.GetString(393197363)
        '
        'ActionButton25
        '
        Me.ActionButton25.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton25.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton25.Image = CType(resources.GetObject(LookupTables5.GetString(393195587)), System.Drawing.Image)
        Me.ActionButton25.Location = New System.Drawing.Point(496, 144)
        Me.ActionButton25.Name = Lexicon.GetString(393195602)
        Me.ActionButton25.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton25.TabIndex = 85
        Me.ActionButton25.Text = LookupTables.GetString(393195611)
        '
        'EditorTextBox09
        '
        Me.EditorTextBox09.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox09.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox09.Location = New System.Drawing.Point(304, 144)
        Me.EditorTextBox09.Name = StringTables.GetString(1577519290)
        Me.EditorTextBox09.ReadOnly = True
        Me.EditorTextBox09.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox09.TabIndex = 84
        Me.EditorTextBox09.Text = LookupTables5.GetString(393197341)
        '
        'ActionButton26
        '
        Me.ActionButton26.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton26.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton26.Image = CType(resources.GetObject(LookupTables4.GetString(393195670)), System.Drawing.Image)
        Me.ActionButton26.Location = New System.Drawing.Point(496, 112)
        Me.ActionButton26.Name = StringTables.GetString(1577519291)
        Me.ActionButton26.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton26.TabIndex = 83
        Me.ActionButton26.Text = Lexicon.GetString(393195611)
        '
        'EditorTextBox10
        '
        Me.EditorTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox10.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox10.Location = New System.Drawing.Point(304, 112)
        Me.EditorTextBox10.Name = LookupTables2.GetString(393196043)
        Me.EditorTextBox10.ReadOnly = True
        Me.EditorTextBox10.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox10.TabIndex = 82
        Me.EditorTextBox10.Text = Lexicon.GetString(393197374)
        '
        'ActionButton27
        '
        Me.ActionButton27.BackColor = System.Drawing.Color.Transparent
        Me.ActionButton27.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton27.Image = CType(resources.GetObject(LookupTables6.GetString(393195603)), System.Drawing.Image)
        Me.ActionButton27.Location = New System.Drawing.Point(496, 80)
        Me.ActionButton27.Name = LookupTables2.GetString(393195705)
        Me.ActionButton27.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton27.TabIndex = 81
        Me.ActionButton27.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox11
        '
        Me.EditorTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox11.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox11.Location = New System.Drawing.Point(304, 80)
        Me.EditorTextBox11.Name = StringTables.GetString(1577519268)
        Me.EditorTextBox11.ReadOnly = True
        Me.EditorTextBox11.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox11.TabIndex = 80
        Me.EditorTextBox11.Text = LookupTables5.GetString(393197341)
        '
        'btnMiddleRow2
        '
        Me.btnMiddleRow2.BackColor = System.Drawing.Color.Transparent
        Me.btnMiddleRow2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMiddleRow2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMiddleRow2.Image = CType(resources.GetObject(LookupTables4.GetString(393195669)), System.Drawing.Image)
        Me.btnMiddleRow2.Location = New System.Drawing.Point(496, 48)
        Me.btnMiddleRow2.Name = StringTables.GetString(1577519269)
        Me.btnMiddleRow2.Size = New System.Drawing.Size(32, 24)
        Me.btnMiddleRow2.TabIndex = 79
        Me.btnMiddleRow2.Text = Lexicon.GetString(393195611)
        '
        'EditorTextBox12
        '
        Me.EditorTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox12.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox12.Location = New System.Drawing.Point(304, 48)
        Me.EditorTextBox12.Name = LookupTables2.GetString(393196506)
        Me.EditorTextBox12.ReadOnly = True
        Me.EditorTextBox12.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox12.TabIndex = 78
        Me.EditorTextBox12.Text = Lexicon.GetString(393197374)
        '
        'btnMiddleRow1
        '
        Me.btnMiddleRow1.BackColor = System.Drawing.Color.Transparent
        Me.btnMiddleRow1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnMiddleRow1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnMiddleRow1.Image = CType(resources.GetObject(LookupTables6.GetString(393195602)), System.Drawing.Image)
        Me.btnMiddleRow1.Location = New System.Drawing.Point(496, 16)
        Me.btnMiddleRow1.Name = LookupTables2.GetString(393195704)
        Me.btnMiddleRow1.Size = New System.Drawing.Size(32, 24)
        Me.btnMiddleRow1.TabIndex = 77
        Me.btnMiddleRow1.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox13
        '
        Me.EditorTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox13.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox13.Location = New System.Drawing.Point(304, 16)
        Me.EditorTextBox13.Name = StringTables.GetString(1577519380)
        Me.EditorTextBox13.ReadOnly = True
        Me.EditorTextBox13.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox13.TabIndex = 76
        Me.EditorTextBox13.Text = LookupTables5.GetString(393197341)
        '
        'ActionButton05
        '
        Me.ActionButton05.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton05.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton05.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton05.Image = CType(resources.GetObject(LookupTables4.GetString(393195668)), System.Drawing.Image)
        Me.ActionButton05.Location = New System.Drawing.Point(224, 624)
        Me.ActionButton05.Name = LookupTables6.GetString(393195601)
        Me.ActionButton05.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton05.TabIndex = 75
        Me.ActionButton05.Text = LookupTables2.GetString(393195585)
        '
        'EditorTextBox14
        '
        Me.EditorTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox14.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox14.Location = New System.Drawing.Point(32, 624)
        Me.EditorTextBox14.Name = LookupTables4.GetString(393195659)
        Me.EditorTextBox14.ReadOnly = True
        Me.EditorTextBox14.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox14.TabIndex = 74
        Me.EditorTextBox14.Text = LookupTables2.GetString(393197357)
        '
        'ActionButton06
        '
        Me.ActionButton06.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton06.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton06.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton06.Image = CType(resources.GetObject(StringTable.GetString(393195521)), System.Drawing.Image)
        Me.ActionButton06.Location = New System.Drawing.Point(224, 592)
        Me.ActionButton06.Name = LookupTables7.GetString(393195965)
        Me.ActionButton06.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton06.TabIndex = 73
        Me.ActionButton06.Text = LookupTables6.GetString(393195611)
        '
        'EditorTextBox15
        '
        Me.EditorTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox15.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox15.Location = New System.Drawing.Point(32, 592)
        Me.EditorTextBox15.Name = StringTable.GetString(393195520)
        Me.EditorTextBox15.ReadOnly = True
        Me.EditorTextBox15.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox15.TabIndex = 72
        Me.EditorTextBox15.Text = LookupTables6.GetString(393197354)
        '
        'ActionButton07
        '
        Me.ActionButton07.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton07.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton07.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton07.Image = CType(resources.GetObject(LookupTables.GetString(393195602)), System.Drawing.Image)
        Me.ActionButton07.Location = New System.Drawing.Point(224, 560)
        Me.ActionButton07.Name = LookupTables3.GetString(393195589)
        Me.ActionButton07.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton07.TabIndex = 71
        Me.ActionButton07.Text = LookupTables7.GetString(393195637)
        '
        'EditorTextBox16
        '
        Me.EditorTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox16.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox16.Location = New System.Drawing.Point(32, 560)
        Me.EditorTextBox16.Name = LookupTables.GetString(393196502)
        Me.EditorTextBox16.ReadOnly = True
        Me.EditorTextBox16.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox16.TabIndex = 70
        Me.EditorTextBox16.Text = LookupTables7.GetString(393197369)
        '
        'ActionButton08
        '
        Me.ActionButton08.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton08.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton08.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton08.Image = CType(resources.GetObject(Lexicon.GetString(393195601)), System.Drawing.Image)
        Me.ActionButton08.Location = New System.Drawing.Point(224, 528)
        Me.ActionButton08.Name = LookupTables5.GetString(393195586)
        Me.ActionButton08.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton08.TabIndex = 69
        Me.ActionButton08.Text = LookupTables3.GetString(393195594)
        '
        'EditorTextBox17
        '
        Me.EditorTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox17.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox17.Location = New System.Drawing.Point(32, 528)
        Me.EditorTextBox17.Name = Lexicon.GetString(393195600)
        Me.EditorTextBox17.ReadOnly = True
        Me.EditorTextBox17.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox17.TabIndex = 68
        Me.EditorTextBox17.Text = LookupTables3.GetString(393197369)
        '
        'ActionButton09
        '
        Me.ActionButton09.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton09.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton09.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton09.Image = CType(resources.GetObject(StringTables.GetString(1577519270)), System.Drawing.Image)
        Me.ActionButton09.Location = New System.Drawing.Point(224, 496)
        Me.ActionButton09.Name = LookupTables2.GetString(393195934)
        Me.ActionButton09.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton09.TabIndex = 67
        Me.ActionButton09.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox18
        '
        Me.EditorTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox18.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox18.Location = New System.Drawing.Point(32, 496)
        Me.EditorTextBox18.Name = StringTables.GetString(1577519838)
        Me.EditorTextBox18.ReadOnly = True
        Me.EditorTextBox18.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox18.TabIndex = 66
        Me.EditorTextBox18.Text = LookupTables5.GetString(393197341)
        '
        'Btn1Street1
        '
        Me.Btn1Street1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn1Street1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn1Street1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn1Street1.Image = CType(resources.GetObject(LookupTables4.GetString(393195658)), System.Drawing.Image)
        Me.Btn1Street1.Location = New System.Drawing.Point(224, 464)
        Me.Btn1Street1.Name = LookupTables6.GetString(393197253)
        Me.Btn1Street1.Size = New System.Drawing.Size(32, 24)
        Me.Btn1Street1.TabIndex = 65
        Me.Btn1Street1.Text = LookupTables2.GetString(393195585)
        '
        'EditorTextBox19
        '
        Me.EditorTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox19.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox19.Location = New System.Drawing.Point(32, 464)
        Me.EditorTextBox19.Name = LookupTables4.GetString(393195657)
        Me.EditorTextBox19.ReadOnly = True
        Me.EditorTextBox19.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox19.TabIndex = 64
        Me.EditorTextBox19.Text = LookupTables2.GetString(393197357)
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.Image = CType(resources.GetObject(StringTable.GetString(393195527)), System.Drawing.Image)
        Me.Button12.Location = New System.Drawing.Point(224, 432)
        Me.Button12.Name = LookupTables7.GetString(393196906)
        Me.Button12.Size = New System.Drawing.Size(32, 24)
        Me.Button12.TabIndex = 63
        Me.Button12.Text = LookupTables6.GetString(393195611)
        '
        'EditorTextBox20
        '
        Me.EditorTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox20.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox20.Location = New System.Drawing.Point(32, 432)
        Me.EditorTextBox20.Name = StringTable.GetString(393195526)
        Me.EditorTextBox20.ReadOnly = True
        Me.EditorTextBox20.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox20.TabIndex = 62
        Me.EditorTextBox20.Text = LookupTables6.GetString(393197354)
        '
        'ActionButton02
        '
        Me.ActionButton02.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton02.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton02.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton02.Image = CType(resources.GetObject(LookupTables.GetString(393195601)), System.Drawing.Image)
        Me.ActionButton02.Location = New System.Drawing.Point(224, 400)
        Me.ActionButton02.Name = LookupTables3.GetString(393196650)
        Me.ActionButton02.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton02.TabIndex = 61
        Me.ActionButton02.Text = LookupTables7.GetString(393195637)
        '
        'EditorTextBox21
        '
        Me.EditorTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox21.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox21.Location = New System.Drawing.Point(32, 400)
        Me.EditorTextBox21.Name = LookupTables.GetString(393196015)
        Me.EditorTextBox21.ReadOnly = True
        Me.EditorTextBox21.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox21.TabIndex = 60
        Me.EditorTextBox21.Text = LookupTables7.GetString(393197369)
        '
        'ActionButton03
        '
        Me.ActionButton03.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton03.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton03.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton03.Image = CType(resources.GetObject(Lexicon.GetString(393195607)), System.Drawing.Image)
        Me.ActionButton03.Location = New System.Drawing.Point(224, 368)
        Me.ActionButton03.Name = LookupTables5.GetString(393195585)
        Me.ActionButton03.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton03.TabIndex = 59
        Me.ActionButton03.Text = LookupTables3.GetString(393195594)
        '
        'EditorTextBox22
        '
        Me.EditorTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox22.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox22.Location = New System.Drawing.Point(32, 368)
        Me.EditorTextBox22.Name = Lexicon.GetString(393196271)
        Me.EditorTextBox22.ReadOnly = True
        Me.EditorTextBox22.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox22.TabIndex = 58
        Me.EditorTextBox22.Text = LookupTables3.GetString(393197369)
        '
        'ActionButton04
        '
        Me.ActionButton04.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ActionButton04.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ActionButton04.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ActionButton04.Image = CType(resources.GetObject(StringTables.GetString(1577519271)), System.Drawing.Image)
        Me.ActionButton04.Location = New System.Drawing.Point(224, 336)
        Me.ActionButton04.Name = LookupTables2.GetString(393197460)
        Me.ActionButton04.Size = New System.Drawing.Size(32, 24)
        Me.ActionButton04.TabIndex = 57
        Me.ActionButton04.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox23
        '
        Me.EditorTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox23.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox23.Location = New System.Drawing.Point(32, 336)
        Me.EditorTextBox23.Name = StringTables.GetString(1577519264)
        Me.EditorTextBox23.ReadOnly = True
        Me.EditorTextBox23.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox23.TabIndex = 56
        Me.EditorTextBox23.Text = LookupTables5.GetString(393197341)
        '
        'btn1Zip1
        '
        Me.btn1Zip1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Zip1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Zip1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Zip1.Image = CType(resources.GetObject(LookupTables4.GetString(393195656)), System.Drawing.Image)
        Me.btn1Zip1.Location = New System.Drawing.Point(224, 304)
        Me.btn1Zip1.Name = LookupTables6.GetString(393196914)
        Me.btn1Zip1.Size = New System.Drawing.Size(32, 24)
        Me.btn1Zip1.TabIndex = 55
        Me.btn1Zip1.Text = LookupTables2.GetString(393195585)
        '
        'EditorTextBox24
        '
        Me.EditorTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox24.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox24.Location = New System.Drawing.Point(32, 304)
        Me.EditorTextBox24.Name = LookupTables4.GetString(393195663)
        Me.EditorTextBox24.ReadOnly = True
        Me.EditorTextBox24.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox24.TabIndex = 54
        Me.EditorTextBox24.Text = LookupTables2.GetString(393197357)
        '
        'btn1Tel1
        '
        Me.btn1Tel1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.btn1Tel1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btn1Tel1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btn1Tel1.Image = CType(resources.GetObject(StringTable.GetString(393195525)), System.Drawing.Image)
        Me.btn1Tel1.Location = New System.Drawing.Point(224, 272)
        Me.btn1Tel1.Name = LookupTables7.GetString(393197201)
        Me.btn1Tel1.Size = New System.Drawing.Size(32, 24)
        Me.btn1Tel1.TabIndex = 53
        Me.btn1Tel1.Text = LookupTables6.GetString(393195611)
        '
        'EditorTextBox25
        '
        Me.EditorTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox25.Font = New System.Drawing.Font(LookupTables7.GetString(393197395), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox25.Location = New System.Drawing.Point(32, 272)
        Me.EditorTextBox25.Name = StringTable.GetString(393195863)
        Me.EditorTextBox25.ReadOnly = True
        Me.EditorTextBox25.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox25.TabIndex = 52
        Me.EditorTextBox25.Text = LookupTables6.GetString(393197354)
        '
        'Btn123Ins12
        '
        Me.Btn123Ins12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Ins12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Ins12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Ins12.Image = CType(resources.GetObject(LookupTables.GetString(393195600)), System.Drawing.Image)
        Me.Btn123Ins12.Location = New System.Drawing.Point(224, 240)
        Me.Btn123Ins12.Name = LookupTables3.GetString(393196221)
        Me.Btn123Ins12.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Ins12.TabIndex = 51
        Me.Btn123Ins12.Text = LookupTables7.GetString(393195637)
        '
        'EditorTextBox26
        '
        Me.EditorTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox26.Font = New System.Drawing.Font(LookupTables3.GetString(393197346), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox26.Location = New System.Drawing.Point(32, 240)
        Me.EditorTextBox26.Name = LookupTables.GetString(393195607)
        Me.EditorTextBox26.ReadOnly = True
        Me.EditorTextBox26.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox26.TabIndex = 50
        Me.EditorTextBox26.Text = LookupTables7.GetString(393197369)
        '
        'Btn123Ins11
        '
        Me.Btn123Ins11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Ins11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Ins11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Ins11.Image = CType(resources.GetObject(Lexicon.GetString(393195606)), System.Drawing.Image)
        Me.Btn123Ins11.Location = New System.Drawing.Point(224, 208)
        Me.Btn123Ins11.Name = LookupTables5.GetString(393197234)
        Me.Btn123Ins11.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Ins11.TabIndex = 49
        Me.Btn123Ins11.Text = LookupTables3.GetString(393195594)
        '
        'EditorTextBox27
        '
        Me.EditorTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox27.Font = New System.Drawing.Font(LookupTables5.GetString(393197497), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox27.Location = New System.Drawing.Point(32, 208)
        Me.EditorTextBox27.Name = Lexicon.GetString(393195605)
        Me.EditorTextBox27.ReadOnly = True
        Me.EditorTextBox27.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox27.TabIndex = 48
        Me.EditorTextBox27.Text = LookupTables3.GetString(393197369)
        '
        'Btn123Ins3
        '
        Me.Btn123Ins3.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Ins3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Ins3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Ins3.Image = CType(resources.GetObject(StringTables.GetString(1577519265)), System.Drawing.Image)
        Me.Btn123Ins3.Location = New System.Drawing.Point(224, 176)
        Me.Btn123Ins3.Name = LookupTables2.GetString(393196928)
        Me.Btn123Ins3.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Ins3.TabIndex = 47
        Me.Btn123Ins3.Text = LookupTables5.GetString(393195594)
        '
        'EditorTextBox28
        '
        Me.EditorTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox28.Font = New System.Drawing.Font(LookupTables2.GetString(393197321), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox28.Location = New System.Drawing.Point(32, 176)
        Me.EditorTextBox28.Name = StringTables.GetString(1577519412)
        Me.EditorTextBox28.ReadOnly = True
        Me.EditorTextBox28.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox28.TabIndex = 46
        Me.EditorTextBox28.Text = LookupTables5.GetString(393197341)
        '
        'Btn123Ins2
        '
        Me.Btn123Ins2.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Ins2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Ins2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Ins2.Image = CType(resources.GetObject(LookupTables4.GetString(393195662)), System.Drawing.Image)
        Me.Btn123Ins2.Location = New System.Drawing.Point(224, 144)
        Me.Btn123Ins2.Name = LookupTables6.GetString(393197227)
        Me.Btn123Ins2.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Ins2.TabIndex = 45
        Me.Btn123Ins2.Text = LookupTables2.GetString(393195585)
        '
        'EditorTextBox29
        '
        Me.EditorTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox29.Font = New System.Drawing.Font(LookupTables6.GetString(393197486), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox29.Location = New System.Drawing.Point(32, 144)
        Me.EditorTextBox29.Name = LookupTables4.GetString(393195661)
        Me.EditorTextBox29.ReadOnly = True
        Me.EditorTextBox29.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox29.TabIndex = 44
        Me.EditorTextBox29.Text = LookupTables2.GetString(393197357)
        '
        'Btn123Ins1
        '
        Me.Btn123Ins1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Ins1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Ins1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Ins1.Image = CType(resources.GetObject(StringTable.GetString(393195524)), System.Drawing.Image)
        Me.Btn123Ins1.Location = New System.Drawing.Point(224, 112)
        Me.Btn123Ins1.Name = LookupTables4.GetString(393197226)
        Me.Btn123Ins1.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Ins1.TabIndex = 43
        Me.Btn123Ins1.Text = StringTables.GetString(1577519292)
        '
        'EditorTextBox30
        '
        Me.EditorTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox30.Font = New System.Drawing.Font(LookupTables4.GetString(393197433), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox30.Location = New System.Drawing.Point(32, 112)
        Me.EditorTextBox30.Name = StringTables.GetString(1577519266)
        Me.EditorTextBox30.ReadOnly = True
        Me.EditorTextBox30.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox30.TabIndex = 42
        Me.EditorTextBox30.Text = LookupTables5.GetString(393197341)
        '
        'Btn123DoB
        '
        Me.Btn123DoB.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123DoB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123DoB.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123DoB.Image = CType(resources.GetObject(LookupTables4.GetString(393195660)), System.Drawing.Image)
        Me.Btn123DoB.Location = New System.Drawing.Point(224, 80)
        Me.Btn123DoB.Name = StringTables.GetString(1577521114)
        Me.Btn123DoB.Size = New System.Drawing.Size(32, 24)
        Me.Btn123DoB.TabIndex = 41
        Me.Btn123DoB.Text = Lexicon.GetString(393195611)
        '
        'EditorTextBox31
        '
        Me.EditorTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox31.Font = New System.Drawing.Font(StringTables.GetString(1577521021), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox31.Location = New System.Drawing.Point(32, 80)
        Me.EditorTextBox31.Name = Lexicon.GetString(393196097)
        Me.EditorTextBox31.ReadOnly = True
        Me.EditorTextBox31.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox31.TabIndex = 40
        Me.EditorTextBox31.Text = LookupTables3.GetString(393197369)
        '
        'Btn123AccDate
        '
        Me.Btn123AccDate.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123AccDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123AccDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123AccDate.Image = CType(resources.GetObject(StringTables.GetString(1577519267)), System.Drawing.Image)
        Me.Btn123AccDate.Location = New System.Drawing.Point(224, 48)
        Me.Btn123AccDate.Name = Lexicon.GetString(393197361)
        Me.Btn123AccDate.Size = New System.Drawing.Size(32, 24)
        Me.Btn123AccDate.TabIndex = 39
        Me.Btn123AccDate.Text = LookupTables.GetString(393195611)
        '
        'EditorTextBox32
        '
        Me.EditorTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox32.Font = New System.Drawing.Font(Lexicon.GetString(393197434), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox32.Location = New System.Drawing.Point(32, 48)
        Me.EditorTextBox32.Name = LookupTables.GetString(393195606)
        Me.EditorTextBox32.ReadOnly = True
        Me.EditorTextBox32.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox32.TabIndex = 38
        Me.EditorTextBox32.Text = LookupTables7.GetString(393197369)
        '
        'Btn123Gen
        '
        Me.Btn123Gen.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Btn123Gen.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Btn123Gen.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Btn123Gen.Image = CType(resources.GetObject(Lexicon.GetString(393195604)), System.Drawing.Image)
        Me.Btn123Gen.Location = New System.Drawing.Point(224, 16)
        Me.Btn123Gen.Name = LookupTables.GetString(393197546)
        Me.Btn123Gen.Size = New System.Drawing.Size(32, 24)
        Me.Btn123Gen.TabIndex = 37
        Me.Btn123Gen.Text = StringTable.GetString(393195530)
        '
        'EditorTextBox33
        '
        Me.EditorTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.EditorTextBox33.Font = New System.Drawing.Font(LookupTables.GetString(393197437), 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EditorTextBox33.Location = New System.Drawing.Point(32, 16)
        Me.EditorTextBox33.Name = StringTable.GetString(393195643)
        Me.EditorTextBox33.ReadOnly = True
        Me.EditorTextBox33.Size = New System.Drawing.Size(184, 22)
        Me.EditorTextBox33.TabIndex = 36
        Me.EditorTextBox33.Text = LookupTables6.GetString(393197354)
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject(LookupTables4.GetString(393197437)), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(704, 664)
        Me.ImageButton2.Name = LookupTables6.GetString(393197566)
        Me.ImageButton2.NormalImage = CType(resources.GetObject(StringTables.GetString(1577520916)), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject(LookupTables5.GetString(393197445)), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.PreserveAspectRatio
        Me.ImageButton2.TabIndex = 35
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'MainForm2
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(848, 746)
        Me.Controls.Add(Me.BlendPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(180, 28)
        Me.Name = LookupTables4.GetString(393195651)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.BlendPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
