' STAND-IN for the ComponentOne chart (C1.Win.C1Chart), which can't be had here.
' A plain Windows Forms control written from the program's callers (F_TE, F_AD_Conv, F_): it
' draws each data series as a line through its x-y points, or as its symbols, on two linear axes
' between Min and Max. Only the members the program calls; the designer's PropBag is kept but not
' read.
Imports System.ComponentModel
Imports System.Drawing.Drawing2D

Namespace C1.Win.C1Chart

    ''' <summary>
    ''' The library's LinePatternEnum holds further patterns, such as DashDot. Only these four exist
    ''' here.
    ''' </summary>
    Public Enum LinePatternEnum
        None
        Solid
        Dot
        Dash
    End Enum

    ''' <summary>
    ''' The library offers many more symbol shapes, such as Box, Tri and Diamond. Here only Circle
    ''' draws anything, and None leaves the points unmarked.
    ''' </summary>
    Public Enum SymbolShapeEnum
        None
        Circle
    End Enum

    Public Class C1Chart
        Inherits Control
        Implements ISupportInitialize

        ''' <summary>Raised once, when the chart is first created on screen.</summary>
        Public Event Load As EventHandler

        ''' <summary>
        ''' This holds a single group, while the library's chart has two, Group0 and Group1.
        ''' ChartGroups(1), which is valid there, throws IndexOutOfRangeException here, and OnPaint
        ''' and OnMouseMove read only group 0.
        ''' </summary>
        Private ReadOnly _groups() As ChartGroup
        Private ReadOnly _area As ChartArea
        Private _loaded As Boolean = False
        Private ReadOnly _tip As New ToolTip()
        Private _tipText As String = ""

        Public Sub New()
            SetStyle(ControlStyles.AllPaintingInWmPaint Or ControlStyles.OptimizedDoubleBuffer Or ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.Selectable, True)
            ' The black background and white text are fixed here. Settings the designer stored in
            ' PropBag, which the library reads back to restore axes, styles and colours, have no
            ' effect, so the chart's look comes only from these defaults and from code.
            BackColor = Color.Black
            ForeColor = Color.White
            TabStop = True
            _area = New ChartArea(Me)
            _groups = New ChartGroup() {New ChartGroup(Me)}
        End Sub

        ''' <summary>The designer's saved settings; the stand-in keeps the text and ignores it.</summary>
        <Browsable(False)>
        Public Property PropBag As String = ""

        Public ReadOnly Property ChartGroups As ChartGroup()
            Get
                Return _groups
            End Get
        End Property

        Public ReadOnly Property ChartArea As ChartArea
            Get
                Return _area
            End Get
        End Property

        Public Sub BeginInit() Implements ISupportInitialize.BeginInit
        End Sub

        Public Sub EndInit() Implements ISupportInitialize.EndInit
            Invalidate()
        End Sub

        Protected Overrides Sub OnCreateControl()
            MyBase.OnCreateControl()
            If Not _loaded Then
                _loaded = True
                RaiseEvent Load(Me, EventArgs.Empty)
            End If
        End Sub

        Protected Overrides Sub OnMouseDown(e As MouseEventArgs)
            ' A click takes the keyboard focus, so the key events reach the chart.
            Focus()
            MyBase.OnMouseDown(e)
        End Sub

        ''' <summary>The inner rectangle in which the data are drawn.</summary>
        Private Function PlotRect() As Rectangle
            Return New Rectangle(55, 22, Math.Max(1, Width - 70), Math.Max(1, Height - 65))
        End Function

        Private Function ToPoint(r As Rectangle, x As Double, y As Double) As PointF
            Dim ax As Axis = _area.AxisX, ay As Axis = _area.AxisY
            Return New PointF(CSng(r.Left + (x - ax.Min) / (ax.Max - ax.Min) * r.Width),
                              CSng(r.Bottom - (y - ay.Min) / (ay.Max - ay.Min) * r.Height))
        End Function

        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            Dim g As Graphics = e.Graphics
            Dim r As Rectangle = PlotRect()
            Dim ax As Axis = _area.AxisX, ay As Axis = _area.AxisY
            If ax.Max <= ax.Min OrElse ay.Max <= ay.Min Then Return

            ' Grid lines, tick labels and the axis titles.
            Using minor As New Pen(Color.FromArgb(40, 40, 40)), major As New Pen(Color.FromArgb(80, 80, 80)), fx As New SolidBrush(ax.ForeColor), fy As New SolidBrush(ay.ForeColor)
                For Each v As Double In ax.Steps(ax.GridMinor.Spacing) : Dim p As PointF = ToPoint(r, v, ay.Min) : g.DrawLine(minor, p.X, r.Top, p.X, r.Bottom) : Next
                For Each v As Double In ay.Steps(ay.GridMinor.Spacing) : Dim p As PointF = ToPoint(r, ax.Min, v) : g.DrawLine(minor, r.Left, p.Y, r.Right, p.Y) : Next
                For Each v As Double In ax.Steps(If(ax.GridMajor.Spacing > 0, ax.GridMajor.Spacing, ax.MajorStep)) : Dim p As PointF = ToPoint(r, v, ay.Min) : g.DrawLine(major, p.X, r.Top, p.X, r.Bottom) : Next
                For Each v As Double In ay.Steps(If(ay.GridMajor.Spacing > 0, ay.GridMajor.Spacing, ay.MajorStep)) : Dim p As PointF = ToPoint(r, ax.Min, v) : g.DrawLine(major, r.Left, p.Y, r.Right, p.Y) : Next
                g.DrawRectangle(Pens.Gray, r)
                For Each v As Double In ax.Steps(ax.MajorStep)
                    Dim p As PointF = ToPoint(r, v, ay.Min), s As String = v.ToString("0.###")
                    g.DrawString(s, Font, fx, p.X - g.MeasureString(s, Font).Width / 2, r.Bottom + 3)
                Next
                For Each v As Double In ay.Steps(ay.MajorStep)
                    Dim p As PointF = ToPoint(r, ax.Min, v), s As String = v.ToString("0.###")
                    g.DrawString(s, Font, fy, r.Left - g.MeasureString(s, Font).Width - 3, p.Y - Font.Height / 2)
                Next
                g.DrawString(ax.Text, Font, fx, r.Left + (r.Width - g.MeasureString(ax.Text, Font).Width) / 2, r.Bottom + 5 + Font.Height)
                g.DrawString(ay.Text, Font, fy, 2, 0)
            End Using

            ' The series, clipped to the plot rectangle.
            g.SetClip(r)
            g.SmoothingMode = SmoothingMode.AntiAlias
            For Each s As ChartDataSeries In _groups(0).ChartData.SeriesList
                Dim n As Integer = Math.Min(s.X.Count, s.Y.Count)
                If n = 0 Then Continue For
                Dim pts(n - 1) As PointF
                For i As Integer = 0 To n - 1
                    pts(i) = ToPoint(r, s.X(i), s.Y(i))
                Next
                If s.LineStyle.Pattern <> LinePatternEnum.None AndAlso n > 1 Then
                    Using pen As New Pen(s.LineStyle.Color, Math.Max(1, s.LineStyle.Thickness))
                        If s.LineStyle.Pattern = LinePatternEnum.Dot Then pen.DashStyle = DashStyle.Dot
                        If s.LineStyle.Pattern = LinePatternEnum.Dash Then pen.DashStyle = DashStyle.Dash
                        g.DrawLines(pen, pts)
                    End Using
                End If
                If s.SymbolStyle.Shape = SymbolShapeEnum.Circle Then
                    Dim d As Single = Math.Max(1, s.SymbolStyle.Size)
                    Using b As New SolidBrush(s.SymbolStyle.Color)
                        For Each p As PointF In pts
                            g.FillEllipse(b, p.X - d / 2, p.Y - d / 2, d, d)
                        Next
                    End Using
                End If
            Next
        End Sub

        ''' <summary>Shows the TooltipText of a series whose point lies within 6 px of the mouse.</summary>
        Protected Overrides Sub OnMouseMove(e As MouseEventArgs)
            MyBase.OnMouseMove(e)
            Dim r As Rectangle = PlotRect(), text As String = ""
            If _area.AxisX.Max > _area.AxisX.Min AndAlso _area.AxisY.Max > _area.AxisY.Min Then
                For Each s As ChartDataSeries In _groups(0).ChartData.SeriesList
                    If s.TooltipText = "" Then Continue For
                    For i As Integer = 0 To Math.Min(s.X.Count, s.Y.Count) - 1
                        Dim p As PointF = ToPoint(r, s.X(i), s.Y(i))
                        If Math.Abs(p.X - e.X) <= 6 AndAlso Math.Abs(p.Y - e.Y) <= 6 Then text = s.TooltipText : Exit For
                    Next
                    If text <> "" Then Exit For
                Next
            End If
            If text <> _tipText Then
                _tipText = text
                _tip.SetToolTip(Me, text)
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then _tip.Dispose()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class ChartGroup
        Public ReadOnly Property ChartData As ChartData
        Friend Sub New(owner As C1Chart)
            ChartData = New ChartData(owner)
        End Sub
    End Class

    Public Class ChartData
        Public ReadOnly Property SeriesList As ChartDataSeriesCollection
        Friend Sub New(owner As C1Chart)
            SeriesList = New ChartDataSeriesCollection(owner)
        End Sub
    End Class

    Public Class ChartDataSeriesCollection
        Inherits System.Collections.ObjectModel.Collection(Of ChartDataSeries)

        ' Default colours of new series, bright on the black plot area.
        Private Shared ReadOnly Palette() As Color = {Color.DodgerBlue, Color.Lime, Color.Orange, Color.Magenta, Color.Cyan,
            Color.Gold, Color.HotPink, Color.SpringGreen, Color.Tomato, Color.Violet, Color.LightSkyBlue, Color.YellowGreen,
            Color.Khaki, Color.Plum, Color.Aquamarine, Color.Salmon, Color.LightSteelBlue}
        Private ReadOnly _owner As C1Chart

        Friend Sub New(owner As C1Chart)
            _owner = owner
        End Sub

        ''' <summary>Appends a new, empty series with the next default colour and returns it.</summary>
        Public Function AddNewSeries() As ChartDataSeries
            Dim s As New ChartDataSeries(_owner)
            s.LineStyle.Color = Palette(Count Mod Palette.Length)
            s.SymbolStyle.Color = s.LineStyle.Color
            Add(s)
            Return s
        End Function

        Protected Overrides Sub ClearItems()
            MyBase.ClearItems()
            _owner.Invalidate()
        End Sub

        Protected Overrides Sub InsertItem(index As Integer, item As ChartDataSeries)
            MyBase.InsertItem(index, item)
            _owner.Invalidate()
        End Sub
    End Class

    Public Class ChartDataSeries
        Public ReadOnly Property X As ChartDataArray
        Public ReadOnly Property Y As ChartDataArray
        Public ReadOnly Property LineStyle As ChartLineStyle
        Public ReadOnly Property SymbolStyle As ChartSymbolStyle
        Public Property TooltipText As String = ""

        Friend Sub New(owner As C1Chart)
            X = New ChartDataArray(owner)
            Y = New ChartDataArray(owner)
            LineStyle = New ChartLineStyle(owner)
            SymbolStyle = New ChartSymbolStyle(owner)
        End Sub
    End Class

    ''' <summary>The values of one coordinate of a series; every change redraws the chart.</summary>
    Public Class ChartDataArray
        Private ReadOnly _owner As C1Chart
        Private ReadOnly _values As New List(Of Double)

        Friend Sub New(owner As C1Chart)
            _owner = owner
        End Sub

        Public Sub Add(value As Double)
            _values.Add(value)
            _owner.Invalidate()
        End Sub

        Public Sub Clear()
            _values.Clear()
            _owner.Invalidate()
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return _values.Count
            End Get
        End Property

        Default Public ReadOnly Property Item(index As Integer) As Double
            Get
                Return _values(index)
            End Get
        End Property
    End Class

    Public Class ChartLineStyle
        Private ReadOnly _owner As C1Chart
        Private _color As Color = Color.White
        Private _pattern As LinePatternEnum = LinePatternEnum.Solid
        Private _thickness As Integer = 1

        Friend Sub New(owner As C1Chart)
            _owner = owner
        End Sub

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value : _owner.Invalidate()
            End Set
        End Property

        Public Property Pattern As LinePatternEnum
            Get
                Return _pattern
            End Get
            Set(value As LinePatternEnum)
                _pattern = value : _owner.Invalidate()
            End Set
        End Property

        Public Property Thickness As Integer
            Get
                Return _thickness
            End Get
            Set(value As Integer)
                _thickness = value : _owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class ChartSymbolStyle
        Private ReadOnly _owner As C1Chart
        Private _shape As SymbolShapeEnum = SymbolShapeEnum.None
        Private _color As Color = Color.White
        Private _size As Integer = 5

        Friend Sub New(owner As C1Chart)
            _owner = owner
        End Sub

        Public Property Shape As SymbolShapeEnum
            Get
                Return _shape
            End Get
            Set(value As SymbolShapeEnum)
                _shape = value : _owner.Invalidate()
            End Set
        End Property

        Public Property Color As Color
            Get
                Return _color
            End Get
            Set(value As Color)
                _color = value : _owner.Invalidate()
            End Set
        End Property

        Public Property Size As Integer
            Get
                Return _size
            End Get
            Set(value As Integer)
                _size = value : _owner.Invalidate()
            End Set
        End Property
    End Class

    Public Class ChartArea
        Public ReadOnly Property AxisX As Axis
        Public ReadOnly Property AxisY As Axis
        Friend Sub New(owner As C1Chart)
            AxisX = New Axis(owner)
            AxisY = New Axis(owner)
        End Sub
    End Class

    ''' <summary>
    ''' A linear axis from Min to Max. Labels stand at UnitMajor steps; with AutoMajor, or no unit
    ''' set, a round step of about a tenth of the range is taken.
    ''' </summary>
    Public Class Axis
        Private ReadOnly _owner As C1Chart
        ''' <summary>
        ''' The library's axis scales itself to the data by default through AutoMin and AutoMax. No
        ''' such mode exists here, so Min and Max stay at 0 and 10 until code sets them, and points
        ''' outside that range are clipped away.
        ''' </summary>
        Private _min As Double = 0
        Private _max As Double = 10
        Private _unitMajor As Double = 0
        Private _autoMajor As Boolean = True
        Private _foreColor As Color = Color.White
        Private _text As String = ""

        Public ReadOnly Property GridMajor As AxisGrid
        Public ReadOnly Property GridMinor As AxisGrid

        Friend Sub New(owner As C1Chart)
            _owner = owner
            GridMajor = New AxisGrid(owner)
            GridMinor = New AxisGrid(owner)
        End Sub

        Public Property Min As Double
            Get
                Return _min
            End Get
            Set(value As Double)
                _min = value : _owner.Invalidate()
            End Set
        End Property

        Public Property Max As Double
            Get
                Return _max
            End Get
            Set(value As Double)
                _max = value : _owner.Invalidate()
            End Set
        End Property

        ''' <summary>Setting a unit turns the automatic step off.</summary>
        Public Property UnitMajor As Double
            Get
                Return _unitMajor
            End Get
            Set(value As Double)
                _unitMajor = value : _autoMajor = False : _owner.Invalidate()
            End Set
        End Property

        ' The minor unit and its automatic flag are kept; the stand-in draws no minor ticks.
        Public Property UnitMinor As Double = 0
        Public Property AutoMinor As Boolean = True

        Public Property AutoMajor As Boolean
            Get
                Return _autoMajor
            End Get
            Set(value As Boolean)
                _autoMajor = value : _owner.Invalidate()
            End Set
        End Property

        Public Property ForeColor As Color
            Get
                Return _foreColor
            End Get
            Set(value As Color)
                _foreColor = value : _owner.Invalidate()
            End Set
        End Property

        ''' <summary>The axis title.</summary>
        Public Property Text As String
            Get
                Return _text
            End Get
            Set(value As String)
                _text = value : _owner.Invalidate()
            End Set
        End Property

        ''' <summary>The step between labels: UnitMajor, or a round tenth of the range.</summary>
        Friend Function MajorStep() As Double
            If Not _autoMajor AndAlso _unitMajor > 0 Then Return _unitMajor
            Dim raw As Double = (_max - _min) / 10
            Dim p As Double = Math.Pow(10, Math.Floor(Math.Log10(raw)))
            For Each f As Double In {1, 2, 5}
                If f * p >= raw Then Return f * p
            Next
            Return 10 * p
        End Function

        ''' <summary>The multiples of stepSize from Min to Max; none for a step of 0 or one too fine to draw.</summary>
        Friend Iterator Function Steps(stepSize As Double) As IEnumerable(Of Double)
            If stepSize <= 0 OrElse (_max - _min) / stepSize > 1000 Then Return
            Dim v As Double = Math.Ceiling(_min / stepSize - 0.000001) * stepSize
            While v <= _max + stepSize * 0.000001
                Yield v
                v += stepSize
            End While
        End Function
    End Class

    Public Class AxisGrid
        Private ReadOnly _owner As C1Chart
        Private _spacing As Double = 0

        Friend Sub New(owner As C1Chart)
            _owner = owner
        End Sub

        ''' <summary>The distance between grid lines; 0 draws major lines at the label step and no minor ones.</summary>
        Public Property Spacing As Double
            Get
                Return _spacing
            End Get
            Set(value As Double)
                _spacing = value : _owner.Invalidate()
            End Set
        End Property
    End Class

End Namespace
