' Stand-in for ComponentOne's C1.Win.C1PrintPreview (the C1PrintPreview control and its toolbar
' buttons), written from the program's callers. It shows the pages of the report document it is
' given, moves between them, zooms and prints. The pages are drawn by the control itself (Mono's
' PrintPreviewControl needs a printer even to paint); only printing needs a printer.
Imports System.Drawing.Printing
Imports C1.Win.C1Report

Namespace C1.Win.C1PrintPreview

    ''' <summary>What a toolbar button does. None is 0, so a separator's CType(0, …) does nothing.</summary>
    Public Enum ToolBarButtonActionEnum
        None = 0
        FileOpen
        FilePrint
        PageSetup
        FileSave
        Reflow
        [Stop]
        ShowNavigationBar
        MouseHand
        MouseZoom
        MouseZoomOut
        MouseSelect
        FindText
        GoFirst
        GoPrev
        GoNext
        GoLast
        HistoryPrev
        HistoryNext
        ViewActualSize
        ViewFullPage
        ViewPageWidth
        ViewTwoPages
        ViewFourPages
        ZoomIn
        ZoomOut
        Help
        HelpAbout
    End Enum

    ''' <summary>How the pane picks its zoom: a set factor, the page's width, the whole page.</summary>
    Public Enum ZoomModeEnum
        Custom = 0
        PageWidth = 1
        FullPage = 2
    End Enum

    Public Class PreviewToolBarButton
        Inherits ToolBarButton

        Public Property Action As ToolBarButtonActionEnum
    End Class

    <System.ComponentModel.DesignerCategory("Code")>
    Public Class C1PrintPreview
        Inherits UserControl
        Implements System.ComponentModel.ISupportInitialize

        Private ReadOnly _toolBar As New ToolBar()
        Private ReadOnly _statusBar As New StatusBar()
        Private ReadOnly _splitter As New Splitter()
        Private ReadOnly _navigationBar As New PreviewNavigationBar()
        Private ReadOnly _pane As New PreviewPane()
        Private _document As PrintDocument

        Public Sub New()
            _toolBar.Appearance = ToolBarAppearance.Flat
            _toolBar.ShowToolTips = True
            _pane.Dock = DockStyle.Fill
            _navigationBar.Dock = DockStyle.Left
            _navigationBar.Width = 160
            _splitter.Dock = DockStyle.Left
            Controls.Add(_pane)
            Controls.Add(_splitter)
            Controls.Add(_navigationBar)
            Controls.Add(_statusBar)
            Controls.Add(_toolBar)
            AddHandler _toolBar.ButtonClick, AddressOf OnToolBarButtonClick
            AddHandler _navigationBar.ThumbnailsView.SelectedIndexChanged, AddressOf OnThumbnailSelected
            AddHandler _pane.PageChanged, AddressOf OnPageChanged
        End Sub

        ''' <summary>The document shown: a C1Report's Document.</summary>
        Public Property Document As PrintDocument
            Get
                Return _document
            End Get
            Set(ByVal value As PrintDocument)
                _document = value
                _pane.Document = TryCast(value, ReportDocument)
                _navigationBar.ThumbnailsView.Items.Clear()
                For i As Integer = 1 To _pane.PageCount
                    _navigationBar.ThumbnailsView.Items.Add("Page " & i)
                Next
                OnPageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        ''' <summary>The document to print (Print needs a printer).</summary>
        Public ReadOnly Property PrintDocument As PrintDocument
            Get
                Return _document
            End Get
        End Property

        ''' <summary>Page settings as the designer saved them; kept as set.</summary>
        Public Property C1DPageSettings As String = ""

        Public ReadOnly Property ToolBar As ToolBar
            Get
                Return _toolBar
            End Get
        End Property

        Public ReadOnly Property StatusBar As StatusBar
            Get
                Return _statusBar
            End Get
        End Property

        Public ReadOnly Property Splitter As Splitter
            Get
                Return _splitter
            End Get
        End Property

        Public ReadOnly Property NavigationBar As PreviewNavigationBar
            Get
                Return _navigationBar
            End Get
        End Property

        Public ReadOnly Property PreviewPane As PreviewPane
            Get
                Return _pane
            End Get
        End Property

        ''' <summary>The designers' button images are not to be had: a button with neither text nor
        ''' image shows its action's name instead.</summary>
        Protected Overrides Sub OnHandleCreated(ByVal e As EventArgs)
            MyBase.OnHandleCreated(e)
            For Each b As ToolBarButton In _toolBar.Buttons
                Dim button As PreviewToolBarButton = TryCast(b, PreviewToolBarButton)
                If button Is Nothing OrElse button.Action = ToolBarButtonActionEnum.None OrElse button.Text <> "" Then Continue For
                If _toolBar.ImageList IsNot Nothing AndAlso button.ImageIndex >= 0 Then Continue For
                button.Text = System.Text.RegularExpressions.Regex.Replace(button.Action.ToString(), "(?<=[a-z])(?=[A-Z])", " ")
            Next
        End Sub

        Private Sub OnToolBarButtonClick(ByVal sender As Object, ByVal e As ToolBarButtonClickEventArgs)
            Dim button As PreviewToolBarButton = TryCast(e.Button, PreviewToolBarButton)
            If button Is Nothing Then Return
            Select Case button.Action
                Case ToolBarButtonActionEnum.FilePrint
                    If _document Is Nothing Then Return
                    Try
                        _document.Print()
                    Catch ex As Exception
                        MessageBox.Show(ex.Message, "Print", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                Case ToolBarButtonActionEnum.GoFirst
                    _pane.StartPageIdx = 0
                Case ToolBarButtonActionEnum.GoPrev
                    _pane.StartPageIdx -= 1
                Case ToolBarButtonActionEnum.GoNext
                    _pane.StartPageIdx += 1
                Case ToolBarButtonActionEnum.GoLast
                    _pane.StartPageIdx = _pane.PageCount - 1
                Case ToolBarButtonActionEnum.ZoomIn
                    _pane.StepZoom(1)
                Case ToolBarButtonActionEnum.ZoomOut
                    _pane.StepZoom(-1)
                Case ToolBarButtonActionEnum.ViewActualSize
                    _pane.ZoomFactor = 1
                Case ToolBarButtonActionEnum.ViewPageWidth
                    _pane.ZoomMode = ZoomModeEnum.PageWidth
                Case ToolBarButtonActionEnum.ViewFullPage
                    _pane.PagesAcross = 1
                    _pane.ZoomMode = ZoomModeEnum.FullPage
                Case ToolBarButtonActionEnum.ViewTwoPages
                    _pane.PagesAcross = 2
                    _pane.ZoomMode = ZoomModeEnum.FullPage
                Case ToolBarButtonActionEnum.ViewFourPages
                    _pane.PagesAcross = 4
                    _pane.ZoomMode = ZoomModeEnum.FullPage
                Case ToolBarButtonActionEnum.ShowNavigationBar
                    _navigationBar.Visible = Not _navigationBar.Visible
                    _splitter.Visible = _navigationBar.Visible
            End Select
        End Sub

        Private Sub OnThumbnailSelected(ByVal sender As Object, ByVal e As EventArgs)
            If _navigationBar.ThumbnailsView.SelectedIndices.Count > 0 Then
                _pane.StartPageIdx = _navigationBar.ThumbnailsView.SelectedIndices(0)
            End If
        End Sub

        Private Sub OnPageChanged(ByVal sender As Object, ByVal e As EventArgs)
            If _pane.PageCount > 0 Then
                _statusBar.Text = "Page " & (_pane.StartPageIdx + 1) & " of " & _pane.PageCount
            End If
        End Sub

        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class

    ''' <summary>The preview's left bar: its outline (empty: the reports have none) and its list of
    ''' pages, which moves the pane to the page picked.</summary>
    <System.ComponentModel.DesignerCategory("Code")>
    Public Class PreviewNavigationBar
        Inherits Panel

        Private ReadOnly _outline As New TreeView()
        Private ReadOnly _thumbnails As New ListView()

        Public Sub New()
            _outline.Dock = DockStyle.Fill
            _outline.Visible = False
            _thumbnails.Dock = DockStyle.Fill
            _thumbnails.View = View.List
            _thumbnails.MultiSelect = False
            Controls.Add(_outline)
            Controls.Add(_thumbnails)
        End Sub

        ''' <summary>The space around the bar's views, as the designers set it.</summary>
        Public Shadows Property Padding As Point

        Public ReadOnly Property OutlineView As TreeView
            Get
                Return _outline
            End Get
        End Property

        Public ReadOnly Property ThumbnailsView As ListView
            Get
                Return _thumbnails
            End Get
        End Property
    End Class

    ''' <summary>The pane that draws the document's pages at the zoom set.</summary>
    <System.ComponentModel.DesignerCategory("Code")>
    Public Class PreviewPane
        Inherits ScrollableControl

        Private Const Gap As Single = 10
        Private _document As ReportDocument
        Private _start As Integer
        Private _zoom As Single = 1
        Private _mode As ZoomModeEnum = ZoomModeEnum.Custom
        Private _across As Integer = 1

        Public Event PageChanged As EventHandler

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.UserPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.ResizeRedraw, True)
            BackColor = SystemColors.AppWorkspace
            AutoScroll = True
        End Sub

        Friend Property Document As ReportDocument
            Get
                Return _document
            End Get
            Set(ByVal value As ReportDocument)
                _document = value
                _start = 0
                UpdateLayout()
            End Set
        End Property

        Public ReadOnly Property PageCount As Integer
            Get
                Return If(_document Is Nothing, 0, _document.PageCount)
            End Get
        End Property

        ''' <summary>The first page shown (from 0).</summary>
        Public Property StartPageIdx As Integer
            Get
                Return _start
            End Get
            Set(ByVal value As Integer)
                _start = Math.Max(0, Math.Min(value, PageCount - 1))
                UpdateLayout()
                RaiseEvent PageChanged(Me, EventArgs.Empty)
            End Set
        End Property

        Public Property ZoomMode As ZoomModeEnum
            Get
                Return _mode
            End Get
            Set(ByVal value As ZoomModeEnum)
                _mode = value
                UpdateLayout()
            End Set
        End Property

        ''' <summary>The zoom as a factor (1 = actual size); setting it leaves the fitting modes.</summary>
        Public Property ZoomFactor As Single
            Get
                Return _zoom
            End Get
            Set(ByVal value As Single)
                If value > 0 Then _zoom = value
                _mode = ZoomModeEnum.Custom
                UpdateLayout()
            End Set
        End Property

        Public Property ZoomPercent As Integer
            Get
                Return CInt(Math.Round(_zoom * 100))
            End Get
            Set(ByVal value As Integer)
                ZoomFactor = value / 100.0F
            End Set
        End Property

        ''' <summary>The zoom factors ZoomIn and ZoomOut step through.</summary>
        Public Property ZoomSteps As Single() = {0.25F, 0.5F, 0.75F, 1.0F, 1.5F, 2.0F, 4.0F}

        Friend Property PagesAcross As Integer
            Get
                Return _across
            End Get
            Set(ByVal value As Integer)
                _across = Math.Max(1, value)
                UpdateLayout()
            End Set
        End Property

        Friend Sub StepZoom(ByVal direction As Integer)
            Dim steps As Single() = If(ZoomSteps IsNot Nothing AndAlso ZoomSteps.Length > 0, ZoomSteps, {1.0F})
            Dim z As Single = _zoom
            If direction > 0 Then
                z = steps.Where(Function(s) s > _zoom + 0.0001F).DefaultIfEmpty(steps.Max()).Min()
            Else
                z = steps.Where(Function(s) s < _zoom - 0.0001F).DefaultIfEmpty(steps.Min()).Max()
            End If
            ZoomFactor = z
        End Sub

        Private Function PointsPerPixel() As Single
            Using g As Graphics = CreateGraphics()
                Return 72.0F / g.DpiX
            End Using
        End Function

        Private Sub UpdateLayout()
            If _document Is Nothing Then
                AutoScrollMinSize = Size.Empty
                Invalidate()
                Return
            End If
            Dim ppp As Single = PointsPerPixel()
            Dim page As SizeF = _document.PageSize
            Dim across As Integer = Math.Min(_across, Math.Max(1, PageCount - _start))
            Dim availW As Single = (ClientSize.Width - SystemInformation.VerticalScrollBarWidth) * ppp - Gap * (across + 1)
            Dim availH As Single = ClientSize.Height * ppp - Gap * 2
            If _mode = ZoomModeEnum.PageWidth AndAlso availW > 0 Then
                _zoom = availW / (page.Width * across)
            ElseIf _mode = ZoomModeEnum.FullPage AndAlso availW > 0 AndAlso availH > 0 Then
                _zoom = Math.Min(availW / (page.Width * across), availH / page.Height)
            End If
            Dim w As Single = (page.Width * _zoom * across + Gap * (across + 1)) / ppp
            Dim h As Single = (page.Height * _zoom + Gap * 2) / ppp
            AutoScrollMinSize = New Size(CInt(w), CInt(h))
            Invalidate()
        End Sub

        Protected Overrides Sub OnResize(ByVal e As EventArgs)
            MyBase.OnResize(e)
            If _mode <> ZoomModeEnum.Custom Then UpdateLayout()
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            MyBase.OnPaint(e)
            If _document Is Nothing OrElse PageCount = 0 Then Return
            Dim g As Graphics = e.Graphics
            Dim scale As Single = _zoom * g.DpiX / 72.0F
            Dim page As SizeF = _document.PageSize
            Dim gapPx As Single = Gap * g.DpiX / 72.0F
            For n As Integer = 0 To _across - 1
                Dim index As Integer = _start + n
                If index >= PageCount Then Exit For
                Dim x As Single = AutoScrollPosition.X + gapPx + n * (page.Width * scale + gapPx)
                Dim y As Single = AutoScrollPosition.Y + gapPx
                g.FillRectangle(Brushes.White, x, y, page.Width * scale, page.Height * scale)
                g.DrawRectangle(Pens.Black, x, y, page.Width * scale, page.Height * scale)
                _document.DrawPage(g, index, x, y, scale)
            Next
        End Sub
    End Class

End Namespace
