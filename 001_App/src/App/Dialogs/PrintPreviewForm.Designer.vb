Namespace App.Dialogs
Partial Public NotInheritable Class PrintPreviewForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents C1PrintPreview1 As C1.Win.C1PrintPreview.C1PrintPreview
    Friend WithEvents PreviewToolBarButton19 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton18 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton1 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton2 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton3 As C1.Win.C1PrintPreview.PreviewToolBarButton

    Friend WithEvents Letterexception As C1.Win.C1Report.C1Report
    Friend WithEvents Recall As C1.Win.C1Report.C1Report
    Friend WithEvents HEADINGVISIBLE As System.Windows.Forms.TextBox
    Friend WithEvents STYLE6 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE5 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE4 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE3 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE2 As System.Windows.Forms.TextBox
    Friend WithEvents STYLE1 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE6 As System.Windows.Forms.TextBox
    Friend WithEvents PreviewToolBarButton17 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SIZE5 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE4 As System.Windows.Forms.TextBox
    Friend WithEvents PreviewToolBarButton4 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton5 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton6 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton7 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents SIZE3 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE2 As System.Windows.Forms.TextBox
    Friend WithEvents SIZE1 As System.Windows.Forms.TextBox
    Friend WithEvents FONT6 As System.Windows.Forms.TextBox
    Friend WithEvents FONT5 As System.Windows.Forms.TextBox
    Friend WithEvents FONT4 As System.Windows.Forms.TextBox
    Friend WithEvents FONT3 As System.Windows.Forms.TextBox
    Friend WithEvents FONT2 As System.Windows.Forms.TextBox
    Friend WithEvents FONT1 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER6 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER5 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER4 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER3 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER2 As System.Windows.Forms.TextBox
    Friend WithEvents HEADER1 As System.Windows.Forms.TextBox
    Friend WithEvents PreviewToolBarButton33 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton32 As C1.Win.C1PrintPreview.PreviewToolBarButton

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents PreviewToolBarButton31 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton16 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton21 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton15 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton14 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton13 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton12 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton11 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton10 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton9 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton30 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton8 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton22 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton23 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton24 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton25 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton26 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton27 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton20 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton28 As C1.Win.C1PrintPreview.PreviewToolBarButton
    Friend WithEvents PreviewToolBarButton29 As C1.Win.C1PrintPreview.PreviewToolBarButton

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(PrintPreviewForm))
        Me.C1PrintPreview1 = New C1.Win.C1PrintPreview.C1PrintPreview
        Me.PreviewToolBarButton1 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton2 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton3 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton4 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton5 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton6 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton7 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton8 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton9 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton10 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton11 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton12 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton13 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton14 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton15 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton16 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton17 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton18 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton19 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton20 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton21 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton22 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton23 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton24 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton25 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton26 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton27 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton28 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton29 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton30 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton31 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton32 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.PreviewToolBarButton33 = New C1.Win.C1PrintPreview.PreviewToolBarButton
        Me.HEADER1 = New System.Windows.Forms.TextBox
        Me.HEADER2 = New System.Windows.Forms.TextBox
        Me.HEADER3 = New System.Windows.Forms.TextBox
        Me.HEADER4 = New System.Windows.Forms.TextBox
        Me.HEADER5 = New System.Windows.Forms.TextBox
        Me.HEADER6 = New System.Windows.Forms.TextBox
        Me.FONT1 = New System.Windows.Forms.TextBox
        Me.FONT2 = New System.Windows.Forms.TextBox
        Me.FONT3 = New System.Windows.Forms.TextBox
        Me.FONT4 = New System.Windows.Forms.TextBox
        Me.FONT5 = New System.Windows.Forms.TextBox
        Me.FONT6 = New System.Windows.Forms.TextBox
        Me.SIZE1 = New System.Windows.Forms.TextBox
        Me.SIZE2 = New System.Windows.Forms.TextBox
        Me.SIZE3 = New System.Windows.Forms.TextBox
        Me.SIZE4 = New System.Windows.Forms.TextBox
        Me.SIZE5 = New System.Windows.Forms.TextBox
        Me.SIZE6 = New System.Windows.Forms.TextBox
        Me.STYLE1 = New System.Windows.Forms.TextBox
        Me.STYLE2 = New System.Windows.Forms.TextBox
        Me.STYLE3 = New System.Windows.Forms.TextBox
        Me.STYLE4 = New System.Windows.Forms.TextBox
        Me.STYLE5 = New System.Windows.Forms.TextBox
        Me.STYLE6 = New System.Windows.Forms.TextBox
        Me.HEADINGVISIBLE = New System.Windows.Forms.TextBox
        Me.Recall = New C1.Win.C1Report.C1Report
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Letterexception = New C1.Win.C1Report.C1Report
        CType(Me.C1PrintPreview1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Recall, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Letterexception, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'C1PrintPreview1
        '
        Me.C1PrintPreview1.C1DPageSettings = ""
        Me.C1PrintPreview1.Location = New System.Drawing.Point(0, 0)
        Me.C1PrintPreview1.Name = "C1PrintPreview1"
        Me.C1PrintPreview1.NavigationBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1PrintPreview1.NavigationBar.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1PrintPreview1.NavigationBar.OutlineView.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1PrintPreview1.NavigationBar.OutlineView.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1PrintPreview1.NavigationBar.OutlineView.Indent = 19
        Me.C1PrintPreview1.NavigationBar.OutlineView.ItemHeight = 16
        Me.C1PrintPreview1.NavigationBar.OutlineView.TabIndex = 0
        Me.C1PrintPreview1.NavigationBar.OutlineView.Visible = False
        Me.C1PrintPreview1.NavigationBar.Padding = New System.Drawing.Point(6, 3)
        Me.C1PrintPreview1.NavigationBar.TabIndex = 2
        Me.C1PrintPreview1.NavigationBar.ThumbnailsView.AutoArrange = True
        Me.C1PrintPreview1.NavigationBar.ThumbnailsView.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1PrintPreview1.NavigationBar.ThumbnailsView.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1PrintPreview1.NavigationBar.ThumbnailsView.TabIndex = 0
        Me.C1PrintPreview1.NavigationBar.ThumbnailsView.Visible = True
        Me.C1PrintPreview1.NavigationBar.Width = 160
        Me.C1PrintPreview1.PreviewPane.StartPageIdx = 0
        Me.C1PrintPreview1.PreviewPane.ZoomFactor = 0.5966336!
        Me.C1PrintPreview1.PreviewPane.ZoomPercent = 60
        Me.C1PrintPreview1.PreviewPane.ZoomSteps = New Single() {0.05!, 0.125!, 0.25!, 0.3333!, 0.5!, 0.6667!, 0.75!, 1.0!, 1.25!, 1.5!, 2.0!, 3.0!, 4.0!, 6.0!, 8.0!, 10.0!}
        Me.C1PrintPreview1.Size = New System.Drawing.Size(1024, 688)
        Me.C1PrintPreview1.Splitter.Cursor = System.Windows.Forms.Cursors.VSplit
        Me.C1PrintPreview1.Splitter.Width = 3
        Me.C1PrintPreview1.StatusBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1PrintPreview1.StatusBar.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.C1PrintPreview1.StatusBar.TabIndex = 4
        Me.C1PrintPreview1.StatusBar.Text = ""
        Me.C1PrintPreview1.TabIndex = 0
        Me.C1PrintPreview1.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.PreviewToolBarButton1, Me.PreviewToolBarButton2, Me.PreviewToolBarButton3, Me.PreviewToolBarButton4, Me.PreviewToolBarButton5, Me.PreviewToolBarButton6, Me.PreviewToolBarButton7, Me.PreviewToolBarButton8, Me.PreviewToolBarButton9, Me.PreviewToolBarButton10, Me.PreviewToolBarButton11, Me.PreviewToolBarButton12, Me.PreviewToolBarButton13, Me.PreviewToolBarButton14, Me.PreviewToolBarButton15, Me.PreviewToolBarButton16, Me.PreviewToolBarButton17, Me.PreviewToolBarButton18, Me.PreviewToolBarButton19, Me.PreviewToolBarButton20, Me.PreviewToolBarButton21, Me.PreviewToolBarButton22, Me.PreviewToolBarButton23, Me.PreviewToolBarButton24, Me.PreviewToolBarButton25, Me.PreviewToolBarButton26, Me.PreviewToolBarButton27, Me.PreviewToolBarButton28, Me.PreviewToolBarButton29, Me.PreviewToolBarButton30, Me.PreviewToolBarButton31, Me.PreviewToolBarButton32, Me.PreviewToolBarButton33})
        Me.C1PrintPreview1.ToolBar.Cursor = System.Windows.Forms.Cursors.Default
        Me.C1PrintPreview1.ToolBar.Font = New System.Drawing.Font("", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        '
        'PreviewToolBarButton1
        '
        Me.PreviewToolBarButton1.Action = CType(2, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton1.ImageIndex = 0
        Me.PreviewToolBarButton1.ToolTipText = ""
        '
        'PreviewToolBarButton2
        '
        Me.PreviewToolBarButton2.Action = CType(3, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton2.ImageIndex = 1
        Me.PreviewToolBarButton2.ToolTipText = ""
        '
        'PreviewToolBarButton3
        '
        Me.PreviewToolBarButton3.Action = CType(4, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton3.ImageIndex = 2
        Me.PreviewToolBarButton3.ToolTipText = ""
        '
        'PreviewToolBarButton4
        '
        Me.PreviewToolBarButton4.Action = CType(5, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton4.ImageIndex = 3
        Me.PreviewToolBarButton4.ToolTipText = ""
        '
        'PreviewToolBarButton5
        '
        Me.PreviewToolBarButton5.Action = CType(6, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton5.ImageIndex = 4
        Me.PreviewToolBarButton5.ToolTipText = ""
        '
        'PreviewToolBarButton6
        '
        Me.PreviewToolBarButton6.Action = CType(7, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton6.ImageIndex = 5
        Me.PreviewToolBarButton6.ToolTipText = ""
        Me.PreviewToolBarButton6.Visible = False
        '
        'PreviewToolBarButton7
        '
        Me.PreviewToolBarButton7.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton7.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewToolBarButton8
        '
        Me.PreviewToolBarButton8.Action = CType(8, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton8.ImageIndex = 6
        Me.PreviewToolBarButton8.Pushed = True
        Me.PreviewToolBarButton8.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton8.ToolTipText = ""
        '
        'PreviewToolBarButton9
        '
        Me.PreviewToolBarButton9.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton9.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewToolBarButton10
        '
        Me.PreviewToolBarButton10.Action = CType(9, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton10.ImageIndex = 7
        Me.PreviewToolBarButton10.Pushed = True
        Me.PreviewToolBarButton10.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton10.ToolTipText = ""
        '
        'PreviewToolBarButton11
        '
        Me.PreviewToolBarButton11.Action = CType(10, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton11.ImageIndex = 8
        Me.PreviewToolBarButton11.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PreviewToolBarButton11.ToolTipText = ""
        '
        'PreviewToolBarButton12
        '
        Me.PreviewToolBarButton12.Action = CType(11, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton12.ImageIndex = 25
        Me.PreviewToolBarButton12.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PreviewToolBarButton12.ToolTipText = ""
        Me.PreviewToolBarButton12.Visible = False
        '
        'PreviewToolBarButton13
        '
        Me.PreviewToolBarButton13.Action = CType(12, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton13.Enabled = False
        Me.PreviewToolBarButton13.ImageIndex = 9
        Me.PreviewToolBarButton13.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton13.ToolTipText = ""
        Me.PreviewToolBarButton13.Visible = False
        '
        'PreviewToolBarButton14
        '
        Me.PreviewToolBarButton14.Action = CType(13, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton14.ImageIndex = 10
        Me.PreviewToolBarButton14.ToolTipText = ""
        '
        'PreviewToolBarButton15
        '
        Me.PreviewToolBarButton15.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton15.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewToolBarButton16
        '
        Me.PreviewToolBarButton16.Action = CType(14, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton16.Enabled = False
        Me.PreviewToolBarButton16.ImageIndex = 11
        Me.PreviewToolBarButton16.ToolTipText = ""
        '
        'PreviewToolBarButton17
        '
        Me.PreviewToolBarButton17.Action = CType(15, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton17.Enabled = False
        Me.PreviewToolBarButton17.ImageIndex = 12
        Me.PreviewToolBarButton17.ToolTipText = ""
        '
        'PreviewToolBarButton18
        '
        Me.PreviewToolBarButton18.Action = CType(16, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton18.ImageIndex = 13
        Me.PreviewToolBarButton18.ToolTipText = ""
        '
        'PreviewToolBarButton19
        '
        Me.PreviewToolBarButton19.Action = CType(17, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton19.ImageIndex = 14
        Me.PreviewToolBarButton19.ToolTipText = ""
        '
        'PreviewToolBarButton20
        '
        Me.PreviewToolBarButton20.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton20.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'PreviewToolBarButton21
        '
        Me.PreviewToolBarButton21.Action = CType(18, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton21.Enabled = False
        Me.PreviewToolBarButton21.ImageIndex = 15
        Me.PreviewToolBarButton21.ToolTipText = ""
        Me.PreviewToolBarButton21.Visible = False
        '
        'PreviewToolBarButton22
        '
        Me.PreviewToolBarButton22.Action = CType(19, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton22.Enabled = False
        Me.PreviewToolBarButton22.ImageIndex = 16
        Me.PreviewToolBarButton22.ToolTipText = ""
        Me.PreviewToolBarButton22.Visible = False
        '
        'PreviewToolBarButton23
        '
        Me.PreviewToolBarButton23.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton23.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.PreviewToolBarButton23.Visible = False
        '
        'PreviewToolBarButton24
        '
        Me.PreviewToolBarButton24.Action = CType(20, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton24.ImageIndex = 17
        Me.PreviewToolBarButton24.ToolTipText = ""
        Me.PreviewToolBarButton24.Visible = False
        '
        'PreviewToolBarButton25
        '
        Me.PreviewToolBarButton25.Action = CType(21, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton25.ImageIndex = 18
        Me.PreviewToolBarButton25.ToolTipText = ""
        Me.PreviewToolBarButton25.Visible = False
        '
        'PreviewToolBarButton26
        '
        Me.PreviewToolBarButton26.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton26.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.PreviewToolBarButton26.Visible = False
        '
        'PreviewToolBarButton27
        '
        Me.PreviewToolBarButton27.Action = CType(22, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton27.ImageIndex = 19
        Me.PreviewToolBarButton27.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton27.ToolTipText = ""
        '
        'PreviewToolBarButton28
        '
        Me.PreviewToolBarButton28.Action = CType(23, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton28.ImageIndex = 20
        Me.PreviewToolBarButton28.Pushed = True
        Me.PreviewToolBarButton28.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton28.ToolTipText = ""
        '
        'PreviewToolBarButton29
        '
        Me.PreviewToolBarButton29.Action = CType(24, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton29.ImageIndex = 21
        Me.PreviewToolBarButton29.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton29.ToolTipText = ""
        '
        'PreviewToolBarButton30
        '
        Me.PreviewToolBarButton30.Action = CType(25, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton30.ImageIndex = 22
        Me.PreviewToolBarButton30.Style = System.Windows.Forms.ToolBarButtonStyle.ToggleButton
        Me.PreviewToolBarButton30.ToolTipText = ""
        '
        'PreviewToolBarButton31
        '
        Me.PreviewToolBarButton31.Action = CType(26, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton31.ImageIndex = 23
        Me.PreviewToolBarButton31.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.PreviewToolBarButton31.ToolTipText = ""
        '
        'PreviewToolBarButton32
        '
        Me.PreviewToolBarButton32.Action = CType(0, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton32.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        Me.PreviewToolBarButton32.Visible = False
        '
        'PreviewToolBarButton33
        '
        Me.PreviewToolBarButton33.Action = CType(28, C1.Win.C1PrintPreview.ToolBarButtonActionEnum)
        Me.PreviewToolBarButton33.ImageIndex = 24
        Me.PreviewToolBarButton33.ToolTipText = ""
        Me.PreviewToolBarButton33.Visible = False
        '
        'HEADER1
        '
        Me.HEADER1.Location = New System.Drawing.Point(24, 704)
        Me.HEADER1.Name = "HEADER1"
        Me.HEADER1.Size = New System.Drawing.Size(8, 20)
        Me.HEADER1.TabIndex = 1
        Me.HEADER1.Text = "Insert →"
        '
        'HEADER2
        '
        Me.HEADER2.Location = New System.Drawing.Point(32, 704)
        Me.HEADER2.Name = "HEADER2"
        Me.HEADER2.Size = New System.Drawing.Size(8, 20)
        Me.HEADER2.TabIndex = 2
        Me.HEADER2.Text = "Insert →"
        '
        'HEADER3
        '
        Me.HEADER3.Location = New System.Drawing.Point(40, 704)
        Me.HEADER3.Name = "HEADER3"
        Me.HEADER3.Size = New System.Drawing.Size(8, 20)
        Me.HEADER3.TabIndex = 3
        Me.HEADER3.Text = "Insert →"
        '
        'HEADER4
        '
        Me.HEADER4.Location = New System.Drawing.Point(48, 704)
        Me.HEADER4.Name = "HEADER4"
        Me.HEADER4.Size = New System.Drawing.Size(8, 20)
        Me.HEADER4.TabIndex = 4
        Me.HEADER4.Text = "Insert →"
        '
        'HEADER5
        '
        Me.HEADER5.Location = New System.Drawing.Point(56, 704)
        Me.HEADER5.Name = "HEADER5"
        Me.HEADER5.Size = New System.Drawing.Size(8, 20)
        Me.HEADER5.TabIndex = 5
        Me.HEADER5.Text = "Insert →"
        '
        'HEADER6
        '
        Me.HEADER6.Location = New System.Drawing.Point(64, 704)
        Me.HEADER6.Name = "HEADER6"
        Me.HEADER6.Size = New System.Drawing.Size(8, 20)
        Me.HEADER6.TabIndex = 6
        Me.HEADER6.Text = "Insert →"
        '
        'FONT1
        '
        Me.FONT1.Location = New System.Drawing.Point(96, 704)
        Me.FONT1.Name = "FONT1"
        Me.FONT1.Size = New System.Drawing.Size(8, 20)
        Me.FONT1.TabIndex = 7
        Me.FONT1.Text = "Insert →"
        '
        'FONT2
        '
        Me.FONT2.Location = New System.Drawing.Point(104, 704)
        Me.FONT2.Name = "FONT2"
        Me.FONT2.Size = New System.Drawing.Size(8, 20)
        Me.FONT2.TabIndex = 8
        Me.FONT2.Text = "Insert →"
        '
        'FONT3
        '
        Me.FONT3.Location = New System.Drawing.Point(112, 704)
        Me.FONT3.Name = "FONT3"
        Me.FONT3.Size = New System.Drawing.Size(8, 20)
        Me.FONT3.TabIndex = 9
        Me.FONT3.Text = ""
        '
        'FONT4
        '
        Me.FONT4.Location = New System.Drawing.Point(120, 704)
        Me.FONT4.Name = "FONT4"
        Me.FONT4.Size = New System.Drawing.Size(8, 20)
        Me.FONT4.TabIndex = 10
        Me.FONT4.Text = "Insert →"
        '
        'FONT5
        '
        Me.FONT5.Location = New System.Drawing.Point(128, 704)
        Me.FONT5.Name = "FONT5"
        Me.FONT5.Size = New System.Drawing.Size(8, 20)
        Me.FONT5.TabIndex = 11
        Me.FONT5.Text = "Insert →"
        '
        'FONT6
        '
        Me.FONT6.Location = New System.Drawing.Point(136, 704)
        Me.FONT6.Name = "FONT6"
        Me.FONT6.Size = New System.Drawing.Size(8, 20)
        Me.FONT6.TabIndex = 12
        Me.FONT6.Text = "Insert →"
        '
        'SIZE1
        '
        Me.SIZE1.Location = New System.Drawing.Point(160, 704)
        Me.SIZE1.Name = "SIZE1"
        Me.SIZE1.Size = New System.Drawing.Size(8, 20)
        Me.SIZE1.TabIndex = 13
        Me.SIZE1.Text = "Insert →"
        '
        'SIZE2
        '
        Me.SIZE2.Location = New System.Drawing.Point(168, 704)
        Me.SIZE2.Name = "SIZE2"
        Me.SIZE2.Size = New System.Drawing.Size(8, 20)
        Me.SIZE2.TabIndex = 14
        Me.SIZE2.Text = "Insert →"
        '
        'SIZE3
        '
        Me.SIZE3.Location = New System.Drawing.Point(176, 704)
        Me.SIZE3.Name = "SIZE3"
        Me.SIZE3.Size = New System.Drawing.Size(8, 20)
        Me.SIZE3.TabIndex = 15
        Me.SIZE3.Text = "Insert →"
        '
        'SIZE4
        '
        Me.SIZE4.Location = New System.Drawing.Point(184, 704)
        Me.SIZE4.Name = "SIZE4"
        Me.SIZE4.Size = New System.Drawing.Size(8, 20)
        Me.SIZE4.TabIndex = 16
        Me.SIZE4.Text = "Insert →"
        '
        'SIZE5
        '
        Me.SIZE5.Location = New System.Drawing.Point(192, 704)
        Me.SIZE5.Name = "SIZE5"
        Me.SIZE5.Size = New System.Drawing.Size(8, 20)
        Me.SIZE5.TabIndex = 17
        Me.SIZE5.Text = "Insert →"
        '
        'SIZE6
        '
        Me.SIZE6.Location = New System.Drawing.Point(200, 704)
        Me.SIZE6.Name = "SIZE6"
        Me.SIZE6.Size = New System.Drawing.Size(8, 20)
        Me.SIZE6.TabIndex = 18
        Me.SIZE6.Text = "Insert →"
        '
        'STYLE1
        '
        Me.STYLE1.Location = New System.Drawing.Point(216, 704)
        Me.STYLE1.Name = "STYLE1"
        Me.STYLE1.Size = New System.Drawing.Size(8, 20)
        Me.STYLE1.TabIndex = 19
        Me.STYLE1.Text = "Insert →"
        '
        'STYLE2
        '
        Me.STYLE2.Location = New System.Drawing.Point(224, 704)
        Me.STYLE2.Name = "STYLE2"
        Me.STYLE2.Size = New System.Drawing.Size(8, 20)
        Me.STYLE2.TabIndex = 20
        Me.STYLE2.Text = "Insert →"
        '
        'STYLE3
        '
        Me.STYLE3.Location = New System.Drawing.Point(232, 704)
        Me.STYLE3.Name = "STYLE3"
        Me.STYLE3.Size = New System.Drawing.Size(8, 20)
        Me.STYLE3.TabIndex = 21
        Me.STYLE3.Text = "Insert →"
        '
        'STYLE4
        '
        Me.STYLE4.Location = New System.Drawing.Point(240, 704)
        Me.STYLE4.Name = "STYLE4"
        Me.STYLE4.Size = New System.Drawing.Size(8, 20)
        Me.STYLE4.TabIndex = 22
        Me.STYLE4.Text = "Insert →"
        '
        'STYLE5
        '
        Me.STYLE5.Location = New System.Drawing.Point(248, 704)
        Me.STYLE5.Name = "STYLE5"
        Me.STYLE5.Size = New System.Drawing.Size(8, 20)
        Me.STYLE5.TabIndex = 23
        Me.STYLE5.Text = "Insert →"
        '
        'STYLE6
        '
        Me.STYLE6.Location = New System.Drawing.Point(256, 704)
        Me.STYLE6.Name = "STYLE6"
        Me.STYLE6.Size = New System.Drawing.Size(8, 20)
        Me.STYLE6.TabIndex = 24
        Me.STYLE6.Text = "Insert →"
        '
        'HEADINGVISIBLE
        '
        Me.HEADINGVISIBLE.Location = New System.Drawing.Point(272, 704)
        Me.HEADINGVISIBLE.Name = "HEADINGVISIBLE"
        Me.HEADINGVISIBLE.Size = New System.Drawing.Size(8, 20)
        Me.HEADINGVISIBLE.TabIndex = 25
        Me.HEADINGVISIBLE.Text = "Insert →"
        '
        'Recall
        '
        Me.Recall.ReportDefinition = ""
        Me.Recall.ReportName = ""
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(16, 696)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(272, 32)
        Me.Panel1.TabIndex = 26
        '
        'Letterexception
        '
        Me.Letterexception.ReportDefinition = ""
        Me.Letterexception.ReportName = ""
        '
        'PrintPreviewForm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(1018, 736)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.HEADINGVISIBLE)
        Me.Controls.Add(Me.STYLE6)
        Me.Controls.Add(Me.STYLE5)
        Me.Controls.Add(Me.STYLE4)
        Me.Controls.Add(Me.STYLE3)
        Me.Controls.Add(Me.STYLE2)
        Me.Controls.Add(Me.STYLE1)
        Me.Controls.Add(Me.SIZE6)
        Me.Controls.Add(Me.SIZE5)
        Me.Controls.Add(Me.SIZE4)
        Me.Controls.Add(Me.SIZE3)
        Me.Controls.Add(Me.SIZE2)
        Me.Controls.Add(Me.SIZE1)
        Me.Controls.Add(Me.FONT6)
        Me.Controls.Add(Me.FONT5)
        Me.Controls.Add(Me.FONT4)
        Me.Controls.Add(Me.FONT3)
        Me.Controls.Add(Me.FONT2)
        Me.Controls.Add(Me.FONT1)
        Me.Controls.Add(Me.HEADER6)
        Me.Controls.Add(Me.HEADER5)
        Me.Controls.Add(Me.HEADER4)
        Me.Controls.Add(Me.HEADER3)
        Me.Controls.Add(Me.HEADER2)
        Me.Controls.Add(Me.HEADER1)
        Me.Controls.Add(Me.C1PrintPreview1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "PrintPreviewForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = ""
        CType(Me.C1PrintPreview1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Recall, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Letterexception, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
End Namespace
