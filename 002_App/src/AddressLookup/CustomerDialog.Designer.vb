Namespace AddressLookup
Partial Class CustomerDialog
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(CustomerDialog))
        Me.DataGridTextBoxColumn1 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn2 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn3 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn4 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGrid1 = New System.Windows.Forms.DataGrid
        Me.DataGridTableStyle1 = New System.Windows.Forms.DataGridTableStyle
        Me.DataGridTextBoxColumn5 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn6 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.DataGridTextBoxColumn7 = New System.Windows.Forms.DataGridTextBoxColumn
        Me.Label1 = New System.Windows.Forms.Label
        Me.OleDbInsertCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbSelectCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbUpdateCommand1 = New System.Data.OleDb.OleDbCommand
        Me.OleDbDeleteCommand1 = New System.Data.OleDb.OleDbCommand
        Me.ImageButton1 = New VbPowerPack.ImageButton
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridTextBoxColumn1
        '
        Me.DataGridTextBoxColumn1.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn1.Format = resources.GetString("DataGridTextBoxColumn1.Format")
        Me.DataGridTextBoxColumn1.FormatInfo = Nothing
        Me.DataGridTextBoxColumn1.HeaderText = resources.GetString("DataGridTextBoxColumn1.HeaderText")
        Me.DataGridTextBoxColumn1.MappingName = resources.GetString("DataGridTextBoxColumn1.MappingName")
        Me.DataGridTextBoxColumn1.NullText = resources.GetString("DataGridTextBoxColumn1.NullText")
        Me.DataGridTextBoxColumn1.Width = 90
        '
        'DataGridTextBoxColumn2
        '
        Me.DataGridTextBoxColumn2.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn2.Format = resources.GetString("DataGridTextBoxColumn2.Format")
        Me.DataGridTextBoxColumn2.FormatInfo = Nothing
        Me.DataGridTextBoxColumn2.HeaderText = resources.GetString("DataGridTextBoxColumn2.HeaderText")
        Me.DataGridTextBoxColumn2.MappingName = resources.GetString("DataGridTextBoxColumn2.MappingName")
        Me.DataGridTextBoxColumn2.NullText = resources.GetString("DataGridTextBoxColumn2.NullText")
        Me.DataGridTextBoxColumn2.Width = 175
        '
        'DataGridTextBoxColumn3
        '
        Me.DataGridTextBoxColumn3.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn3.Format = resources.GetString("DataGridTextBoxColumn3.Format")
        Me.DataGridTextBoxColumn3.FormatInfo = Nothing
        Me.DataGridTextBoxColumn3.HeaderText = resources.GetString("DataGridTextBoxColumn3.HeaderText")
        Me.DataGridTextBoxColumn3.MappingName = resources.GetString("DataGridTextBoxColumn3.MappingName")
        Me.DataGridTextBoxColumn3.NullText = resources.GetString("DataGridTextBoxColumn3.NullText")
        Me.DataGridTextBoxColumn3.Width = 175
        '
        'DataGridTextBoxColumn4
        '
        Me.DataGridTextBoxColumn4.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn4.Format = resources.GetString("DataGridTextBoxColumn4.Format")
        Me.DataGridTextBoxColumn4.FormatInfo = Nothing
        Me.DataGridTextBoxColumn4.HeaderText = resources.GetString("DataGridTextBoxColumn4.HeaderText")
        Me.DataGridTextBoxColumn4.MappingName = resources.GetString("DataGridTextBoxColumn4.MappingName")
        Me.DataGridTextBoxColumn4.NullText = resources.GetString("DataGridTextBoxColumn4.NullText")
        Me.DataGridTextBoxColumn4.Width = 125
        '
        'DataGrid1
        '
        Me.DataGrid1.BackgroundColor = System.Drawing.SystemColors.ScrollBar
        Me.DataGrid1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DataGrid1.CaptionVisible = False
        Me.DataGrid1.DataMember = resources.GetString("DataGrid1.DataMember")
        Me.DataGrid1.Font = New System.Drawing.Font(resources.GetString("DataGrid1.Font"), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DataGrid1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGrid1.Location = New System.Drawing.Point(16, 48)
        Me.DataGrid1.Name = resources.GetString("DataGrid1.Name")
        Me.DataGrid1.ReadOnly = True
        Me.DataGrid1.Size = New System.Drawing.Size(712, 232)
        Me.DataGrid1.TabIndex = 4
        Me.DataGrid1.TableStyles.AddRange(New System.Windows.Forms.DataGridTableStyle() {Me.DataGridTableStyle1})
        Me.DataGrid1.TabStop = False
        '
        'DataGridTableStyle1
        '
        Me.DataGridTableStyle1.AlternatingBackColor = System.Drawing.Color.AliceBlue
        Me.DataGridTableStyle1.DataGrid = Me.DataGrid1
        Me.DataGridTableStyle1.GridColumnStyles.AddRange(New System.Windows.Forms.DataGridColumnStyle() {Me.DataGridTextBoxColumn1, Me.DataGridTextBoxColumn2, Me.DataGridTextBoxColumn3, Me.DataGridTextBoxColumn4, Me.DataGridTextBoxColumn5, Me.DataGridTextBoxColumn6, Me.DataGridTextBoxColumn7})
        Me.DataGridTableStyle1.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.DataGridTableStyle1.MappingName = resources.GetString("DataGridTableStyle1.MappingName")
        '
        'DataGridTextBoxColumn5
        '
        Me.DataGridTextBoxColumn5.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn5.Format = resources.GetString("DataGridTextBoxColumn5.Format")
        Me.DataGridTextBoxColumn5.FormatInfo = Nothing
        Me.DataGridTextBoxColumn5.HeaderText = resources.GetString("DataGridTextBoxColumn5.HeaderText")
        Me.DataGridTextBoxColumn5.MappingName = resources.GetString("DataGridTextBoxColumn5.MappingName")
        Me.DataGridTextBoxColumn5.NullText = resources.GetString("DataGridTextBoxColumn5.NullText")
        Me.DataGridTextBoxColumn5.Width = 125
        '
        'DataGridTextBoxColumn6
        '
        Me.DataGridTextBoxColumn6.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn6.Format = resources.GetString("DataGridTextBoxColumn6.Format")
        Me.DataGridTextBoxColumn6.FormatInfo = Nothing
        Me.DataGridTextBoxColumn6.HeaderText = resources.GetString("DataGridTextBoxColumn6.HeaderText")
        Me.DataGridTextBoxColumn6.MappingName = resources.GetString("DataGridTextBoxColumn6.MappingName")
        Me.DataGridTextBoxColumn6.NullText = resources.GetString("DataGridTextBoxColumn6.NullText")
        Me.DataGridTextBoxColumn6.Width = 175
        '
        'DataGridTextBoxColumn7
        '
        Me.DataGridTextBoxColumn7.Alignment = System.Windows.Forms.HorizontalAlignment.Center
        Me.DataGridTextBoxColumn7.Format = resources.GetString("DataGridTextBoxColumn7.Format")
        Me.DataGridTextBoxColumn7.FormatInfo = Nothing
        Me.DataGridTextBoxColumn7.HeaderText = resources.GetString("DataGridTextBoxColumn7.HeaderText")
        Me.DataGridTextBoxColumn7.MappingName = resources.GetString("DataGridTextBoxColumn7.MappingName")
        Me.DataGridTextBoxColumn7.NullText = resources.GetString("DataGridTextBoxColumn7.NullText")
        Me.DataGridTextBoxColumn7.Width = 175
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Black
        Me.Label1.Font = New System.Drawing.Font(resources.GetString("Label1.Font"), 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Yellow
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = resources.GetString("Label1.Name")
        Me.Label1.Size = New System.Drawing.Size(1032, 32)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = resources.GetString("Label1.Text")
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OleDbInsertCommand1
        '
        Me.OleDbInsertCommand1.CommandText = resources.GetString("OleDbInsertCommand1.CommandText")
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters1")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters2"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters3")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters4"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters5")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters6"), System.Data.OleDb.OleDbType.VarWChar, 70, resources.GetString("OleDbInsertCommand1.Parameters7")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters8"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters9")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters10"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters11")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters12"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters13")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters14"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbInsertCommand1.Parameters15")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters16"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbInsertCommand1.Parameters17")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters18"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters19")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters20"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbInsertCommand1.Parameters21")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters22"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters23")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters24"), System.Data.OleDb.OleDbType.VarWChar, 200, resources.GetString("OleDbInsertCommand1.Parameters25")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters26"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbInsertCommand1.Parameters27")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters28"), System.Data.OleDb.OleDbType.VarWChar, 75, resources.GetString("OleDbInsertCommand1.Parameters29")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters30"), System.Data.OleDb.OleDbType.VarWChar, 75, resources.GetString("OleDbInsertCommand1.Parameters31")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters32"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters33")))
        Me.OleDbInsertCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbInsertCommand1.Parameters34"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbInsertCommand1.Parameters35")))
        '
        'OleDbSelectCommand1
        '
        Me.OleDbSelectCommand1.CommandText = resources.GetString("OleDbSelectCommand1.CommandText")
        '
        'OleDbUpdateCommand1
        '
        Me.OleDbUpdateCommand1.CommandText = resources.GetString("OleDbUpdateCommand1.CommandText")
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters1")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters2"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters3")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters4"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters5")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters6"), System.Data.OleDb.OleDbType.VarWChar, 70, resources.GetString("OleDbUpdateCommand1.Parameters7")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters8"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters9")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters10"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters11")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters12"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters13")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters14"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbUpdateCommand1.Parameters15")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters16"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbUpdateCommand1.Parameters17")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters18"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters19")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters20"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbUpdateCommand1.Parameters21")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters22"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters23")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters24"), System.Data.OleDb.OleDbType.VarWChar, 200, resources.GetString("OleDbUpdateCommand1.Parameters25")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters26"), System.Data.OleDb.OleDbType.VarWChar, 100, resources.GetString("OleDbUpdateCommand1.Parameters27")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters28"), System.Data.OleDb.OleDbType.VarWChar, 75, resources.GetString("OleDbUpdateCommand1.Parameters29")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters30"), System.Data.OleDb.OleDbType.VarWChar, 75, resources.GetString("OleDbUpdateCommand1.Parameters31")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters32"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters33")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters34"), System.Data.OleDb.OleDbType.VarWChar, 50, resources.GetString("OleDbUpdateCommand1.Parameters35")))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters38"), System.Data.OleDb.OleDbType.Integer, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters39"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters40"), System.Data.OleDb.OleDbType.VarWChar, 200, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters41"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters42"), System.Data.OleDb.OleDbType.VarWChar, 200, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters43"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters44"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters45"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters46"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters47"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters48"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters49"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters50"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters51"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters52"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters53"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters54"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters55"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters56"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters57"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters58"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters59"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters60"), System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters61"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters62"), System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters63"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters64"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters65"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters66"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters67"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters68"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters69"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters70"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters71"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters72"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters73"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters74"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters75"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters76"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters77"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters78"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters79"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters80"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters81"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters82"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters83"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters84"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters85"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters86"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters87"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters88"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters89"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters90"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters91"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters92"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters93"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters94"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters95"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters96"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters97"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters98"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters99"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters100"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters101"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters102"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters103"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters104"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters105"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters106"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters107"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters108"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters109"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters110"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbUpdateCommand1.Parameters111"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbUpdateCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbUpdateCommand1.Parameters36"), System.Data.OleDb.OleDbType.Integer, 4, resources.GetString("OleDbUpdateCommand1.Parameters37")))
        '
        'OleDbDeleteCommand1
        '
        Me.OleDbDeleteCommand1.CommandText = resources.GetString("OleDbDeleteCommand1.CommandText")
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters"), System.Data.OleDb.OleDbType.Integer, 4, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters1"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters2"), System.Data.OleDb.OleDbType.VarWChar, 200, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters3"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters4"), System.Data.OleDb.OleDbType.VarWChar, 200, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters5"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters6"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters7"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters8"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters9"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters10"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters11"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters12"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters13"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters14"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters15"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters16"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters17"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters18"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters19"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters20"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters21"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters22"), System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters23"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters24"), System.Data.OleDb.OleDbType.VarWChar, 70, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters25"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters26"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters27"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters28"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters29"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters30"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters31"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters32"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters33"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters34"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters35"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters36"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters37"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters38"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters39"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters40"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters41"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters42"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters43"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters44"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters45"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters46"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters47"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters48"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters49"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters50"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters51"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters52"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters53"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters54"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters55"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters56"), System.Data.OleDb.OleDbType.VarWChar, 100, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters57"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters58"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters59"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters60"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters61"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters62"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters63"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters64"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters65"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters66"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters67"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters68"), System.Data.OleDb.OleDbType.VarWChar, 75, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters69"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters70"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters71"), System.Data.DataRowVersion.Original, Nothing))
        Me.OleDbDeleteCommand1.Parameters.Add(New System.Data.OleDb.OleDbParameter(resources.GetString("OleDbDeleteCommand1.Parameters72"), System.Data.OleDb.OleDbType.VarWChar, 50, System.Data.ParameterDirection.Input, False, CType(0, Byte), CType(0, Byte), resources.GetString("OleDbDeleteCommand1.Parameters73"), System.Data.DataRowVersion.Original, Nothing))
        '
        'ImageButton1
        '
        Me.ImageButton1.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton1.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton1.HoverImage = DirectCast(resources.GetObject("ImageButton1.HoverImage"), System.Drawing.Image)
        Me.ImageButton1.Location = New System.Drawing.Point(912, 48)
        Me.ImageButton1.Name = resources.GetString("ImageButton1.Name")
        Me.ImageButton1.NormalImage = DirectCast(resources.GetObject("ImageButton1.NormalImage"), System.Drawing.Image)
        Me.ImageButton1.PressedImage = DirectCast(resources.GetObject("ImageButton1.PressedImage"), System.Drawing.Image)
        Me.ImageButton1.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton1.SizeMode = VbPowerPack.ImageButtonSizeMode.StretchImage
        Me.ImageButton1.TabIndex = 311
        Me.ImageButton1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'CustomerDialog
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1022, 368)
        Me.ControlBox = False
        Me.Controls.Add(Me.ImageButton1)
        Me.Controls.Add(Me.DataGrid1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(0, 415)
        Me.Name = resources.GetString("$this.Name")
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.DataGrid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents OleDbInsertCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataGridTextBoxColumn7 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn6 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn5 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DataGridTableStyle1 As System.Windows.Forms.DataGridTableStyle
    Friend WithEvents DataGridTextBoxColumn4 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn3 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents DataGridTextBoxColumn1 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents OleDbDeleteCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents OleDbSelectCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents ImageButton1 As VbPowerPack.ImageButton
    Friend WithEvents DataGridTextBoxColumn2 As System.Windows.Forms.DataGridTextBoxColumn
    Friend WithEvents OleDbUpdateCommand1 As System.Data.OleDb.OleDbCommand
    Friend WithEvents DataGrid1 As System.Windows.Forms.DataGrid
End Class
End Namespace
