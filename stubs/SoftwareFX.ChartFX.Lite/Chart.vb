' Stand-in for SoftwareFX.ChartFX.Lite (the Chart control), written from the program's callers:
' OpenData/Value/CloseData set the series, drawn as bars or lines with a title, a series legend,
' point labels and colours. The drawing is handed on to ZedGraph. Chart3D and ToolBar are kept as
' set; the chart is drawn flat and without a toolbar.
Imports ZedGraph

Namespace SoftwareFX.ChartFX.Lite

    Public Enum COD
        Values = 1
    End Enum

    Public Enum ClearDataFlag
        Everything = 0
    End Enum

    Public Enum Gallery
        Lines = 1
        Bar = 2
    End Enum

    Public Enum AxisFormat
        [General] = 0
        Number = 1
    End Enum

    Public Class ChartTitle
        Private ReadOnly _owner As Chart
        Private _text As String = ""

        Friend Sub New(ByVal owner As Chart)
            _owner = owner
        End Sub

        Public Property Text As String
            Get
                Return _text
            End Get
            Set(ByVal value As String)
                _text = value
                _owner.Redraw()
            End Set
        End Property
    End Class

    Public Class ChartSeriesAttributes
        Private ReadOnly _owner As Chart
        Private _color As Color = Color.Empty

        Friend Sub New(ByVal owner As Chart)
            _owner = owner
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(ByVal value As Color)
                _color = value
                _owner.Redraw()
            End Set
        End Property
    End Class

    Public Class AxisLabelsFormat
        Private ReadOnly _owner As Chart
        Private _format As AxisFormat

        Friend Sub New(ByVal owner As Chart)
            _owner = owner
        End Sub

        Public Property Format As AxisFormat
            Get
                Return _format
            End Get
            Set(ByVal value As AxisFormat)
                _format = value
                _owner.Redraw()
            End Set
        End Property
    End Class

    Public Class ChartAxis
        Private ReadOnly _labelsFormat As AxisLabelsFormat

        Friend Sub New(ByVal owner As Chart)
            _labelsFormat = New AxisLabelsFormat(owner)
        End Sub

        Public ReadOnly Property LabelsFormat As AxisLabelsFormat
            Get
                Return _labelsFormat
            End Get
        End Property
    End Class

    <System.ComponentModel.DesignerCategory("Code")>
    Public Class Chart
        Inherits UserControl

        Private Shared ReadOnly DefaultColors As Color() = {Color.Blue, Color.Red, Color.Green, Color.Orange, Color.Purple, Color.Brown}
        Private ReadOnly _graph As New ZedGraphControl()
        Private ReadOnly _title As ChartTitle
        Private ReadOnly _axisX As ChartAxis
        Private ReadOnly _axisY As ChartAxis
        Private _values As Double(,) = New Double(-1, -1) {}
        Private ReadOnly _serLeg As New Dictionary(Of Integer, String)
        Private ReadOnly _legend As New Dictionary(Of Integer, String)
        Private ReadOnly _series As New Dictionary(Of Integer, ChartSeriesAttributes)
        Private _gallery As Gallery = Gallery.Bar
        Private _pointLabels As Boolean
        Private _pointLabelColor As Color = Color.Black
        Private _lineWidth As Integer = 1
        Private _borderColor As Color = Color.Black
        Private _border As Boolean
        Private _serLegBox As Boolean = True
        Private _open As Boolean

        Public Sub New()
            _title = New ChartTitle(Me)
            _axisX = New ChartAxis(Me)
            _axisY = New ChartAxis(Me)
            _graph.Dock = DockStyle.Fill
            _graph.IsShowPointValues = True
            Controls.Add(_graph)
            Redraw()
        End Sub

        Public ReadOnly Property Titles(ByVal index As Integer) As ChartTitle
            Get
                Return _title
            End Get
        End Property

        Public ReadOnly Property AxisX As ChartAxis
            Get
                Return _axisX
            End Get
        End Property

        Public ReadOnly Property AxisY As ChartAxis
            Get
                Return _axisY
            End Get
        End Property

        ''' <summary>Starts setting the values of series × points; the old values go.</summary>
        Public Sub OpenData(ByVal kind As COD, ByVal series As Integer, ByVal points As Integer)
            _values = New Double(Math.Max(series, 0) - 1, Math.Max(points, 0) - 1) {}
            _open = True
        End Sub

        Public Sub CloseData(ByVal kind As COD)
            _open = False
            Redraw()
        End Sub

        Public Sub ClearData(ByVal flag As ClearDataFlag)
            _values = New Double(-1, -1) {}
            _serLeg.Clear()
            _legend.Clear()
            Redraw()
        End Sub

        Public Property Value(ByVal series As Integer, ByVal point As Integer) As Double
            Get
                Return _values(series, point)
            End Get
            Set(ByVal v As Double)
                _values(series, point) = v
                Redraw()
            End Set
        End Property

        ''' <summary>A series' name in the series legend.</summary>
        Public Property SerLeg(ByVal series As Integer) As String
            Get
                Return If(_serLeg.ContainsKey(series), _serLeg(series), "")
            End Get
            Set(ByVal v As String)
                _serLeg(series) = v
                Redraw()
            End Set
        End Property

        ''' <summary>A point's label along the X axis.</summary>
        Public Property Legend(ByVal point As Integer) As String
            Get
                Return If(_legend.ContainsKey(point), _legend(point), "")
            End Get
            Set(ByVal v As String)
                _legend(point) = v
                Redraw()
            End Set
        End Property

        Public ReadOnly Property Series(ByVal index As Integer) As ChartSeriesAttributes
            Get
                If Not _series.ContainsKey(index) Then _series(index) = New ChartSeriesAttributes(Me)
                Return _series(index)
            End Get
        End Property

        Public Property Gallery As Gallery
            Get
                Return _gallery
            End Get
            Set(ByVal v As Gallery)
                _gallery = v
                Redraw()
            End Set
        End Property

        ''' <summary>Whether each point shows its value.</summary>
        Public Property PointLabels As Boolean
            Get
                Return _pointLabels
            End Get
            Set(ByVal v As Boolean)
                _pointLabels = v
                Redraw()
            End Set
        End Property

        Public Property PointLabelColor As Color
            Get
                Return _pointLabelColor
            End Get
            Set(ByVal v As Color)
                _pointLabelColor = v
                Redraw()
            End Set
        End Property

        Public Property LineWidth As Integer
            Get
                Return _lineWidth
            End Get
            Set(ByVal v As Integer)
                _lineWidth = v
                Redraw()
            End Set
        End Property

        Public Property BorderColor As Color
            Get
                Return _borderColor
            End Get
            Set(ByVal v As Color)
                _borderColor = v
                Redraw()
            End Set
        End Property

        Public Property Border As Boolean
            Get
                Return _border
            End Get
            Set(ByVal v As Boolean)
                _border = v
                Redraw()
            End Set
        End Property

        ''' <summary>Whether the series legend shows.</summary>
        Public Property SerLegBox As Boolean
            Get
                Return _serLegBox
            End Get
            Set(ByVal v As Boolean)
                _serLegBox = v
                Redraw()
            End Set
        End Property

        Public Property LegendBox As Boolean = True
        Public Property ToolBar As Boolean
        Public Property Chart3D As Boolean

        Friend Sub Redraw()
            If _open OrElse _graph Is Nothing Then Return
            Dim pane As GraphPane = _graph.GraphPane
            pane.CurveList.Clear()
            pane.GraphObjList.Clear()
            pane.Title.Text = _title.Text
            pane.XAxis.Title.Text = ""
            pane.YAxis.Title.Text = ""
            pane.Legend.IsVisible = _serLegBox
            pane.Border.IsVisible = _border
            pane.Border.Color = _borderColor
            pane.YAxis.Scale.Format = If(_axisY.LabelsFormat.Format = AxisFormat.Number, "#,##0.##", "g")

            Dim seriesCount As Integer = _values.GetLength(0)
            Dim pointCount As Integer = _values.GetLength(1)
            Dim labels(pointCount - 1) As String
            For p As Integer = 0 To pointCount - 1
                labels(p) = If(_legend.ContainsKey(p), _legend(p), CStr(p + 1))
            Next
            pane.XAxis.Type = AxisType.Text
            pane.XAxis.Scale.TextLabels = labels

            For s As Integer = 0 To seriesCount - 1
                Dim ys(pointCount - 1) As Double
                For p As Integer = 0 To pointCount - 1
                    ys(p) = _values(s, p)
                Next
                Dim color As Color = DefaultColors(s Mod DefaultColors.Length)
                If _series.ContainsKey(s) AndAlso Not _series(s).Color.IsEmpty Then color = _series(s).Color
                Dim name As String = SerLeg(s)
                If _gallery = Gallery.Lines Then
                    Dim line As LineItem = pane.AddCurve(name, Nothing, ys, color, SymbolType.Circle)
                    line.Line.Width = _lineWidth
                Else
                    Dim bar As BarItem = pane.AddBar(name, Nothing, ys, color)
                    bar.Bar.Border.Color = _borderColor
                    bar.Bar.Border.Width = _lineWidth
                End If
            Next

            If _pointLabels Then
                If _gallery = Gallery.Lines Then
                    For s As Integer = 0 To seriesCount - 1
                        For p As Integer = 0 To pointCount - 1
                            AddPointLabel(pane, p + 1, _values(s, p), AlignV.Bottom)
                        Next
                    Next
                Else
                    ' The bars of one point stand side by side in its cluster, one scale unit wide
                    ' less the cluster gap.
                    Dim gap As Double = pane.BarSettings.MinBarGap
                    Dim barWidth As Double = 1.0 / (seriesCount + gap * (seriesCount - 1) + pane.BarSettings.MinClusterGap)
                    Dim clusterWidth As Double = barWidth * (seriesCount + gap * (seriesCount - 1))
                    For s As Integer = 0 To seriesCount - 1
                        For p As Integer = 0 To pointCount - 1
                            Dim x As Double = p + 1 - clusterWidth / 2 + s * barWidth * (1 + gap) + barWidth / 2
                            AddPointLabel(pane, x, _values(s, p), AlignV.Bottom)
                        Next
                    Next
                End If
            End If

            _graph.AxisChange()
            _graph.Invalidate()
        End Sub

        Private Sub AddPointLabel(ByVal pane As GraphPane, ByVal x As Double, ByVal y As Double, ByVal align As AlignV)
            Dim label As New TextObj(y.ToString("#,##0.##"), x, y, CoordType.AxisXYScale, AlignH.Center, align)
            label.FontSpec.FontColor = _pointLabelColor
            label.FontSpec.Border.IsVisible = False
            label.FontSpec.Fill.IsVisible = False
            label.FontSpec.Size = 10
            pane.GraphObjList.Add(label)
        End Sub
    End Class

End Namespace
