' Stand-in for the VbPowerPack control library, which no package registry serves: only the
' members the programs call. ImageButton shows NormalImage, HoverImage or PressedImage as the
' mouse moves and presses; BlendPanel paints its two-colour blend; NotificationWindow pops up its text.
Imports System.Drawing.Drawing2D

Namespace VbPowerPack

    Public Enum ImageButtonSizeMode
        Normal
        StretchImage
        CenterImage
        AutoSize
        Zoom
        Stretch
        Strech
        Stretched
        ActualSize
        AutoFit
        AutoSizeToContents
        AutoSizeToImageSize
        AutoStretch
        AutomaticSize
        Centered
        ClipImageAndResizeButton
        CropImage
        FitToContainer
        ImageControl
        MaintainRatio
        PreserveAspectRatio
        Proportional
        ScaleToFit
        StretchToControlSize
        WrapContent
        ZoomAndCenter
        ZoomToFit
    End Enum

    Public Class ImageButton
        Inherits Button

        Private _hover As Boolean
        Private _pressed As Boolean

        ' Kept as set, but a click does not close the form with it: the windows hide or stay open
        ' themselves after a click (a failed login stays open for another try).
        Public Shadows Property DialogResult As DialogResult

        Public Property NormalImage As Image
        Public Property HoverImage As Image
        Public Property PressedImage As Image
        Public Property SizeMode As ImageButtonSizeMode

        Public Sub New()
            SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        End Sub

        ' The image the button shows now: pressed, hovered or normal, falling back to the normal one.
        Friend ReadOnly Property CurrentImage As Image
            Get
                If _pressed AndAlso PressedImage IsNot Nothing Then Return PressedImage
                If _hover AndAlso HoverImage IsNot Nothing Then Return HoverImage
                Return NormalImage
            End Get
        End Property

        Protected Overrides Sub OnMouseEnter(ByVal e As EventArgs)
            _hover = True
            Invalidate()
            MyBase.OnMouseEnter(e)
        End Sub

        Protected Overrides Sub OnMouseLeave(ByVal e As EventArgs)
            _hover = False
            _pressed = False
            Invalidate()
            MyBase.OnMouseLeave(e)
        End Sub

        Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
            If e.Button = MouseButtons.Left Then _pressed = True
            Invalidate()
            MyBase.OnMouseDown(e)
        End Sub

        Protected Overrides Sub OnMouseUp(ByVal e As MouseEventArgs)
            _pressed = False
            Invalidate()
            MyBase.OnMouseUp(e)
        End Sub

        Protected Overrides Sub OnPaint(ByVal e As PaintEventArgs)
            Dim img As Image = CurrentImage
            If img Is Nothing Then
                MyBase.OnPaint(e)
                Return
            End If
            e.Graphics.Clear(BackColor)
            e.Graphics.DrawImage(img, ImageBounds(img))
            TextRenderer.DrawText(e.Graphics, Text, Font, ClientRectangle, ForeColor, TextFlags())
        End Sub

        ' Where the image stands for the size mode: its own size, centred, or stretched/zoomed to the button.
        Private Function ImageBounds(ByVal img As Image) As Rectangle
            Dim area As Rectangle = ClientRectangle
            Select Case SizeMode
                Case ImageButtonSizeMode.Normal, ImageButtonSizeMode.ActualSize, ImageButtonSizeMode.CropImage
                    Return New Rectangle(0, 0, img.Width, img.Height)
                Case ImageButtonSizeMode.CenterImage, ImageButtonSizeMode.Centered, ImageButtonSizeMode.ImageControl
                    Return New Rectangle((area.Width - img.Width) \ 2, (area.Height - img.Height) \ 2, img.Width, img.Height)
                Case ImageButtonSizeMode.Zoom, ImageButtonSizeMode.ZoomAndCenter, ImageButtonSizeMode.ZoomToFit,
                     ImageButtonSizeMode.MaintainRatio, ImageButtonSizeMode.PreserveAspectRatio, ImageButtonSizeMode.Proportional
                    Dim scale As Single = Math.Min(area.Width / CSng(img.Width), area.Height / CSng(img.Height))
                    Dim w As Integer = CInt(img.Width * scale), h As Integer = CInt(img.Height * scale)
                    Return New Rectangle((area.Width - w) \ 2, (area.Height - h) \ 2, w, h)
                Case Else
                    Return area
            End Select
        End Function

        Private Function TextFlags() As TextFormatFlags
            Dim flags As TextFormatFlags = TextFormatFlags.WordBreak
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.MiddleLeft, ContentAlignment.BottomLeft
                    flags = flags Or TextFormatFlags.Left
                Case ContentAlignment.TopRight, ContentAlignment.MiddleRight, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Right
                Case Else
                    flags = flags Or TextFormatFlags.HorizontalCenter
            End Select
            Select Case TextAlign
                Case ContentAlignment.TopLeft, ContentAlignment.TopCenter, ContentAlignment.TopRight
                    flags = flags Or TextFormatFlags.Top
                Case ContentAlignment.BottomLeft, ContentAlignment.BottomCenter, ContentAlignment.BottomRight
                    flags = flags Or TextFormatFlags.Bottom
                Case Else
                    flags = flags Or TextFormatFlags.VerticalCenter
            End Select
            Return flags
        End Function

        Protected Overrides Sub OnSizeChanged(ByVal e As EventArgs)
            If (SizeMode = ImageButtonSizeMode.AutoSize OrElse SizeMode = ImageButtonSizeMode.AutoSizeToImageSize) AndAlso NormalImage IsNot Nothing Then
                Size = NormalImage.Size
            End If
            MyBase.OnSizeChanged(e)
        End Sub
    End Class

    Public Enum BlendStyle
        Horizontal
        Vertical
        RightDiagonal
        LeftToRight
    End Enum

    Public Class BlendFill
        Public ReadOnly Style As BlendStyle
        Public ReadOnly StartColor As Color
        Public ReadOnly FinishColor As Color

        Public Sub New(ByVal style As BlendStyle, ByVal startColor As Color, ByVal finishColor As Color)
            Me.Style = style
            Me.StartColor = startColor
            Me.FinishColor = finishColor
        End Sub

        Friend Function Mode() As LinearGradientMode
            Select Case Style
                Case BlendStyle.Vertical : Return LinearGradientMode.Vertical
                Case BlendStyle.RightDiagonal : Return LinearGradientMode.BackwardDiagonal
                Case Else : Return LinearGradientMode.Horizontal
            End Select
        End Function
    End Class

    Public Class BlendPanel
        Inherits Panel

        Private _blend As BlendFill

        Public Sub New()
            SetStyle(ControlStyles.ResizeRedraw Or ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property Blend As BlendFill
            Get
                Return _blend
            End Get
            Set(ByVal value As BlendFill)
                _blend = value
                Invalidate()
            End Set
        End Property

        Protected Overrides Sub OnPaintBackground(ByVal e As PaintEventArgs)
            If _blend Is Nothing OrElse Width <= 0 OrElse Height <= 0 Then
                MyBase.OnPaintBackground(e)
                Return
            End If
            Using brush As New LinearGradientBrush(ClientRectangle, _blend.StartColor, _blend.FinishColor, _blend.Mode())
                e.Graphics.FillRectangle(brush, ClientRectangle)
            End Using
        End Sub
    End Class

    Public Class NotificationWindow
        Inherits System.ComponentModel.Component

        Private Const ShowMilliseconds As Integer = 3000

        Public Property Text As String = ""

        ' Shows the text in a small borderless window at the bottom right of the screen for three seconds.
        Public Sub Notify()
            Dim popup As New Form With {.FormBorderStyle = FormBorderStyle.None, .ShowInTaskbar = False, .TopMost = True,
                                        .StartPosition = FormStartPosition.Manual, .Size = New Size(240, 80), .BackColor = SystemColors.Info}
            popup.Controls.Add(New Label With {.Text = Text, .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
            Dim area As Rectangle = Screen.PrimaryScreen.WorkingArea
            popup.Location = New Point(area.Right - popup.Width, area.Bottom - popup.Height)
            Dim closer As New Timer With {.Interval = ShowMilliseconds}
            AddHandler closer.Tick, Sub()
                                        closer.Dispose()
                                        popup.Close()
                                    End Sub
            popup.Show()
            closer.Start()
        End Sub
    End Class

End Namespace
