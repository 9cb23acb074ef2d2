Namespace App.Forms
Partial Class AccountDetailForm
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

    Private components As System.ComponentModel.IContainer

    Friend WithEvents CUSTOMERTYPE As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CURRENTBALANCE As System.Windows.Forms.TextBox
    Friend WithEvents PAIDTODATE As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents DATEACCOUNTOPENEDBOX As System.Windows.Forms.TextBox
    Friend WithEvents lblBirth_Date As System.Windows.Forms.Label
    Friend WithEvents PRINCIPALBOX As System.Windows.Forms.TextBox
    Friend WithEvents ADJUSTMENTS As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NSFFEES As System.Windows.Forms.TextBox
    Friend WithEvents BlendPanel1 As VbPowerPack.BlendPanel
    Friend WithEvents PENALTYFEES As System.Windows.Forms.TextBox
    Friend WithEvents MISCFEES As System.Windows.Forms.TextBox
    Friend WithEvents LATEFEES As System.Windows.Forms.TextBox
    Friend WithEvents COURTFEES As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents COLLECTIONFEES As System.Windows.Forms.TextBox
    Friend WithEvents ATTORNEYFEES As System.Windows.Forms.TextBox
    Friend WithEvents ACCRUEDINTEREST As System.Windows.Forms.TextBox
    Friend WithEvents INTERESTPERCENTAGE As System.Windows.Forms.TextBox
    Friend WithEvents ImageButton2 As VbPowerPack.ImageButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DAYSINAGENCY As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DATERECEIVED As System.Windows.Forms.TextBox
    Friend WithEvents AUTHORIZEDUSER As System.Windows.Forms.TextBox
    Friend WithEvents CREDITSCORE As System.Windows.Forms.TextBox
    Friend WithEvents DATECHARGEDOFF As System.Windows.Forms.TextBox

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(AccountDetailForm))
        Me.CUSTOMERTYPE = New System.Windows.Forms.TextBox
        Me.lblBirth_Date = New System.Windows.Forms.Label
        Me.AUTHORIZEDUSER = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.CREDITSCORE = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.DATECHARGEDOFF = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.DATERECEIVED = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.DAYSINAGENCY = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.INTERESTPERCENTAGE = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ACCRUEDINTEREST = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.PRINCIPALBOX = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.PAIDTODATE = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.ATTORNEYFEES = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.ADJUSTMENTS = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.CURRENTBALANCE = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.COLLECTIONFEES = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.COURTFEES = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.LATEFEES = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.MISCFEES = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.PENALTYFEES = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.NSFFEES = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.BlendPanel1 = New VbPowerPack.BlendPanel
        Me.DATEACCOUNTOPENEDBOX = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.ImageButton2 = New VbPowerPack.ImageButton
        Me.BlendPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CUSTOMERTYPE
        '
        Me.CUSTOMERTYPE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CUSTOMERTYPE.ForeColor = System.Drawing.Color.Black
        Me.CUSTOMERTYPE.Location = New System.Drawing.Point(160, 24)
        Me.CUSTOMERTYPE.Name = "CUSTOMERTYPE"
        Me.CUSTOMERTYPE.ReadOnly = True
        Me.CUSTOMERTYPE.Size = New System.Drawing.Size(152, 23)
        Me.CUSTOMERTYPE.TabIndex = 141
        Me.CUSTOMERTYPE.TabStop = False
        Me.CUSTOMERTYPE.Text = "CUSTOMERTYPE"
        '
        'lblBirth_Date
        '
        Me.lblBirth_Date.BackColor = System.Drawing.Color.Transparent
        Me.lblBirth_Date.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBirth_Date.Font = New System.Drawing.Font("Courier", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBirth_Date.Location = New System.Drawing.Point(16, 24)
        Me.lblBirth_Date.Name = "lblBirth_Date"
        Me.lblBirth_Date.Size = New System.Drawing.Size(144, 23)
        Me.lblBirth_Date.TabIndex = 142
        Me.lblBirth_Date.Text = "CUSTOMERTYPE"
        '
        'AUTHORIZEDUSER
        '
        Me.AUTHORIZEDUSER.Font = New System.Drawing.Font("Courier", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AUTHORIZEDUSER.ForeColor = System.Drawing.Color.Black
        Me.AUTHORIZEDUSER.Location = New System.Drawing.Point(160, 56)
        Me.AUTHORIZEDUSER.Name = "AUTHORIZEDUSER"
        Me.AUTHORIZEDUSER.ReadOnly = True
        Me.AUTHORIZEDUSER.Size = New System.Drawing.Size(152, 23)
        Me.AUTHORIZEDUSER.TabIndex = 143
        Me.AUTHORIZEDUSER.TabStop = False
        Me.AUTHORIZEDUSER.Text = "AUTHORIZED USER"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(144, 23)
        Me.Label1.TabIndex = 144
        Me.Label1.Text = "CONSUMER NAME:"
        '
        'CREDITSCORE
        '
        Me.CREDITSCORE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CREDITSCORE.ForeColor = System.Drawing.Color.Black
        Me.CREDITSCORE.Location = New System.Drawing.Point(160, 88)
        Me.CREDITSCORE.Name = "CREDITSCORE"
        Me.CREDITSCORE.ReadOnly = True
        Me.CREDITSCORE.Size = New System.Drawing.Size(152, 23)
        Me.CREDITSCORE.TabIndex = 145
        Me.CREDITSCORE.TabStop = False
        Me.CREDITSCORE.Text = "CREDIT SCORE"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 88)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(144, 23)
        Me.Label2.TabIndex = 146
        Me.Label2.Text = "AVAILABLE BALANCE:"
        '
        'DATECHARGEDOFF
        '
        Me.DATECHARGEDOFF.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATECHARGEDOFF.ForeColor = System.Drawing.Color.Black
        Me.DATECHARGEDOFF.Location = New System.Drawing.Point(160, 120)
        Me.DATECHARGEDOFF.Name = "DATECHARGEDOFF"
        Me.DATECHARGEDOFF.ReadOnly = True
        Me.DATECHARGEDOFF.Size = New System.Drawing.Size(152, 23)
        Me.DATECHARGEDOFF.TabIndex = 147
        Me.DATECHARGEDOFF.TabStop = False
        Me.DATECHARGEDOFF.Text = "DATECHARGEDOFF"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Font = New System.Drawing.Font("Courier", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(16, 120)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(144, 23)
        Me.Label3.TabIndex = 148
        Me.Label3.Text = "CURRENT BALANCE:"
        '
        'DATERECEIVED
        '
        Me.DATERECEIVED.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATERECEIVED.ForeColor = System.Drawing.Color.Black
        Me.DATERECEIVED.Location = New System.Drawing.Point(160, 152)
        Me.DATERECEIVED.Name = "DATERECEIVED"
        Me.DATERECEIVED.ReadOnly = True
        Me.DATERECEIVED.Size = New System.Drawing.Size(152, 23)
        Me.DATERECEIVED.TabIndex = 149
        Me.DATERECEIVED.TabStop = False
        Me.DATERECEIVED.Text = "DATE RECEIVED"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 152)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(144, 23)
        Me.Label4.TabIndex = 150
        Me.Label4.Text = "SSN:"
        '
        'DAYSINAGENCY
        '
        Me.DAYSINAGENCY.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DAYSINAGENCY.ForeColor = System.Drawing.Color.Black
        Me.DAYSINAGENCY.Location = New System.Drawing.Point(160, 184)
        Me.DAYSINAGENCY.Name = "DAYSINAGENCY"
        Me.DAYSINAGENCY.ReadOnly = True
        Me.DAYSINAGENCY.Size = New System.Drawing.Size(152, 23)
        Me.DAYSINAGENCY.TabIndex = 151
        Me.DAYSINAGENCY.TabStop = False
        Me.DAYSINAGENCY.Text = "CONSUMER NAME"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(144, 23)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "CUSTOMER TYPE:"
        '
        'INTERESTPERCENTAGE
        '
        Me.INTERESTPERCENTAGE.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.INTERESTPERCENTAGE.ForeColor = System.Drawing.Color.Black
        Me.INTERESTPERCENTAGE.Location = New System.Drawing.Point(160, 248)
        Me.INTERESTPERCENTAGE.Name = "INTERESTPERCENTAGE"
        Me.INTERESTPERCENTAGE.ReadOnly = True
        Me.INTERESTPERCENTAGE.Size = New System.Drawing.Size(152, 23)
        Me.INTERESTPERCENTAGE.TabIndex = 153
        Me.INTERESTPERCENTAGE.TabStop = False
        Me.INTERESTPERCENTAGE.Text = "PHONE1"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label6.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(16, 248)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(144, 23)
        Me.Label6.TabIndex = 154
        Me.Label6.Text = "os principal:"
        '
        'ACCRUEDINTEREST
        '
        Me.ACCRUEDINTEREST.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ACCRUEDINTEREST.ForeColor = System.Drawing.Color.Black
        Me.ACCRUEDINTEREST.Location = New System.Drawing.Point(160, 280)
        Me.ACCRUEDINTEREST.Name = "ACCRUEDINTEREST"
        Me.ACCRUEDINTEREST.ReadOnly = True
        Me.ACCRUEDINTEREST.Size = New System.Drawing.Size(152, 23)
        Me.ACCRUEDINTEREST.TabIndex = 155
        Me.ACCRUEDINTEREST.TabStop = False
        Me.ACCRUEDINTEREST.Text = "ZIPCODE"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label7.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(16, 280)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(144, 23)
        Me.Label7.TabIndex = 156
        Me.Label7.Text = "STATE:"
        '
        'PRINCIPALBOX
        '
        Me.PRINCIPALBOX.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PRINCIPALBOX.ForeColor = System.Drawing.Color.Black
        Me.PRINCIPALBOX.Location = New System.Drawing.Point(160, 216)
        Me.PRINCIPALBOX.Name = "PRINCIPALBOX"
        Me.PRINCIPALBOX.ReadOnly = True
        Me.PRINCIPALBOX.Size = New System.Drawing.Size(152, 23)
        Me.PRINCIPALBOX.TabIndex = 157
        Me.PRINCIPALBOX.TabStop = False
        Me.PRINCIPALBOX.Text = "PRINCIPAL"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(16, 216)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(144, 23)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "DATE RECEIVED:"
        '
        'PAIDTODATE
        '
        Me.PAIDTODATE.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PAIDTODATE.ForeColor = System.Drawing.Color.Black
        Me.PAIDTODATE.Location = New System.Drawing.Point(160, 312)
        Me.PAIDTODATE.Name = "PAIDTODATE"
        Me.PAIDTODATE.ReadOnly = True
        Me.PAIDTODATE.Size = New System.Drawing.Size(152, 23)
        Me.PAIDTODATE.TabIndex = 159
        Me.PAIDTODATE.TabStop = False
        Me.PAIDTODATE.Text = "PAIDTODATE"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 312)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(144, 23)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "First Name:"
        '
        'ATTORNEYFEES
        '
        Me.ATTORNEYFEES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ATTORNEYFEES.ForeColor = System.Drawing.Color.Black
        Me.ATTORNEYFEES.Location = New System.Drawing.Point(480, 56)
        Me.ATTORNEYFEES.Name = "ATTORNEYFEES"
        Me.ATTORNEYFEES.ReadOnly = True
        Me.ATTORNEYFEES.Size = New System.Drawing.Size(120, 23)
        Me.ATTORNEYFEES.TabIndex = 161
        Me.ATTORNEYFEES.TabStop = False
        Me.ATTORNEYFEES.Text = "SUPER_CODE"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label10.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(336, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(144, 23)
        Me.Label10.TabIndex = 162
        Me.Label10.Text = "DAYS IN AGENCY:"
        '
        'ADJUSTMENTS
        '
        Me.ADJUSTMENTS.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ADJUSTMENTS.ForeColor = System.Drawing.Color.Black
        Me.ADJUSTMENTS.Location = New System.Drawing.Point(480, 280)
        Me.ADJUSTMENTS.Name = "ADJUSTMENTS"
        Me.ADJUSTMENTS.ReadOnly = True
        Me.ADJUSTMENTS.Size = New System.Drawing.Size(120, 23)
        Me.ADJUSTMENTS.TabIndex = 163
        Me.ADJUSTMENTS.TabStop = False
        Me.ADJUSTMENTS.Text = "ZIPCODE"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label11.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(336, 280)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(144, 23)
        Me.Label11.TabIndex = 164
        Me.Label11.Text = "authorized user:"
        '
        'CURRENTBALANCE
        '
        Me.CURRENTBALANCE.Font = New System.Drawing.Font("Courier", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CURRENTBALANCE.ForeColor = System.Drawing.Color.Black
        Me.CURRENTBALANCE.Location = New System.Drawing.Point(480, 312)
        Me.CURRENTBALANCE.Name = "CURRENTBALANCE"
        Me.CURRENTBALANCE.ReadOnly = True
        Me.CURRENTBALANCE.Size = New System.Drawing.Size(120, 23)
        Me.CURRENTBALANCE.TabIndex = 165
        Me.CURRENTBALANCE.TabStop = False
        Me.CURRENTBALANCE.Text = "CURRENTBALANCE"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label12.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(336, 312)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(144, 23)
        Me.Label12.TabIndex = 166
        Me.Label12.Text = "DATE CHARGED OFF"
        '
        'COLLECTIONFEES
        '
        Me.COLLECTIONFEES.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COLLECTIONFEES.ForeColor = System.Drawing.Color.Black
        Me.COLLECTIONFEES.Location = New System.Drawing.Point(480, 88)
        Me.COLLECTIONFEES.Name = "COLLECTIONFEES"
        Me.COLLECTIONFEES.ReadOnly = True
        Me.COLLECTIONFEES.Size = New System.Drawing.Size(120, 23)
        Me.COLLECTIONFEES.TabIndex = 167
        Me.COLLECTIONFEES.TabStop = False
        Me.COLLECTIONFEES.Text = "STATE_CODE"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(336, 88)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 23)
        Me.Label13.TabIndex = 168
        Me.Label13.Text = "acct # :"
        '
        'COURTFEES
        '
        Me.COURTFEES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.COURTFEES.ForeColor = System.Drawing.Color.Black
        Me.COURTFEES.Location = New System.Drawing.Point(480, 120)
        Me.COURTFEES.Name = "COURTFEES"
        Me.COURTFEES.ReadOnly = True
        Me.COURTFEES.Size = New System.Drawing.Size(120, 23)
        Me.COURTFEES.TabIndex = 169
        Me.COURTFEES.TabStop = False
        Me.COURTFEES.Text = "CITY"
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Font = New System.Drawing.Font("Courier", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(336, 120)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(144, 23)
        Me.Label14.TabIndex = 170
        Me.Label14.Text = "PAID TO DATE:"
        '
        'LATEFEES
        '
        Me.LATEFEES.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LATEFEES.ForeColor = System.Drawing.Color.Black
        Me.LATEFEES.Location = New System.Drawing.Point(480, 152)
        Me.LATEFEES.Name = "LATEFEES"
        Me.LATEFEES.ReadOnly = True
        Me.LATEFEES.Size = New System.Drawing.Size(120, 23)
        Me.LATEFEES.TabIndex = 171
        Me.LATEFEES.TabStop = False
        Me.LATEFEES.Text = "ADDR"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(336, 152)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(144, 23)
        Me.Label15.TabIndex = 172
        Me.Label15.Text = "date acct opened:"
        '
        'MISCFEES
        '
        Me.MISCFEES.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MISCFEES.ForeColor = System.Drawing.Color.Black
        Me.MISCFEES.Location = New System.Drawing.Point(480, 184)
        Me.MISCFEES.Name = "MISCFEES"
        Me.MISCFEES.ReadOnly = True
        Me.MISCFEES.Size = New System.Drawing.Size(120, 23)
        Me.MISCFEES.TabIndex = 173
        Me.MISCFEES.TabStop = False
        Me.MISCFEES.Text = "PHONE"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(336, 184)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 23)
        Me.Label16.TabIndex = 174
        Me.Label16.Text = "UNIQUE ID :"
        '
        'PENALTYFEES
        '
        Me.PENALTYFEES.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PENALTYFEES.ForeColor = System.Drawing.Color.Black
        Me.PENALTYFEES.Location = New System.Drawing.Point(480, 216)
        Me.PENALTYFEES.Name = "PENALTYFEES"
        Me.PENALTYFEES.ReadOnly = True
        Me.PENALTYFEES.Size = New System.Drawing.Size(120, 23)
        Me.PENALTYFEES.TabIndex = 175
        Me.PENALTYFEES.TabStop = False
        Me.PENALTYFEES.Text = "TELEPHONE"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(336, 216)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 23)
        Me.Label17.TabIndex = 176
        Me.Label17.Text = "PHONE1:"
        '
        'NSFFEES
        '
        Me.NSFFEES.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NSFFEES.ForeColor = System.Drawing.Color.Black
        Me.NSFFEES.Location = New System.Drawing.Point(480, 248)
        Me.NSFFEES.Name = "NSFFEES"
        Me.NSFFEES.ReadOnly = True
        Me.NSFFEES.Size = New System.Drawing.Size(120, 23)
        Me.NSFFEES.TabIndex = 177
        Me.NSFFEES.TabStop = False
        Me.NSFFEES.Text = "SSN"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(336, 248)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(144, 23)
        Me.Label18.TabIndex = 178
        Me.Label18.Text = "GENDER:"
        '
        'BlendPanel1
        '
        Me.BlendPanel1.Blend = New VbPowerPack.BlendFill(CType(1, VbPowerPack.BlendStyle), System.Drawing.Color.LightGray, System.Drawing.Color.White)
        Me.BlendPanel1.Controls.Add(Me.DATEACCOUNTOPENEDBOX)
        Me.BlendPanel1.Controls.Add(Me.Label19)
        Me.BlendPanel1.Controls.Add(Me.ImageButton2)
        Me.BlendPanel1.Controls.Add(Me.Label18)
        Me.BlendPanel1.Controls.Add(Me.Label17)
        Me.BlendPanel1.Controls.Add(Me.PENALTYFEES)
        Me.BlendPanel1.Controls.Add(Me.MISCFEES)
        Me.BlendPanel1.Controls.Add(Me.Label15)
        Me.BlendPanel1.Controls.Add(Me.ATTORNEYFEES)
        Me.BlendPanel1.Controls.Add(Me.LATEFEES)
        Me.BlendPanel1.Controls.Add(Me.Label14)
        Me.BlendPanel1.Controls.Add(Me.COURTFEES)
        Me.BlendPanel1.Controls.Add(Me.Label13)
        Me.BlendPanel1.Controls.Add(Me.COLLECTIONFEES)
        Me.BlendPanel1.Controls.Add(Me.CURRENTBALANCE)
        Me.BlendPanel1.Controls.Add(Me.Label11)
        Me.BlendPanel1.Controls.Add(Me.ADJUSTMENTS)
        Me.BlendPanel1.Controls.Add(Me.Label10)
        Me.BlendPanel1.Controls.Add(Me.NSFFEES)
        Me.BlendPanel1.Controls.Add(Me.Label16)
        Me.BlendPanel1.Controls.Add(Me.Label12)
        Me.BlendPanel1.Controls.Add(Me.lblBirth_Date)
        Me.BlendPanel1.Controls.Add(Me.CREDITSCORE)
        Me.BlendPanel1.Controls.Add(Me.Label8)
        Me.BlendPanel1.Controls.Add(Me.Label9)
        Me.BlendPanel1.Controls.Add(Me.PAIDTODATE)
        Me.BlendPanel1.Controls.Add(Me.PRINCIPALBOX)
        Me.BlendPanel1.Controls.Add(Me.Label7)
        Me.BlendPanel1.Controls.Add(Me.ACCRUEDINTEREST)
        Me.BlendPanel1.Controls.Add(Me.Label6)
        Me.BlendPanel1.Controls.Add(Me.Label5)
        Me.BlendPanel1.Controls.Add(Me.DAYSINAGENCY)
        Me.BlendPanel1.Controls.Add(Me.DATERECEIVED)
        Me.BlendPanel1.Controls.Add(Me.Label3)
        Me.BlendPanel1.Controls.Add(Me.DATECHARGEDOFF)
        Me.BlendPanel1.Controls.Add(Me.Label2)
        Me.BlendPanel1.Controls.Add(Me.Label1)
        Me.BlendPanel1.Controls.Add(Me.AUTHORIZEDUSER)
        Me.BlendPanel1.Controls.Add(Me.CUSTOMERTYPE)
        Me.BlendPanel1.Controls.Add(Me.Label4)
        Me.BlendPanel1.Controls.Add(Me.INTERESTPERCENTAGE)
        Me.BlendPanel1.Location = New System.Drawing.Point(0, 0)
        Me.BlendPanel1.Name = "BlendPanel1"
        Me.BlendPanel1.Size = New System.Drawing.Size(648, 456)
        Me.BlendPanel1.TabIndex = 179
        '
        'DATEACCOUNTOPENEDBOX
        '
        Me.DATEACCOUNTOPENEDBOX.Font = New System.Drawing.Font("A010", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DATEACCOUNTOPENEDBOX.ForeColor = System.Drawing.Color.Black
        Me.DATEACCOUNTOPENEDBOX.Location = New System.Drawing.Point(480, 24)
        Me.DATEACCOUNTOPENEDBOX.Name = "DATEACCOUNTOPENEDBOX"
        Me.DATEACCOUNTOPENEDBOX.ReadOnly = True
        Me.DATEACCOUNTOPENEDBOX.Size = New System.Drawing.Size(120, 23)
        Me.DATEACCOUNTOPENEDBOX.TabIndex = 181
        Me.DATEACCOUNTOPENEDBOX.TabStop = False
        Me.DATEACCOUNTOPENEDBOX.Text = "DATE ACCOUNT OPENED"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Font = New System.Drawing.Font("A010", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(336, 24)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(144, 23)
        Me.Label19.TabIndex = 180
        Me.Label19.Text = "Credit Score:"
        '
        'ImageButton2
        '
        Me.ImageButton2.BackColor = System.Drawing.Color.Transparent
        Me.ImageButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ImageButton2.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.ImageButton2.HoverImage = CType(resources.GetObject("ImageButton2.HoverImage"), System.Drawing.Image)
        Me.ImageButton2.Location = New System.Drawing.Point(272, 360)
        Me.ImageButton2.Name = "ImageButton2"
        Me.ImageButton2.NormalImage = CType(resources.GetObject("ImageButton2.NormalImage"), System.Drawing.Image)
        Me.ImageButton2.PressedImage = CType(resources.GetObject("ImageButton2.PressedImage"), System.Drawing.Image)
        Me.ImageButton2.Size = New System.Drawing.Size(100, 32)
        Me.ImageButton2.SizeMode = VbPowerPack.ImageButtonSizeMode.AutoSize
        Me.ImageButton2.TabIndex = 179
        Me.ImageButton2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'AccountDetailForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(610, 408)
        Me.ControlBox = False
        Me.Controls.Add(Me.BlendPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "AccountDetailForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Ledger Balance"
        Me.BlendPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
