Namespace App.Dialogs
Partial Public NotInheritable Class OptionsForm
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    Private components As System.ComponentModel.IContainer
    Friend WithEvents LayoutPanel As System.Windows.Forms.Panel
    Friend WithEvents Column6Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column7Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column8Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column9Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column10Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column11Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column12Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column13Check As System.Windows.Forms.CheckBox
    Friend WithEvents Column14Check As System.Windows.Forms.CheckBox
    Friend WithEvents FirstComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SecondComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ThirdComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FourthComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents FifthComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SixthComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents SeventhComboCheck As System.Windows.Forms.CheckBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents CPTCTWO_1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboThree_0 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboThree_1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboFive_0 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboFive_1 As System.Windows.Forms.ComboBox
    Friend WithEvents IdBox As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox1 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox2 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox3 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox5 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox6 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox7 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox8 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox9 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox10 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox11 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox12 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox13 As System.Windows.Forms.TextBox
    Friend WithEvents LabelBox14 As System.Windows.Forms.TextBox
    Friend WithEvents OkButton As System.Windows.Forms.Button

    ' Written for this form, which had no InitializeComponent: the controls its code uses, plainly laid out.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.LayoutPanel = New System.Windows.Forms.Panel
        Me.PrimaryCheck = New System.Windows.Forms.CheckBox
        Me.SecondaryCheck = New System.Windows.Forms.CheckBox
        Me.TertiaryCheck = New System.Windows.Forms.CheckBox
        Me.PrimaryCombo = New System.Windows.Forms.ComboBox
        Me.SecondaryCombo = New System.Windows.Forms.ComboBox
        Me.TertiaryCombo = New System.Windows.Forms.ComboBox
        Me.Column6Check = New System.Windows.Forms.CheckBox
        Me.Column7Check = New System.Windows.Forms.CheckBox
        Me.Column8Check = New System.Windows.Forms.CheckBox
        Me.Column9Check = New System.Windows.Forms.CheckBox
        Me.Column10Check = New System.Windows.Forms.CheckBox
        Me.Column11Check = New System.Windows.Forms.CheckBox
        Me.Column12Check = New System.Windows.Forms.CheckBox
        Me.Column13Check = New System.Windows.Forms.CheckBox
        Me.Column14Check = New System.Windows.Forms.CheckBox
        Me.FirstComboCheck = New System.Windows.Forms.CheckBox
        Me.SecondComboCheck = New System.Windows.Forms.CheckBox
        Me.ThirdComboCheck = New System.Windows.Forms.CheckBox
        Me.FourthComboCheck = New System.Windows.Forms.CheckBox
        Me.FifthComboCheck = New System.Windows.Forms.CheckBox
        Me.SixthComboCheck = New System.Windows.Forms.CheckBox
        Me.SeventhComboCheck = New System.Windows.Forms.CheckBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.CPTCTWO_1 = New System.Windows.Forms.ComboBox
        Me.ComboThree_0 = New System.Windows.Forms.ComboBox
        Me.ComboThree_1 = New System.Windows.Forms.ComboBox
        Me.ComboFive_0 = New System.Windows.Forms.ComboBox
        Me.ComboFive_1 = New System.Windows.Forms.ComboBox
        Me.IdBox = New System.Windows.Forms.TextBox
        Me.LabelBox1 = New System.Windows.Forms.TextBox
        Me.LabelBox2 = New System.Windows.Forms.TextBox
        Me.LabelBox3 = New System.Windows.Forms.TextBox
        Me.LabelBox4 = New System.Windows.Forms.TextBox
        Me.LabelBox5 = New System.Windows.Forms.TextBox
        Me.LabelBox6 = New System.Windows.Forms.TextBox
        Me.LabelBox7 = New System.Windows.Forms.TextBox
        Me.LabelBox8 = New System.Windows.Forms.TextBox
        Me.LabelBox9 = New System.Windows.Forms.TextBox
        Me.LabelBox10 = New System.Windows.Forms.TextBox
        Me.LabelBox11 = New System.Windows.Forms.TextBox
        Me.LabelBox12 = New System.Windows.Forms.TextBox
        Me.LabelBox13 = New System.Windows.Forms.TextBox
        Me.LabelBox14 = New System.Windows.Forms.TextBox
        Me.LabelBox15 = New System.Windows.Forms.TextBox
        Me.LabelBox16 = New System.Windows.Forms.TextBox
        Me.LabelBox17 = New System.Windows.Forms.TextBox
        Me.LabelBox18 = New System.Windows.Forms.TextBox
        Me.LabelBox19 = New System.Windows.Forms.TextBox
        Me.LabelBox20 = New System.Windows.Forms.TextBox
        Me.LabelBox21 = New System.Windows.Forms.TextBox
        Me.LabelBox22 = New System.Windows.Forms.TextBox
        Me.LabelBox23 = New System.Windows.Forms.TextBox
        Me.LabelBox24 = New System.Windows.Forms.TextBox
        Me.LabelBox25 = New System.Windows.Forms.TextBox
        Me.LabelBox26 = New System.Windows.Forms.TextBox
        Me.LabelBox27 = New System.Windows.Forms.TextBox
        Me.LabelBox28 = New System.Windows.Forms.TextBox
        Me.LabelBox29 = New System.Windows.Forms.TextBox
        Me.LabelBox30 = New System.Windows.Forms.TextBox
        Me.LabelBox31 = New System.Windows.Forms.TextBox
        Me.LabelBox32 = New System.Windows.Forms.TextBox
        Me.LabelBox33 = New System.Windows.Forms.TextBox
        Me.LabelBox34 = New System.Windows.Forms.TextBox
        Me.LabelBox35 = New System.Windows.Forms.TextBox
        Me.LabelBox36 = New System.Windows.Forms.TextBox
        Me.LabelBox37 = New System.Windows.Forms.TextBox
        Me.LabelBox38 = New System.Windows.Forms.TextBox
        Me.LabelBox39 = New System.Windows.Forms.TextBox
        Me.LabelBox40 = New System.Windows.Forms.TextBox
        Me.LabelBox41 = New System.Windows.Forms.TextBox
        Me.LabelBox42 = New System.Windows.Forms.TextBox
        Me.LabelBox43 = New System.Windows.Forms.TextBox
        Me.LabelBox44 = New System.Windows.Forms.TextBox
        Me.LabelBox45 = New System.Windows.Forms.TextBox
        Me.LabelBox46 = New System.Windows.Forms.TextBox
        Me.LabelBox47 = New System.Windows.Forms.TextBox
        Me.LabelBox48 = New System.Windows.Forms.TextBox
        Me.LabelBox49 = New System.Windows.Forms.TextBox
        Me.LabelBox50 = New System.Windows.Forms.TextBox
        Me.LabelBox51 = New System.Windows.Forms.TextBox
        Me.LabelBox52 = New System.Windows.Forms.TextBox
        Me.LabelBox53 = New System.Windows.Forms.TextBox
        Me.LabelBox54 = New System.Windows.Forms.TextBox
        Me.LabelBox55 = New System.Windows.Forms.TextBox
        Me.LabelBox56 = New System.Windows.Forms.TextBox
        Me.LabelBox57 = New System.Windows.Forms.TextBox
        Me.LabelBox58 = New System.Windows.Forms.TextBox
        Me.LabelBox59 = New System.Windows.Forms.TextBox
        Me.LabelBox60 = New System.Windows.Forms.TextBox
        Me.OkButton = New System.Windows.Forms.Button
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me.components)
        '
        'PrimaryCheck
        '
        Me.PrimaryCheck.Location = New System.Drawing.Point(8, 8)
        Me.PrimaryCheck.Name = "PrimaryCheck"
        Me.PrimaryCheck.Text = "PrimaryCheck"
        Me.PrimaryCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.PrimaryCheck)
        '
        'SecondaryCheck
        '
        Me.SecondaryCheck.Location = New System.Drawing.Point(158, 8)
        Me.SecondaryCheck.Name = "SecondaryCheck"
        Me.SecondaryCheck.Text = "SecondaryCheck"
        Me.SecondaryCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.SecondaryCheck)
        '
        'TertiaryCheck
        '
        Me.TertiaryCheck.Location = New System.Drawing.Point(308, 8)
        Me.TertiaryCheck.Name = "TertiaryCheck"
        Me.TertiaryCheck.Text = "TertiaryCheck"
        Me.TertiaryCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.TertiaryCheck)
        '
        'PrimaryCombo
        '
        Me.PrimaryCombo.Location = New System.Drawing.Point(458, 8)
        Me.PrimaryCombo.Name = "PrimaryCombo"
        Me.PrimaryCombo.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.PrimaryCombo)
        '
        'SecondaryCombo
        '
        Me.SecondaryCombo.Location = New System.Drawing.Point(608, 8)
        Me.SecondaryCombo.Name = "SecondaryCombo"
        Me.SecondaryCombo.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.SecondaryCombo)
        '
        'TertiaryCombo
        '
        Me.TertiaryCombo.Location = New System.Drawing.Point(8, 36)
        Me.TertiaryCombo.Name = "TertiaryCombo"
        Me.TertiaryCombo.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.TertiaryCombo)
        '
        'Column6Check
        '
        Me.Column6Check.Location = New System.Drawing.Point(158, 36)
        Me.Column6Check.Name = "Column6Check"
        Me.Column6Check.Text = "Column6Check"
        Me.Column6Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column6Check)
        '
        'Column7Check
        '
        Me.Column7Check.Location = New System.Drawing.Point(308, 36)
        Me.Column7Check.Name = "Column7Check"
        Me.Column7Check.Text = "Column7Check"
        Me.Column7Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column7Check)
        '
        'Column8Check
        '
        Me.Column8Check.Location = New System.Drawing.Point(458, 36)
        Me.Column8Check.Name = "Column8Check"
        Me.Column8Check.Text = "Column8Check"
        Me.Column8Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column8Check)
        '
        'Column9Check
        '
        Me.Column9Check.Location = New System.Drawing.Point(608, 36)
        Me.Column9Check.Name = "Column9Check"
        Me.Column9Check.Text = "Column9Check"
        Me.Column9Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column9Check)
        '
        'Column10Check
        '
        Me.Column10Check.Location = New System.Drawing.Point(8, 64)
        Me.Column10Check.Name = "Column10Check"
        Me.Column10Check.Text = "Column10Check"
        Me.Column10Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column10Check)
        '
        'Column11Check
        '
        Me.Column11Check.Location = New System.Drawing.Point(158, 64)
        Me.Column11Check.Name = "Column11Check"
        Me.Column11Check.Text = "Column11Check"
        Me.Column11Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column11Check)
        '
        'Column12Check
        '
        Me.Column12Check.Location = New System.Drawing.Point(308, 64)
        Me.Column12Check.Name = "Column12Check"
        Me.Column12Check.Text = "Column12Check"
        Me.Column12Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column12Check)
        '
        'Column13Check
        '
        Me.Column13Check.Location = New System.Drawing.Point(458, 64)
        Me.Column13Check.Name = "Column13Check"
        Me.Column13Check.Text = "Column13Check"
        Me.Column13Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column13Check)
        '
        'Column14Check
        '
        Me.Column14Check.Location = New System.Drawing.Point(608, 64)
        Me.Column14Check.Name = "Column14Check"
        Me.Column14Check.Text = "Column14Check"
        Me.Column14Check.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.Column14Check)
        '
        'FirstComboCheck
        '
        Me.FirstComboCheck.Location = New System.Drawing.Point(8, 92)
        Me.FirstComboCheck.Name = "FirstComboCheck"
        Me.FirstComboCheck.Text = "FirstComboCheck"
        Me.FirstComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.FirstComboCheck)
        '
        'SecondComboCheck
        '
        Me.SecondComboCheck.Location = New System.Drawing.Point(158, 92)
        Me.SecondComboCheck.Name = "SecondComboCheck"
        Me.SecondComboCheck.Text = "SecondComboCheck"
        Me.SecondComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.SecondComboCheck)
        '
        'ThirdComboCheck
        '
        Me.ThirdComboCheck.Location = New System.Drawing.Point(308, 92)
        Me.ThirdComboCheck.Name = "ThirdComboCheck"
        Me.ThirdComboCheck.Text = "ThirdComboCheck"
        Me.ThirdComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ThirdComboCheck)
        '
        'FourthComboCheck
        '
        Me.FourthComboCheck.Location = New System.Drawing.Point(458, 92)
        Me.FourthComboCheck.Name = "FourthComboCheck"
        Me.FourthComboCheck.Text = "FourthComboCheck"
        Me.FourthComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.FourthComboCheck)
        '
        'FifthComboCheck
        '
        Me.FifthComboCheck.Location = New System.Drawing.Point(608, 92)
        Me.FifthComboCheck.Name = "FifthComboCheck"
        Me.FifthComboCheck.Text = "FifthComboCheck"
        Me.FifthComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.FifthComboCheck)
        '
        'SixthComboCheck
        '
        Me.SixthComboCheck.Location = New System.Drawing.Point(8, 120)
        Me.SixthComboCheck.Name = "SixthComboCheck"
        Me.SixthComboCheck.Text = "SixthComboCheck"
        Me.SixthComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.SixthComboCheck)
        '
        'SeventhComboCheck
        '
        Me.SeventhComboCheck.Location = New System.Drawing.Point(158, 120)
        Me.SeventhComboCheck.Name = "SeventhComboCheck"
        Me.SeventhComboCheck.Text = "SeventhComboCheck"
        Me.SeventhComboCheck.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.SeventhComboCheck)
        '
        'ComboBox1
        '
        Me.ComboBox1.Location = New System.Drawing.Point(308, 120)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ComboBox1)
        '
        'CPTCTWO_1
        '
        Me.CPTCTWO_1.Location = New System.Drawing.Point(458, 120)
        Me.CPTCTWO_1.Name = "CPTCTWO_1"
        Me.CPTCTWO_1.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.CPTCTWO_1)
        '
        'ComboThree_0
        '
        Me.ComboThree_0.Location = New System.Drawing.Point(608, 120)
        Me.ComboThree_0.Name = "ComboThree_0"
        Me.ComboThree_0.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ComboThree_0)
        '
        'ComboThree_1
        '
        Me.ComboThree_1.Location = New System.Drawing.Point(8, 148)
        Me.ComboThree_1.Name = "ComboThree_1"
        Me.ComboThree_1.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ComboThree_1)
        '
        'ComboFive_0
        '
        Me.ComboFive_0.Location = New System.Drawing.Point(158, 148)
        Me.ComboFive_0.Name = "ComboFive_0"
        Me.ComboFive_0.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ComboFive_0)
        '
        'ComboFive_1
        '
        Me.ComboFive_1.Location = New System.Drawing.Point(308, 148)
        Me.ComboFive_1.Name = "ComboFive_1"
        Me.ComboFive_1.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.ComboFive_1)
        '
        'IdBox
        '
        Me.IdBox.Location = New System.Drawing.Point(458, 148)
        Me.IdBox.Name = "IdBox"
        Me.IdBox.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.IdBox)
        '
        'LabelBox1
        '
        Me.LabelBox1.Location = New System.Drawing.Point(608, 148)
        Me.LabelBox1.Name = "LabelBox1"
        Me.LabelBox1.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox1)
        '
        'LabelBox2
        '
        Me.LabelBox2.Location = New System.Drawing.Point(8, 176)
        Me.LabelBox2.Name = "LabelBox2"
        Me.LabelBox2.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox2)
        '
        'LabelBox3
        '
        Me.LabelBox3.Location = New System.Drawing.Point(158, 176)
        Me.LabelBox3.Name = "LabelBox3"
        Me.LabelBox3.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox3)
        '
        'LabelBox4
        '
        Me.LabelBox4.Location = New System.Drawing.Point(308, 176)
        Me.LabelBox4.Name = "LabelBox4"
        Me.LabelBox4.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox4)
        '
        'LabelBox5
        '
        Me.LabelBox5.Location = New System.Drawing.Point(458, 176)
        Me.LabelBox5.Name = "LabelBox5"
        Me.LabelBox5.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox5)
        '
        'LabelBox6
        '
        Me.LabelBox6.Location = New System.Drawing.Point(608, 176)
        Me.LabelBox6.Name = "LabelBox6"
        Me.LabelBox6.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox6)
        '
        'LabelBox7
        '
        Me.LabelBox7.Location = New System.Drawing.Point(8, 204)
        Me.LabelBox7.Name = "LabelBox7"
        Me.LabelBox7.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox7)
        '
        'LabelBox8
        '
        Me.LabelBox8.Location = New System.Drawing.Point(158, 204)
        Me.LabelBox8.Name = "LabelBox8"
        Me.LabelBox8.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox8)
        '
        'LabelBox9
        '
        Me.LabelBox9.Location = New System.Drawing.Point(308, 204)
        Me.LabelBox9.Name = "LabelBox9"
        Me.LabelBox9.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox9)
        '
        'LabelBox10
        '
        Me.LabelBox10.Location = New System.Drawing.Point(458, 204)
        Me.LabelBox10.Name = "LabelBox10"
        Me.LabelBox10.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox10)
        '
        'LabelBox11
        '
        Me.LabelBox11.Location = New System.Drawing.Point(608, 204)
        Me.LabelBox11.Name = "LabelBox11"
        Me.LabelBox11.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox11)
        '
        'LabelBox12
        '
        Me.LabelBox12.Location = New System.Drawing.Point(8, 232)
        Me.LabelBox12.Name = "LabelBox12"
        Me.LabelBox12.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox12)
        '
        'LabelBox13
        '
        Me.LabelBox13.Location = New System.Drawing.Point(158, 232)
        Me.LabelBox13.Name = "LabelBox13"
        Me.LabelBox13.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox13)
        '
        'LabelBox14
        '
        Me.LabelBox14.Location = New System.Drawing.Point(308, 232)
        Me.LabelBox14.Name = "LabelBox14"
        Me.LabelBox14.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox14)
        '
        'LabelBox15
        '
        Me.LabelBox15.Location = New System.Drawing.Point(458, 232)
        Me.LabelBox15.Name = "LabelBox15"
        Me.LabelBox15.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox15)
        '
        'LabelBox16
        '
        Me.LabelBox16.Location = New System.Drawing.Point(608, 232)
        Me.LabelBox16.Name = "LabelBox16"
        Me.LabelBox16.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox16)
        '
        'LabelBox17
        '
        Me.LabelBox17.Location = New System.Drawing.Point(8, 260)
        Me.LabelBox17.Name = "LabelBox17"
        Me.LabelBox17.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox17)
        '
        'LabelBox18
        '
        Me.LabelBox18.Location = New System.Drawing.Point(158, 260)
        Me.LabelBox18.Name = "LabelBox18"
        Me.LabelBox18.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox18)
        '
        'LabelBox19
        '
        Me.LabelBox19.Location = New System.Drawing.Point(308, 260)
        Me.LabelBox19.Name = "LabelBox19"
        Me.LabelBox19.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox19)
        '
        'LabelBox20
        '
        Me.LabelBox20.Location = New System.Drawing.Point(458, 260)
        Me.LabelBox20.Name = "LabelBox20"
        Me.LabelBox20.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox20)
        '
        'LabelBox21
        '
        Me.LabelBox21.Location = New System.Drawing.Point(608, 260)
        Me.LabelBox21.Name = "LabelBox21"
        Me.LabelBox21.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox21)
        '
        'LabelBox22
        '
        Me.LabelBox22.Location = New System.Drawing.Point(8, 288)
        Me.LabelBox22.Name = "LabelBox22"
        Me.LabelBox22.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox22)
        '
        'LabelBox23
        '
        Me.LabelBox23.Location = New System.Drawing.Point(158, 288)
        Me.LabelBox23.Name = "LabelBox23"
        Me.LabelBox23.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox23)
        '
        'LabelBox24
        '
        Me.LabelBox24.Location = New System.Drawing.Point(308, 288)
        Me.LabelBox24.Name = "LabelBox24"
        Me.LabelBox24.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox24)
        '
        'LabelBox25
        '
        Me.LabelBox25.Location = New System.Drawing.Point(458, 288)
        Me.LabelBox25.Name = "LabelBox25"
        Me.LabelBox25.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox25)
        '
        'LabelBox26
        '
        Me.LabelBox26.Location = New System.Drawing.Point(608, 288)
        Me.LabelBox26.Name = "LabelBox26"
        Me.LabelBox26.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox26)
        '
        'LabelBox27
        '
        Me.LabelBox27.Location = New System.Drawing.Point(8, 316)
        Me.LabelBox27.Name = "LabelBox27"
        Me.LabelBox27.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox27)
        '
        'LabelBox28
        '
        Me.LabelBox28.Location = New System.Drawing.Point(158, 316)
        Me.LabelBox28.Name = "LabelBox28"
        Me.LabelBox28.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox28)
        '
        'LabelBox29
        '
        Me.LabelBox29.Location = New System.Drawing.Point(308, 316)
        Me.LabelBox29.Name = "LabelBox29"
        Me.LabelBox29.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox29)
        '
        'LabelBox30
        '
        Me.LabelBox30.Location = New System.Drawing.Point(458, 316)
        Me.LabelBox30.Name = "LabelBox30"
        Me.LabelBox30.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox30)
        '
        'LabelBox31
        '
        Me.LabelBox31.Location = New System.Drawing.Point(608, 316)
        Me.LabelBox31.Name = "LabelBox31"
        Me.LabelBox31.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox31)
        '
        'LabelBox32
        '
        Me.LabelBox32.Location = New System.Drawing.Point(8, 344)
        Me.LabelBox32.Name = "LabelBox32"
        Me.LabelBox32.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox32)
        '
        'LabelBox33
        '
        Me.LabelBox33.Location = New System.Drawing.Point(158, 344)
        Me.LabelBox33.Name = "LabelBox33"
        Me.LabelBox33.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox33)
        '
        'LabelBox34
        '
        Me.LabelBox34.Location = New System.Drawing.Point(308, 344)
        Me.LabelBox34.Name = "LabelBox34"
        Me.LabelBox34.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox34)
        '
        'LabelBox35
        '
        Me.LabelBox35.Location = New System.Drawing.Point(458, 344)
        Me.LabelBox35.Name = "LabelBox35"
        Me.LabelBox35.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox35)
        '
        'LabelBox36
        '
        Me.LabelBox36.Location = New System.Drawing.Point(608, 344)
        Me.LabelBox36.Name = "LabelBox36"
        Me.LabelBox36.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox36)
        '
        'LabelBox37
        '
        Me.LabelBox37.Location = New System.Drawing.Point(8, 372)
        Me.LabelBox37.Name = "LabelBox37"
        Me.LabelBox37.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox37)
        '
        'LabelBox38
        '
        Me.LabelBox38.Location = New System.Drawing.Point(158, 372)
        Me.LabelBox38.Name = "LabelBox38"
        Me.LabelBox38.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox38)
        '
        'LabelBox39
        '
        Me.LabelBox39.Location = New System.Drawing.Point(308, 372)
        Me.LabelBox39.Name = "LabelBox39"
        Me.LabelBox39.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox39)
        '
        'LabelBox40
        '
        Me.LabelBox40.Location = New System.Drawing.Point(458, 372)
        Me.LabelBox40.Name = "LabelBox40"
        Me.LabelBox40.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox40)
        '
        'LabelBox41
        '
        Me.LabelBox41.Location = New System.Drawing.Point(608, 372)
        Me.LabelBox41.Name = "LabelBox41"
        Me.LabelBox41.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox41)
        '
        'LabelBox42
        '
        Me.LabelBox42.Location = New System.Drawing.Point(8, 400)
        Me.LabelBox42.Name = "LabelBox42"
        Me.LabelBox42.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox42)
        '
        'LabelBox43
        '
        Me.LabelBox43.Location = New System.Drawing.Point(158, 400)
        Me.LabelBox43.Name = "LabelBox43"
        Me.LabelBox43.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox43)
        '
        'LabelBox44
        '
        Me.LabelBox44.Location = New System.Drawing.Point(308, 400)
        Me.LabelBox44.Name = "LabelBox44"
        Me.LabelBox44.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox44)
        '
        'LabelBox45
        '
        Me.LabelBox45.Location = New System.Drawing.Point(458, 400)
        Me.LabelBox45.Name = "LabelBox45"
        Me.LabelBox45.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox45)
        '
        'LabelBox46
        '
        Me.LabelBox46.Location = New System.Drawing.Point(608, 400)
        Me.LabelBox46.Name = "LabelBox46"
        Me.LabelBox46.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox46)
        '
        'LabelBox47
        '
        Me.LabelBox47.Location = New System.Drawing.Point(8, 428)
        Me.LabelBox47.Name = "LabelBox47"
        Me.LabelBox47.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox47)
        '
        'LabelBox48
        '
        Me.LabelBox48.Location = New System.Drawing.Point(158, 428)
        Me.LabelBox48.Name = "LabelBox48"
        Me.LabelBox48.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox48)
        '
        'LabelBox49
        '
        Me.LabelBox49.Location = New System.Drawing.Point(308, 428)
        Me.LabelBox49.Name = "LabelBox49"
        Me.LabelBox49.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox49)
        '
        'LabelBox50
        '
        Me.LabelBox50.Location = New System.Drawing.Point(458, 428)
        Me.LabelBox50.Name = "LabelBox50"
        Me.LabelBox50.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox50)
        '
        'LabelBox51
        '
        Me.LabelBox51.Location = New System.Drawing.Point(608, 428)
        Me.LabelBox51.Name = "LabelBox51"
        Me.LabelBox51.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox51)
        '
        'LabelBox52
        '
        Me.LabelBox52.Location = New System.Drawing.Point(8, 456)
        Me.LabelBox52.Name = "LabelBox52"
        Me.LabelBox52.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox52)
        '
        'LabelBox53
        '
        Me.LabelBox53.Location = New System.Drawing.Point(158, 456)
        Me.LabelBox53.Name = "LabelBox53"
        Me.LabelBox53.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox53)
        '
        'LabelBox54
        '
        Me.LabelBox54.Location = New System.Drawing.Point(308, 456)
        Me.LabelBox54.Name = "LabelBox54"
        Me.LabelBox54.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox54)
        '
        'LabelBox55
        '
        Me.LabelBox55.Location = New System.Drawing.Point(458, 456)
        Me.LabelBox55.Name = "LabelBox55"
        Me.LabelBox55.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox55)
        '
        'LabelBox56
        '
        Me.LabelBox56.Location = New System.Drawing.Point(608, 456)
        Me.LabelBox56.Name = "LabelBox56"
        Me.LabelBox56.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox56)
        '
        'LabelBox57
        '
        Me.LabelBox57.Location = New System.Drawing.Point(8, 484)
        Me.LabelBox57.Name = "LabelBox57"
        Me.LabelBox57.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox57)
        '
        'LabelBox58
        '
        Me.LabelBox58.Location = New System.Drawing.Point(158, 484)
        Me.LabelBox58.Name = "LabelBox58"
        Me.LabelBox58.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox58)
        '
        'LabelBox59
        '
        Me.LabelBox59.Location = New System.Drawing.Point(308, 484)
        Me.LabelBox59.Name = "LabelBox59"
        Me.LabelBox59.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox59)
        '
        'LabelBox60
        '
        Me.LabelBox60.Location = New System.Drawing.Point(458, 484)
        Me.LabelBox60.Name = "LabelBox60"
        Me.LabelBox60.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.LabelBox60)
        '
        'OkButton
        '
        Me.OkButton.Location = New System.Drawing.Point(608, 484)
        Me.OkButton.Name = "OkButton"
        Me.OkButton.Size = New System.Drawing.Size(142, 22)
        Me.LayoutPanel.Controls.Add(Me.OkButton)
        '
        'LayoutPanel
        '
        Me.LayoutPanel.Name = "LayoutPanel"
        Me.LayoutPanel.AutoScroll = True
        Me.LayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.LayoutPanel)
        Me.OkButton.Text = "OK"
        Me.ClientSize = New System.Drawing.Size(780, 560)
        Me.Name = "OptionsForm"
    End Sub

End Class
End Namespace
